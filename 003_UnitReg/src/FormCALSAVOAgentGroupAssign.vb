' Drives a wizard that edits assignments between agents and agent groups, in one of two modes
' chosen on the first page: pick one agent and choose its groups, or pick one group and choose its
' agents. Next fetches the existing assignments for the chosen code into a "selected" table, binds
' the full lookup list beside it, and hides already-assigned codes with a NOT IN row filter. Add
' and Remove buttons change the selected table and rebuild that filter, and Finish sends the table
' to UpdateAgentGroupAssignCalsavo. The field i gates every page change, so navigation happens
' only through the Next and Prev handlers.
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class FormCALSAVOAgentGroupAssign
    ''' <summary>
    ''' Page-change gate. SelectedPageChanging lets a change through only while i is below 1 and
    ''' then raises it to 1, so each reset to 0 allows exactly one move. Starting at 1 blocks moves
    ''' until a handler resets it. The For loops below declare their own local i, which shadows this
    ''' field and leaves the gate alone.
    ''' </summary>
    Dim i As Integer = 1
    ''' <summary>
    ''' Full agent-group lookup list for the by-agent page; its DefaultView filter hides groups
    ''' already in DTAgentGrpListSelected.
    ''' </summary>
    Dim DTAgentGrpList As CalteNia.RS_UtilitiesService.dsCommonCalsavo.sp_ComponentDefaultLookUpDataTable = New CalteNia.RS_UtilitiesService.dsCommonCalsavo.sp_ComponentDefaultLookUpDataTable
    ''' <summary>
    ''' Groups assigned to the chosen agent. Rows added here have state Added, and removed rows that
    ''' were loaded stay with state Deleted, so scans skip Deleted rows.
    ''' </summary>
    Dim DTAgentGrpListSelected As CalteNia.RS_AgentService.dsAgent.AgentGroupAssignCalsavoDataTable = New CalteNia.RS_AgentService.dsAgent.AgentGroupAssignCalsavoDataTable
    ''' <summary>
    ''' Full agent lookup list for the by-group page; filtered against DTAgentListSelected the same
    ''' way.
    ''' </summary>
    Dim DTAgentList As CalteNia.RS_UtilitiesService.dsCommonCalsavo.sp_ComponentDefaultLookUpDataTable
    Dim DTAgentListSelected As CalteNia.RS_AgentService.dsAgent.AgentGroupAssignCalsavoDataTable = New CalteNia.RS_AgentService.dsAgent.AgentGroupAssignCalsavoDataTable
    Public Sub New()
        InitializeComponent()
        ' Both lookup combos share one pair of handlers, which branch on the control's Name.
        AddHandler CmbAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentGroupCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAgentGroupCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
    End Sub
    ''' <summary>
    ''' Fills a lookup combo by matching its upper-cased Name; any other control name falls through
    ''' and loads nothing. v_sKey passes typed text through to QuickCMBLoad.
    ''' </summary>
    Private Sub LoadCMB(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = Nothing)
        Try
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBAGENTCODE"
                    QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CMBAGENTGROUPCODE"
                    QuickCMBLoad("AGENTGROUPSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
            End Select
        Catch ex As Exception
            ' The "PresentationPolicy" handling policy decides the outcome; the exception is
            ' re-thrown only when HandleException returns True. Every handler in this form uses
            ' this pattern.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' The drop-down button reloads the list before opening it, so the popup reflects
            ' current data. Delete clears the value, and Ellipsis opens the matching maintenance
            ' form modally.
            If e.Button.Kind = ButtonPredefines.DropDown Then
                LoadCMB(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = ButtonPredefines.Delete Then
                sender.EditValue = ""
            ElseIf e.Button.Kind = ButtonPredefines.Ellipsis Then
                Select Case UCase(sender.Name)
                    Case "CMBAGENTCODE"
                        Dim ObjForm As New FormCALSAVOAgent
                        ObjForm.ShowDialog()
                        ' Dispose runs after the modal dialog closes; the combo is not reloaded
                        ' here, so new data appears on the next drop-down.
                        ObjForm.Dispose()
                    Case "CMBAGENTGROUPCODE"
                        Dim ObjForm As New FormCALSAVOAgentGroup
                        ObjForm.ShowDialog()
                        ObjForm.Dispose()
                End Select
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' Typed text that is not in the list is used as a search key to reload the combo, and
            ' the popup is reopened on the results.
            If sender.Text IsNot Nothing Then
                LoadCMB(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Binds the group lookup and the selected-groups table to the two by-agent grids. It must run
    ''' after DTAgentGrpListSelected is replaced in Wizard_NextClick so the right-hand grid shows
    ''' the new table. When the lookup returns no rows, both grids are unbound, including the
    ''' selected one.
    ''' </summary>
    Private Sub LoadFullAgentGrpListIntoGrid()
        Try
            DTAgentGrpList = URServices.UtilitiesService.GetLookUpData("qAgentGroupCode|Description", "AgentGroupCalsavo", Nothing, Nothing, Nothing, Nothing)
            If DTAgentGrpList.Rows.Count > 0 Then
                gcAgentGrpList.DataSource = DTAgentGrpList
                DirectCast(gcAgentGrpList.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()
                gcAgentGrpListSelected.DataSource = DTAgentGrpListSelected
                DirectCast(gcAgentGrpListSelected.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()
            Else
                gcAgentGrpList.DataSource = Nothing
                gcAgentGrpListSelected.DataSource = Nothing
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' By-group counterpart of LoadFullAgentGrpListIntoGrid, binding the agent lookup and
    ''' DTAgentListSelected.
    ''' </summary>
    Private Sub LoadFullAgentListIntoGrid()
        Try
            DTAgentList = URServices.UtilitiesService.GetLookUpData("qAgentCode|AgentName", "AgentCalsavo", Nothing, Nothing, Nothing, Nothing)
            If DTAgentList.Rows.Count > 0 Then
                gcAgentList.DataSource = DTAgentList
                DirectCast(gcAgentList.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()
                gcAgentListSelected.DataSource = DTAgentListSelected
                DirectCast(gcAgentListSelected.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()
            Else
                gcAgentList.DataSource = Nothing
                gcAgentListSelected.DataSource = Nothing
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub FormAgentGroupAssign_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Step 2 and both code combos stay hidden until a mode is picked in CmbMode.
            lblStep2.Visible = False
            CmbAgentCode.Visible = False
            CmbAgentGroupCode.Visible = False
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbMode.SelectedIndexChanged
        Try
            ' Index 0 is the by-agent mode and index 1 is the by-group mode. The hidden combo's
            ' value is cleared so only one code is set at a time.
            If CmbMode.SelectedIndex = 0 Then
                lblStep2.Text = "Step 2:     Please Select Agent Code to Continue"
                CmbAgentCode.Visible = True
                CmbAgentGroupCode.Visible = False
                CmbAgentGroupCode.EditValue = ""
            ElseIf CmbMode.SelectedIndex = 1 Then
                lblStep2.Text = "Step 2:     Please Select Agent Group Code to Continue"
                CmbAgentGroupCode.Visible = True
                CmbAgentCode.Visible = False
                CmbAgentCode.EditValue = ""
            End If
            lblStep2.Visible = True
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Wizard_SelectedPageChanging(sender As Object, e As DevExpress.XtraWizard.WizardPageChangingEventArgs) Handles WizardControl1.SelectedPageChanging
        Try
            ' Example: Wizard_NextClick sets i = 0 and then changes SelectedPageIndex. This
            ' handler sees 0 < 1, raises i to 1 and allows the change, and any later change is
            ' cancelled until i is reset again.
            If i < 1 Then
                i = i + 1
            Else
                e.Cancel = True
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Wizard_PrevClick(sender As Object, e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs) Handles WizardControl1.PrevClick
        Try
            ' Pages by index: 0 mode selection, 1 by-agent, 2 by-group, 3 finish. Back from either
            ' mode page goes to page 0, and back from the finish page returns to the page that
            ' matches the current mode.
            If e.Page.Name = "ByGroupPage" Then
                i = 0
                WizardControl1.SelectedPageIndex = 0
            ElseIf e.Page.Name = "FinishPage" Then
                i = 0
                If CmbMode.SelectedIndex = 0 Then
                    WizardControl1.SelectedPageIndex = 1
                Else
                    WizardControl1.SelectedPageIndex = 2
                End If
            Else
                i = 0
                WizardControl1.SelectedPageIndex = 0
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub Wizard_NextClick(sender As Object, e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs) Handles WizardControl1.NextClick
        Try
            If e.Page.Name = "PageMode" Then
                If CmbMode.SelectedIndex = 0 Then
                    ' Nothing happens unless validation passes. The gate is left at 1, so the
                    ' wizard stays on the mode page.
                    If dvpAgentCode.Validate() Then
                        i = 0
                        ByAgentPage.DescriptionText = "Please choose Agent Groups which belongs to Agent Code : " + CmbAgentCode.EditValue.ToString
                        grpAgent.Text = "Agent Code : " + CmbAgentCode.EditValue.ToString
                        ' The assignments are fetched first so that LoadFullAgentGrpListIntoGrid
                        ' binds this new table and RemoveExistFundGrp filters against it;
                        ' reordering these three calls would show stale or unfiltered data.
                        DTAgentGrpListSelected = URServices.AgentService.GetAgentGroupAssignByAgentCode(CmbAgentCode.EditValue.ToString)
                        LoadFullAgentGrpListIntoGrid()
                        RemoveExistFundGrp()
                        WizardControl1.SelectedPageIndex = 1
                    End If
                ElseIf CmbMode.SelectedIndex = 1 Then
                    If dvpAgentGroupCode.Validate() Then
                        i = 0
                        ByGroupPage.DescriptionText = "Please choose Agent which belong to Agent Group : " + CmbAgentGroupCode.EditValue.ToString
                        grpFundGroup.Text = "Agent Group Code : " + CmbAgentGroupCode.EditValue.ToString
                        DTAgentListSelected = URServices.AgentService.GetAgentGroupAssignByAgentGrpCode(CmbAgentGroupCode.EditValue.ToString)
                        LoadFullAgentListIntoGrid()
                        RemoveExistFund()
                        WizardControl1.SelectedPageIndex = 2
                    End If
                End If
            ElseIf e.Page.Name = "ByAgentPage" Then
                ' Both mode pages jump directly to the finish page at index 3.
                i = 0
                WizardControl1.SelectedPageIndex = 3
            ElseIf e.Page.Name = "ByGroupPage" Then
                i = 0
                WizardControl1.SelectedPageIndex = 3
            Else
                ' The gate is reset without choosing a page, so the wizard's own next move is
                ' allowed once.
                i = 0

            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub Wizard_FinishClick(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WizardControl1.FinishClick
        Try
            ' Only the table for the current mode is sent. Rows.Count includes rows marked
            ' Deleted, so a session that only removed assignments is still submitted.
            If CmbMode.SelectedIndex = 0 Then
                If DTAgentGrpListSelected.Rows.Count > 0 Then
                    URServices.AgentService.UpdateAgentGroupAssignCalsavo(DTAgentGrpListSelected)
                End If
            Else
                If DTAgentListSelected.Rows.Count > 0 Then
                    URServices.AgentService.UpdateAgentGroupAssignCalsavo(DTAgentListSelected)
                End If
            End If
            ' Shown even when neither table had rows and nothing was sent; when an exception
            ' occurs, this line is skipped.
            MessageBox.Show("Agent Group Changes Saved.", "Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub btnAgentGrpAdd_Click(sender As Object, e As EventArgs) Handles btnAgentGrpAdd.Click
        Try
            ' The focused row's code is read as display text; an empty code means nothing is
            ' added. Focused rows are normally unassigned, because the source grid filters out
            ' selected codes.
            If GridViewAgentGrp.GetRowCellDisplayText(GridViewAgentGrp.FocusedRowHandle, "qAgentGroupCode") <> String.Empty Then
                Dim sAgentGrpCode As String
                sAgentGrpCode = GridViewAgentGrp.GetRowCellDisplayText(GridViewAgentGrp.FocusedRowHandle, "qAgentGroupCode")
                If sAgentGrpCode <> String.Empty Then
                    Dim RowAddAgentGrp As CalteNia.RS_AgentService.dsAgent.AgentGroupAssignCalsavoRow
                    RowAddAgentGrp = DTAgentGrpListSelected.NewRow()
                    RowAddAgentGrp.qAgentGroupCode = sAgentGrpCode
                    ' The row pairs the picked group with the agent chosen on the first page,
                    ' stamped with the system time and the current user.
                    RowAddAgentGrp.qAgentCode = CmbAgentCode.EditValue.ToString
                    RowAddAgentGrp.KeyInDate = URServices.UtilitiesService.G_dtSysNow
                    RowAddAgentGrp.KeyInBy = SecurityManager.CurrentUser.qUserID
                    DTAgentGrpListSelected.Rows.Add(RowAddAgentGrp)
                    ' The filter is cleared and rebuilt from all non-deleted selected codes.
                    ' Example: with G1 and G2 selected it becomes qAgentGroupCode NOT IN
                    ' ('G1','G2'). The list cannot be empty here because a row was just added.
                    DTAgentGrpList.DefaultView.RowFilter = ""
                    DTAgentGrpList.DefaultView.RowFilter = "qAgentGroupCode NOT IN (" + SelectedAgentGrpList() + ")"
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnAgentGrpRemove_Click(sender As Object, e As EventArgs) Handles btnAgentGrpRemove.Click
        Try
            If GridViewAgentGrpSelected.GetRowCellDisplayText(GridViewAgentGrpSelected.FocusedRowHandle, "qAgentGroupCode") <> String.Empty Then
                Dim sAgentGrpCode As String
                sAgentGrpCode = GridViewAgentGrpSelected.GetRowCellDisplayText(GridViewAgentGrpSelected.FocusedRowHandle, "qAgentGroupCode")
                If sAgentGrpCode <> String.Empty Then
                    ' Finds the first non-deleted row whose code matches the focused code and
                    ' deletes it. Delete detaches an Added row and leaves a loaded row marked
                    ' Deleted. Exit For follows each delete, so only one row is removed and the
                    ' changed row count does not affect further iteration.
                    For i As Integer = 0 To DTAgentGrpListSelected.Rows.Count - 1
                        If DTAgentGrpListSelected.Item(i).RowState <> DataRowState.Deleted Then
                            If DTAgentGrpListSelected(i)("qAgentGroupCode") = sAgentGrpCode Then
                                DTAgentGrpListSelected(i).Delete()
                                DTAgentGrpList.DefaultView.RowFilter = ""
                                ' An empty NOT IN list is not a valid filter, so when the last
                                ' selection is removed the cleared filter is kept and every group
                                ' shows again.
                                If SelectedAgentGrpList() = "" Then
                                    Exit For
                                Else
                                    DTAgentGrpList.DefaultView.RowFilter = "qAgentGroupCode NOT IN (" + SelectedAgentGrpList() + ")"
                                    Exit For
                                End If
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' By-group counterpart of btnAgentGrpAdd_Click: the new row pairs the picked agent with the
    ''' group chosen on the first page.
    ''' </summary>
    Private Sub btnAgentAdd_Click(sender As Object, e As EventArgs) Handles btnAgentAdd.Click
        Try
            If GridViewAgent.GetRowCellDisplayText(GridViewAgent.FocusedRowHandle, "qAgentCode") <> String.Empty Then
                Dim sAgentCode As String
                sAgentCode = GridViewAgent.GetRowCellDisplayText(GridViewAgent.FocusedRowHandle, "qAgentCode")
                If sAgentCode <> String.Empty Then
                    Dim RowAddAgent As CalteNia.RS_AgentService.dsAgent.AgentGroupAssignCalsavoRow
                    RowAddAgent = DTAgentListSelected.NewRow()
                    RowAddAgent.qAgentGroupCode = CmbAgentGroupCode.EditValue.ToString
                    RowAddAgent.qAgentCode = sAgentCode
                    RowAddAgent.KeyInDate = URServices.UtilitiesService.G_dtSysNow
                    RowAddAgent.KeyInBy = SecurityManager.CurrentUser.qUserID
                    DTAgentListSelected.Rows.Add(RowAddAgent)
                    DTAgentList.DefaultView.RowFilter = ""
                    ' Example: with agents A1 and A2 selected, the filter becomes qAgentCode NOT
                    ' IN ('A1','A2').
                    DTAgentList.DefaultView.RowFilter = "qAgentCode NOT IN (" + SelectedAgentList() + ")"
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnAgentRemove_Click(sender As Object, e As EventArgs) Handles btnAgentRemove.Click
        Try
            If GridViewAgentSelected.GetRowCellDisplayText(GridViewAgentSelected.FocusedRowHandle, "qAgentCode") <> String.Empty Then
                Dim sAgentCode As String
                sAgentCode = GridViewAgentSelected.GetRowCellDisplayText(GridViewAgentSelected.FocusedRowHandle, "qAgentCode")
                If sAgentCode <> String.Empty Then
                    ' Same first-match delete and filter rebuild as btnAgentGrpRemove_Click,
                    ' applied to agents.
                    For i As Integer = 0 To DTAgentListSelected.Rows.Count - 1
                        If DTAgentListSelected.Item(i).RowState <> DataRowState.Deleted Then
                            If DTAgentListSelected(i)("qAgentCode") = sAgentCode Then
                                DTAgentListSelected(i).Delete()
                                DTAgentList.DefaultView.RowFilter = ""
                                If SelectedAgentList() = "" Then
                                    Exit For
                                Else
                                    DTAgentList.DefaultView.RowFilter = "qAgentCode NOT IN (" + SelectedAgentList() + ")"
                                    Exit For
                                End If
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' Applies the assigned-group filter right after loading, so groups already assigned to the
    ''' agent are hidden; no assignments means no filter.
    ''' </summary>
    Private Sub RemoveExistFundGrp()
        Try
            Dim v_sFilter As String
            v_sFilter = SelectedAgentGrpList()
            If v_sFilter = String.Empty Then
                DTAgentGrpList.DefaultView.RowFilter = ""
            Else
                DTAgentGrpList.DefaultView.RowFilter = "qAgentGroupCode NOT IN (" + v_sFilter + ")"
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' Applies the assigned-agent filter in the same way for the by-group page.
    ''' </summary>
    Private Sub RemoveExistFund()
        Try
            Dim v_sFilter As String
            v_sFilter = SelectedAgentList()
            If v_sFilter = String.Empty Then
                DTAgentList.DefaultView.RowFilter = ""
            Else
                DTAgentList.DefaultView.RowFilter = "qAgentCode NOT IN (" + v_sFilter + ")"
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' Builds a comma-separated, single-quoted list of the group codes in rows not marked Deleted,
    ''' for use inside NOT IN. Example: rows G1, a deleted G2, then G3 give 'G1','G3'. It returns an
    ''' empty string when none remain.
    ''' </summary>
    Private Function SelectedAgentGrpList() As String
        Dim v_strList As String = ""
        For i As Integer = 0 To DTAgentGrpListSelected.Rows.Count - 1
            If DTAgentGrpListSelected.Item(i).RowState <> DataRowState.Deleted Then
                If v_strList <> "" Then v_strList = v_strList + ","
                v_strList = v_strList + "'" + DTAgentGrpListSelected(i).qAgentGroupCode.ToString + "'"
            End If
        Next
        Return v_strList
    End Function
    ''' <summary>
    ''' Same list-building as SelectedAgentGrpList, over the agent codes in DTAgentListSelected.
    ''' </summary>
    Private Function SelectedAgentList() As String
        Dim v_strList As String = ""
        For i As Integer = 0 To DTAgentListSelected.Rows.Count - 1
            If DTAgentListSelected.Item(i).RowState <> DataRowState.Deleted Then
                If v_strList <> "" Then v_strList = v_strList + ","
                v_strList = v_strList + "'" + DTAgentListSelected(i).qAgentCode.ToString + "'"
            End If
        Next
        Return v_strList
    End Function
End Class
