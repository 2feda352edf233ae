' Lets a user create a role or edit an existing one by setting its description, its control
' permissions in a checked list and its report permissions in a three-level tree. The role code
' set through setCode picks the mode: empty means create, and anything else means edit that role.
' The load handler and the tree builder both read that code, so it must be set before the form is
' first shown. On load, the tree is built from the report catalogue and the checked list from all
' permissions; in edit mode both are checked from the role's stored data. On save, report
' permissions are written first, then the role and its control permissions, and the form closes.
Imports CalteNia

Public Class FormCALSAVORoleManagement
    ''' <summary>
    ''' Empty string means create mode; a non-empty value is the role code being edited and is used
    ''' as qRole in every service call.
    ''' </summary>
    Private m_Code As String = ""
    ''' <summary>
    ''' Must be called before the form's Load event fires; a later call leaves the lists filled for
    ''' the old mode.
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click

        Try

            ' If validation fails, nothing is written and the form stays open; otherwise report
            ' permissions are saved before the role branch below runs.
            If dvpData.Validate Then

                'Save Report Permission
                SaveReportPermission()

                If m_Code = "" Then

                    ' Create mode: the role row is added to a fresh table, so UpdateRole receives
                    ' it as a new row.
                    Dim dtROle As New CalteNia.RS_SettingService.dsCISecurity.RoleDataTable
                    Dim drROle As CalteNia.RS_SettingService.dsCISecurity.RoleRow

                    drROle = dtROle.NewRoleRow
                    drROle.qRole = TxtRole.Text
                    drROle.Title = TxtDesc.Text
                    drROle.LastKeyInDate = Date.Now
                    drROle.LastKeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID

                    dtROle.Rows.Add(drROle)

                    For iListCount As Integer = 0 To CmbPermission.Items.Count - 1

                        If CmbPermission.Items(iListCount).CheckState = CheckState.Checked Then

                            ' Item values are the ControlDescription texts added by the load
                            ' handler, so the permission is looked up by its description.
                            Dim ssPermissionCode As String = CmbPermission.Items(iListCount).Value.ToString

                            Dim dtpermission As New CalteNia.RS_SettingService.dsCISecurity.RolePermissionDataTable
                            Dim drPermission As CalteNia.RS_SettingService.dsCISecurity.RolePermissionRow
                            Dim dtPermissionDesc As New CalteNia.RS_SettingService.dsCISecurity.PermissionDataTable
                            dtPermissionDesc = URServices.SettingService.GetPermissionbyDesc(ssPermissionCode)

                            drPermission = dtpermission.NewRolePermissionRow

                            With drPermission
                                .qRole = TxtRole.Text
                                ' If several permission rows share the description, the last row's
                                ' control name is kept; if none match, qControlName is left unset.
                                For Each dr1 As CalteNia.RS_SettingService.dsCISecurity.PermissionRow In dtPermissionDesc
                                    .qControlName = dr1.qControlName

                                Next
                            End With

                            dtpermission.Rows.Add(drPermission)
                            ' Each checked permission is sent in its own one-row table, so there
                            ' is one service call per checked item.
                            URServices.SettingService.UpdateRolePermission(dtpermission)

                        End If

                    Next

                    ' The role row is written only after all its permission rows have been sent.
                    URServices.SettingService.UpdateRole(dtROle)

                    MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Else ' Update

                    Dim dtROle As New CalteNia.RS_SettingService.dsCISecurity.RoleDataTable
                    ' Edit mode: only Title and the audit fields change; the role code itself is
                    ' never changed.
                    dtROle = URServices.SettingService.GetRolebyID(m_Code)

                    For Each dr As CalteNia.RS_SettingService.dsCISecurity.RoleRow In dtROle
                        dr.Title = TxtDesc.Text
                        dr.LastKeyInDate = Date.Now
                        dr.LastKeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID
                    Next
                    URServices.SettingService.UpdateRole(dtROle)

                    Dim dtRolePermission As New CalteNia.RS_SettingService.dsCISecurity.RolePermissionDataTable
                    dtRolePermission = URServices.SettingService.GetRolePermissionbyID(m_Code)

                    ' Delete only marks each row; the UpdateRolePermission call below removes
                    ' every old link, so the loop that follows rebuilds the set from scratch. For
                    ' example, if the role had A and B and the user leaves B and C checked, A and
                    ' B are removed, then B and C are added.
                    For Each dr As CalteNia.RS_SettingService.dsCISecurity.RolePermissionRow In dtRolePermission
                        dr.Delete()
                    Next
                    URServices.SettingService.UpdateRolePermission(dtRolePermission)

                    For iListCount As Integer = 0 To CmbPermission.Items.Count - 1

                        If CmbPermission.Items(iListCount).CheckState = CheckState.Checked Then
                            Dim dtpermission As New CalteNia.RS_SettingService.dsCISecurity.RolePermissionDataTable
                            Dim drPermission As CalteNia.RS_SettingService.dsCISecurity.RolePermissionRow
                            drPermission = dtpermission.NewRolePermissionRow
                            Dim ssPermissionCode As String = CmbPermission.Items(iListCount).Value.ToString
                            Dim dtPermissionDesc As New CalteNia.RS_SettingService.dsCISecurity.PermissionDataTable
                            dtPermissionDesc = URServices.SettingService.GetPermissionbyDesc(ssPermissionCode)
                            With drPermission
                                ' m_Code is used here because TxtRole is disabled in edit mode and
                                ' was filled from m_Code.
                                .qRole = m_Code
                                For Each dr1 As CalteNia.RS_SettingService.dsCISecurity.PermissionRow In dtPermissionDesc
                                    .qControlName = dr1.qControlName
                                Next
                            End With
                            dtpermission.Rows.Add(drPermission)
                            URServices.SettingService.UpdateRolePermission(dtpermission)
                        End If

                    Next
                    MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If

                Me.Close()

            End If

        Catch ex As Exception

            ' HandleException returns True when the policy asks for a rethrow; the bare Throw
            ' keeps the original stack trace.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then

                Throw

            End If

        End Try

    End Sub

    Private Sub FormCALSAVORoleManagement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The report tree is built first, in both modes, from m_Code.
            LoadReportPermissionTreeList()

            If m_Code = "" Then

                Dim iDt As New CalteNia.RS_SettingService.dsCISecurity.PermissionDataTable

                iDt = URServices.SettingService.GetAllPermission()

                ' Create mode: every permission starts unchecked, and its description becomes the
                ' item value that the save handler reads back.
                For Each iDr In iDt.Rows
                    Dim iState As CheckState = CheckState.Unchecked
                    CmbPermission.Items.Add(iDr("ControlDescription"), iState)
                Next

            Else
                'Edit mode
                TxtRole.Enabled = False
                TxtRole.Text = m_Code

                Dim dtRoleDtl As New CalteNia.RS_SettingService.dsCISecurity.PermissionDataTable
                Dim drRoleDtl As New CalteNia.RS_SettingService.dsCISecurity.v_RolePermissionDataTable

                ' These view rows link the role to its permissions; they also carry the role's
                ' Title.
                drRoleDtl = URServices.SettingService.GetRolePermissionViewbyRoleID(m_Code)

                dtRoleDtl = URServices.SettingService.GetAllPermission

                ' A permission is checked when any of the role's view rows has the same
                ' description. The work is one pass over the role's rows for each permission.
                For Each idr In dtRoleDtl
                    Dim iState As CheckState = CheckState.Unchecked
                    For Each dr As CalteNia.RS_SettingService.dsCISecurity.v_RolePermissionRow In drRoleDtl
                        ' The title is taken from the role's permission view rows; a role with no
                        ' permission has one row, without a ControlDescription.
                        TxtDesc.Text = dr.Title
                        ' This guard skips the placeholder row of a role that has no permission,
                        ' so comparing against it does not fail.
                        If dr("ControlDescription") IsNot DBNull.Value Then
                            If idr.ControlDescription = dr.ControlDescription.ToString() Then
                                iState = CheckState.Checked
                            End If
                        End If

                    Next

                    CmbPermission.Items.Add(idr.ControlDescription, iState)
                Next

            End If

        Catch ex As Exception

            ' Same exception policy as the save handler.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then

                Throw

            End If

        End Try

    End Sub

    Private Sub LoadReportPermissionTreeList()

        ' Runs before the role's report permissions are read, and is called with m_Code even in
        ' create mode.
        URServices.SettingService.RoleReportPermission_RefreshPermission(m_Code)

        tlReportPermission.OptionsView.CheckBoxStyle = DevExpress.XtraTreeList.DefaultNodeCheckBoxStyle.Check
        tlReportPermission.OptionsView.RootCheckBoxStyle = DevExpress.XtraTreeList.NodeCheckBoxStyle.Check
        tlReportPermission.OptionsBehavior.AllowRecursiveNodeChecking = True

        ' Nodes are linked by qItemId and ParentId; items whose ParentId is "0" become roots.
        tlReportPermission.KeyFieldName = "qItemId"
        tlReportPermission.ParentFieldName = "ParentId"
        tlReportPermission.OptionsSelection.MultiSelect = True
        tlReportPermission.RootValue = "0"

        Dim oReportList As List(Of PagePermissionModel)
        oReportList = New List(Of PagePermissionModel)

        Dim oCrystalReportModel As PagePermissionModel
        ' Two fixed roots, with ids "Crystal Report" and "Excel Report", hold every report.
        oCrystalReportModel = New PagePermissionModel
        With oCrystalReportModel
            .qItemId = "Crystal Report"
            .ItemName = "Crystal Report"
            .IsChecked = False
            .ParentId = "0"
            .IsSubFolder = True
        End With
        oReportList.Add(oCrystalReportModel)

        Dim oExcelReportModel As PagePermissionModel
        oExcelReportModel = New PagePermissionModel
        With oExcelReportModel
            .qItemId = "Excel Report"
            .ItemName = "Excel Report"
            .IsChecked = False
            .ParentId = "0"
            .IsSubFolder = True
        End With
        oReportList.Add(oExcelReportModel)

        Dim dtReportTree As CalteNia.RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable = Nothing
        dtReportTree = URServices.GeneralService.GetReportTreeView("AllReports")
        Dim lgroupCode As New List(Of String)

        For Each drReportTree As CalteNia.RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoRow In dtReportTree
            Dim oModel As New PagePermissionModel()
            With oModel
                .qItemId = drReportTree("qRepID")
                .ItemName = drReportTree("RepDesc")
                .IsChecked = False
                .IsSubFolder = False
                ' A report with an empty group goes directly under "Crystal Report"; otherwise its
                ' group code is its parent id.
                .ParentId = IIf(drReportTree("qRepGrp").Equals(""), "Crystal Report", drReportTree("qRepGrp"))
            End With

            ' Groups other than "Excel Report" get a folder under "Crystal Report". For example,
            ' group "Finance" gives the path Crystal Report > Finance > report, while group "Excel
            ' Report" puts the report directly under that root.
            If Not drReportTree("qRepGrp").Equals("Excel Report") Then
                If Not String.IsNullOrEmpty(drReportTree("qRepGrp")) Then
                    If Not lgroupCode.Contains(drReportTree("qRepGrp").ToString) Then

                        Dim oSubFolderModel As New PagePermissionModel

                        With oSubFolderModel
                            .qItemId = drReportTree("qRepGrp")
                            .ItemName = drReportTree("qRepGrp")
                            .IsChecked = False
                            .ParentId = "Crystal Report"
                            .IsSubFolder = True
                        End With

                        oReportList.Add(oSubFolderModel)
                        ' lgroupCode ensures that each group gets only one folder, however many
                        ' reports it holds.
                        lgroupCode.Add(drReportTree("qRepGrp"))
                    End If
                End If
            End If
            oReportList.Add(oModel)
        Next

        ' Edit mode: every item, folder or report, whose qItemId equals a stored qRepID takes that
        ' row's IsAllowed; items without a match stay False.
        If Not m_Code = "" Then
            Dim dt As CalteNia.RS_SettingService.dsCISecurity.RoleReportPermissionDataTable = URServices.SettingService.GetRoleReportPermission(m_Code)
            For Each oPermissionModel As PagePermissionModel In oReportList
                For Each oRowReportView In dt
                    If oPermissionModel.qItemId.Equals(oRowReportView("qRepID")) Then
                        oPermissionModel.IsChecked = oRowReportView("IsAllowed")
                    End If
                Next
            Next
        End If

        ' After binding, IsChecked and IsSubFolder stay hidden as data columns, and the visible
        ' check boxes are set from IsChecked below.
        tlReportPermission.DataSource = oReportList
        tlReportPermission.Columns("ItemName").Caption = "Report Name"
        tlReportPermission.Columns("IsChecked").Visible = False
        tlReportPermission.Columns("IsSubFolder").Visible = False

        'Sub Child level
        For Each oRootNode As DevExpress.XtraTreeList.Nodes.TreeListNode In tlReportPermission.Nodes
            For Each oSubFolder As DevExpress.XtraTreeList.Nodes.TreeListNode In oRootNode.Nodes
                ' Every second-level node passes this test, because the only roots are the two
                ' fixed folders.
                If oSubFolder("ParentId").Equals("Excel Report") OrElse oSubFolder("ParentId").Equals("Crystal Report") Then
                    If oSubFolder("IsChecked").Equals(True) Then
                        tlReportPermission.SetNodeCheckState(oSubFolder, CheckState.Checked, True)
                    Else
                        tlReportPermission.SetNodeCheckState(oSubFolder, CheckState.Unchecked, True)
                    End If
                End If
                ' Report nodes are set after their folder, so their own states replace what the
                ' recursive folder call gave them.
                For Each oreportNode As DevExpress.XtraTreeList.Nodes.TreeListNode In oSubFolder.Nodes
                    If oreportNode("IsChecked").Equals(True) Then
                        tlReportPermission.SetNodeCheckState(oreportNode, CheckState.Checked, True)
                    Else
                        tlReportPermission.SetNodeCheckState(oreportNode, CheckState.Unchecked, True)
                    End If
                Next
            Next
        Next
        tlReportPermission.ExpandAll()
    End Sub

    ''' <summary>
    ''' Writes one IsAllowed value per report node: as new rows in create mode, or as edits to the
    ''' role's stored rows in edit mode.
    ''' </summary>
    Private Sub SaveReportPermission()
        Dim dtReportPermission As CalteNia.RS_SettingService.dsCISecurity.RoleReportPermissionDataTable = Nothing
        If m_Code = "" Then
            dtReportPermission = New CalteNia.RS_SettingService.dsCISecurity.RoleReportPermissionDataTable
        Else
            dtReportPermission = URServices.SettingService.GetRoleReportPermission(m_Code)
        End If

        'Add all checked node
        For Each oRootNode As DevExpress.XtraTreeList.Nodes.TreeListNode In tlReportPermission.Nodes
            For Each osubFolder As DevExpress.XtraTreeList.Nodes.TreeListNode In oRootNode.Nodes
                ' Second-level nodes are either group folders, whose reports sit one level down,
                ' or reports placed directly under a root. The root nodes and the folder nodes
                ' themselves are never saved.
                If osubFolder("IsSubFolder") = True Then
                    For Each oreportNode As DevExpress.XtraTreeList.Nodes.TreeListNode In osubFolder.Nodes
                        ' Edit mode takes the first stored row matching the role and report; if a
                        ' report has no stored row, indexing the empty result throws and the save
                        ' handler's catch receives it.
                        If m_Code = "" Then
                            Dim oDr As CalteNia.RS_SettingService.dsCISecurity.RoleReportPermissionRow
                            oDr = dtReportPermission.NewRow
                            oDr("qRole") = TxtRole.Text
                            oDr("qRepId") = oreportNode("qItemId")
                            ' Checked is True only when the node is fully checked.
                            oDr("IsAllowed") = oreportNode.Checked
                            dtReportPermission.Rows.Add(oDr)
                        Else
                            'Update only
                            dtReportPermission.Select("qRole = '" & m_Code & "' AND qRepId = '" & oreportNode("qItemId") & "'")(0)("IsAllowed") = oreportNode.Checked
                        End If
                    Next
                Else
                    ' A report directly under a root is saved in the same way as a report inside a
                    ' group folder.
                    If m_Code = "" Then
                        Dim oDr As CalteNia.RS_SettingService.dsCISecurity.RoleReportPermissionRow
                        oDr = dtReportPermission.NewRow
                        oDr("qRole") = TxtRole.Text
                        oDr("qRepId") = osubFolder("qItemId")
                        oDr("IsAllowed") = osubFolder.Checked
                        dtReportPermission.Rows.Add(oDr)
                    Else
                        'Update only
                        dtReportPermission.Select("qRole = '" & m_Code & "' AND qRepId = '" & osubFolder("qItemId") & "'")(0)("IsAllowed") = osubFolder.Checked
                    End If
                End If
            Next
        Next

        ' A single call sends the whole table: added rows in create mode, or changed IsAllowed
        ' values in edit mode.
        URServices.SettingService.UpdateRoleReportPermission(dtReportPermission)
    End Sub
End Class
