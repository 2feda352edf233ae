' The form registers a report file, either a Crystal Reports .rpt or an Excel workbook, under a
' report ID and stores its parameter layout through URServices.GeneralService. Picking a file
' copies or uploads it. For .rpt files, GetParamName then reads the report's parameters, merges
' any stored settings for the same ID and fills the grid through ArrayToTable. Choosing an
' existing ID loads its stored pipe-delimited strings, splits them with ConvertToArray and shows
' them in the grid. Saving runs TableToString to join the grid back into strings, deletes every
' stored row for the ID and inserts one new row, with the sArray fields shared as parallel arrays
' throughout.
Imports System.IO
Imports DevExpress.Spreadsheet
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Linq
Imports Newtonsoft.Json
Imports CalteNia

Public Class FormWizard
    Public Property pReportName As String


    ''' <summary>
    ''' The sArray fields are parallel arrays: index i of each one describes the same report
    ''' parameter. ArrayToTable and TableToString index all of them with the same i, so their
    ''' lengths have to stay in step.
    ''' </summary>
    Private sArrayCaption() As String
    Private sArrayCtlType() As String
    Private sArrayDefValue() As String
    Private sArrayParamName() As String
    Private sArrayParamVisible() As String
    Private sArraySubSearch() As String
    Private sArrayParamType() As String

    ''' <summary>
    ''' Hold the split values of the first stored row while GetParamName matches the report's
    ''' current parameters against them by name.
    ''' </summary>
    Private sNewArrayCaption() As String
    Private sNewArrayCtlType() As String
    Private sNewArrayDefValue() As String
    Private sNewArrayParamName() As String
    Private sNewArrayParamVisible() As String
    Private sNewArraySubSearch() As String
    Private sNewArrayParamType() As String

    ''' <summary>
    ''' Pipe-delimited strings in the form stored in ReportWizardCalsavo, where field n of each
    ''' string belongs to the nth parameter. sFileType is the text after the last dot of the path
    ''' and chooses both the import branch and the save branch.
    ''' </summary>
    Private sCaption As String
    Private sCtlType As String
    Private sDefValue As String
    Private sParamName As String
    Private sParamVisible As String
    Private sSubSearch As String
    Private sRptPath As String
    Private sRptDescription As String
    Private sRptID As String
    Private sFileType As String
    Private sRptGrp As String

    ''' <summary>
    ''' baseRptPath is joined to the file name by plain concatenation, so the shared folder path
    ''' must end with a separator for the copy target and the same-folder comparison to line up.
    ''' </summary>
    Dim baseRptPath As String = g_CrystalReportPath
    Dim CopyFromShareFolder As Boolean = True

    ''' <summary>
    ''' Splits each stored string on "|" into its parallel array. A value like "A|B|" gives three
    ''' entries, the last one empty, so empty trailing fields keep their position. A null string
    ''' leaves that array as it was before.
    ''' </summary>
    Sub ConvertToArray()

        If sCaption IsNot Nothing Then
            sArrayCaption = sCaption.Split("|")
        End If
        If sCtlType IsNot Nothing Then
            sArrayCtlType = sCtlType.Split("|")
        End If
        If sDefValue IsNot Nothing Then
            sArrayDefValue = sDefValue.Split("|")
        End If

        If sParamName IsNot Nothing Then
            sArrayParamName = sParamName.Split("|")
            sArrayParamType = sParamName.Split("|")
        End If
        If sParamVisible IsNot Nothing Then
            sArrayParamVisible = sParamVisible.Split("|")
        End If
        If sSubSearch IsNot Nothing Then
            sArraySubSearch = sSubSearch.Split("|")
        End If
        sArraySubSearch = sSubSearch.Split("|")

    End Sub
    ''' <summary>
    ''' Builds a six-column table whose column order matches the indexes TableToString reads back: 0
    ''' name, 1 caption, 2 control, 3 default, 4 sub search, 5 visible. The row count comes from
    ''' sArrayParamName, so the other arrays need at least that many entries. With no parameter
    ''' names the grid is bound to an empty table.
    ''' </summary>
    Private Sub ArrayToTable()

        Dim sDT As New DataTable
        sDT = QuickDTColumn(sDT, "ArrParamName|ArrCaption|ArrCtlType|ArrDefValue|SubSearchInfo|Visible")
        If sArrayParamName IsNot Nothing Then
            For i = 0 To sArrayParamName.Length - 1
                sDT.Rows.Add(sArrayParamName(i), sArrayCaption(i), sArrayCtlType(i), sArrayDefValue(i), sArraySubSearch(i), sArrayParamVisible(i))
            Next
        End If

        GridMain.DataSource = sDT
        GridMain.DefaultView.RefreshData()
        ' Column widths are fitted after binding so they reflect the new rows.
        CType(GridMain.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()

    End Sub

#Region "FORM ACTION"
#Region "NEW"
    ''' <summary>
    ''' The form is reset first so Save and Delete start disabled, and then the company setting is
    ''' read. An empty value, "0" or "True" in any case selects copying into the shared folder. Any
    ''' other value selects uploading through UtilitiesService.
    ''' </summary>
    Private Sub FormRRWizard_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        BtnNew_Click(sender, e)

        Dim ReadCopyFromShareFolder As String = URServices.UtilitiesService.GetCompanySetting("ExcelCopyFromShareFolder")

        If String.IsNullOrEmpty(ReadCopyFromShareFolder) OrElse ReadCopyFromShareFolder = "0" OrElse ReadCopyFromShareFolder.Equals("True", StringComparison.OrdinalIgnoreCase) Then
            CopyFromShareFolder = True
            'If files are transferred from server, it will upload to global path at share folder, therefore the file dialog can be set to the global path for simplicity
            OpenFileDialog2.InitialDirectory = baseRptPath
        Else
            CopyFromShareFolder = False
            'If user has to manually import file, it will be last located here and pass from here to server, some standard operating directory is fine
            OpenFileDialog2.InitialDirectory = "C:\"
        End If

        ' Binds the fixed list of sub search references to cmbSubSearch.
        ReferralTable(cmbSubSearch)
        TxtRptID.Focus()

    End Sub
    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSave.Click
        Try
            ' ID, description and path are all required; otherwise nothing is saved and the form
            ' is not reset.
            If Not (String.IsNullOrEmpty(TxtRptID.Text) Or String.IsNullOrEmpty(TxtRptDesc.Text) Or String.IsNullOrEmpty(TxtRptPath.Text)) Then
                sRptPath = Trim(TxtRptPath.Text)
                sRptDescription = Trim(TxtRptDesc.EditValue)
                sRptID = Trim(TxtRptID.Text)


                ' sFileType comes from the last file pick or the last loaded record. Any other
                ' extension matches no case, so nothing is written, but the form is still reset at
                ' the end.
                Select Case UCase(sFileType)
                    Case "RPT"
                        TableToString(GridMain.DataSource)

                        ' If any of the six joined strings is empty, Exit Select skips both the
                        ' write and the confirmation message, while the reset below still runs.
                        If String.IsNullOrEmpty(sCtlType) Or String.IsNullOrEmpty(sDefValue) Or String.IsNullOrEmpty(sParamVisible) Or String.IsNullOrEmpty(sSubSearch) Or String.IsNullOrEmpty(sParamName) Or String.IsNullOrEmpty(sCaption) Then Exit Select

                        ' A save is a replace done as two steps. Every stored row for the ID is
                        ' marked deleted and sent in one update, and then a single new row is
                        ' inserted. If the insert fails after the delete, the ID is left with no
                        ' stored row.
                        Dim Dt As New RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
                        Dt = URServices.GeneralService.GetReportWizardbyRepID(TxtRptID.Text)

                        If Dt.Count > 0 Then
                            For Each dr As RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoRow In Dt
                                dr.Delete()
                            Next
                        End If
                        URServices.GeneralService.UpdateReportWizardCalsavo(Dt)
                        '=== END DELETE ===
                        Dim DtNew As New RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
                        Dim DrNew As RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoRow = DtNew.NewReportWizardCalsavoRow

                        DrNew.qRepID = sRptID
                        DrNew.qRepGrp = CmbRptGrp.Text
                        DrNew.RepDesc = sRptDescription
                        DrNew.ArrCaption = sCaption
                        DrNew.ArrCtlType = sCtlType
                        DrNew.ArrDefValue = sDefValue
                        DrNew.ArrParamName = sParamName
                        DrNew.RptPath = sRptPath
                        DrNew.SubSearchInfo = sSubSearch
                        DrNew.Visible = sParamVisible

                        ' Each saved row is stamped with the current clock time and the signed-in
                        ' user's ID.
                        DrNew.KeyInDate = Date.Now
                        DrNew.KeyInBy = SecurityManager.CurrentUser.qUserID

                        DtNew.Rows.Add(DrNew)

                        URServices.GeneralService.UpdateReportWizardCalsavo(DtNew)
                        MsgBox(sRptDescription & " Saved.", MsgBoxStyle.Information, "Saved")

                    ' Workbooks carry no parameter layout, so all array columns are stored as
                    ' empty strings and only the ID, group, description and path are kept.
                    Case "XLS", "XLSM", "XLSX"
                        Dim Dt As New RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
                        Dt = URServices.GeneralService.GetReportWizardbyRepID(TxtRptID.Text)

                        If Dt.Count > 0 Then
                            For Each dr As RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoRow In Dt
                                dr.Delete()
                            Next
                        End If
                        URServices.GeneralService.UpdateReportWizardCalsavo(Dt)
                        '=== END DELETE ===
                        Dim DtNew As New RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
                        Dim DrNew As RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoRow = DtNew.NewReportWizardCalsavoRow

                        DrNew.qRepID = sRptID
                        DrNew.qRepGrp = CmbRptGrp.Text
                        DrNew.RepDesc = sRptDescription
                        DrNew.ArrCaption = ""
                        DrNew.ArrCtlType = ""
                        DrNew.ArrDefValue = ""
                        DrNew.ArrParamName = ""
                        DrNew.RptPath = sRptPath
                        DrNew.SubSearchInfo = ""
                        DrNew.Visible = ""

                        DrNew.KeyInDate = Date.Now
                        DrNew.KeyInBy = SecurityManager.CurrentUser.qUserID

                        DtNew.Rows.Add(DrNew)

                        URServices.GeneralService.UpdateReportWizardCalsavo(DtNew)
                        MsgBox(sRptDescription & " Saved.", MsgBoxStyle.Information, "Saved")

                End Select

                ' The form is cleared after every path through the Select, including one that
                ' wrote nothing.
                BtnNew_Click(sender, e)
            Else
                MsgBox("Please Enter the necessary information.")
            End If
        Catch ex As Exception
            Dim sFuncName = ""
            HandledException(ex, sFuncName)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the inputs and the grid and disables Save and Delete, which come back only after a
    ''' file pick or after loading an ID. The sArray fields and sFileType are left untouched.
    ''' </summary>
    Private Sub BtnNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnNew.Click

        TxtRptPath.Visible = True
        TxtRptID.SetMyValue("")
        TxtRptPath.Text = ""
        TxtRptDesc.Text = ""
        CmbRptGrp.Text = ""
        GridMain.DataSource = Nothing
        BtnSave.Enabled = False
        BtnDelete.Enabled = False

    End Sub
    Private Sub TxtRptPath_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TxtRptPath.ButtonClick
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then
            ' Only the file name is kept, not its folder, so the stored RptPath is relative to the
            ' shared report folder.
            TxtRptPath.Text = OpenFileDialog2.SafeFileName

            ' Checked before any copy so that nothing is written to a folder that does not exist.
            If Not Directory.Exists(baseRptPath) Then
                MessageBox.Show("STOP!" & vbNewLine & "Global Report Path does not exist. " & vbNewLine & "Please amend the GLOBAL Report Path in Global CALSAVO", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The extension is taken from the last dot. "Sales.Q1.rpt" gives "rpt", while a name
            ' with no dot gives the whole name, which matches no case.
            Dim FileNameParts() As String = Split(TxtRptPath.Text, ".")
            sFileType = FileNameParts(UBound(FileNameParts))

            Select Case UCase(sFileType)
                Case "RPT"
                    ' The file is copied only when it was picked outside the shared folder. The
                    ' existing target is deleted first because File.Copy without overwrite throws
                    ' if the target is already there.
                    If (baseRptPath & OpenFileDialog2.SafeFileName <> OpenFileDialog2.FileName) AndAlso CopyFromShareFolder Then
                        If File.Exists(baseRptPath & OpenFileDialog2.SafeFileName) Then
                            File.Delete(baseRptPath & OpenFileDialog2.SafeFileName)
                        End If
                        File.Copy(OpenFileDialog2.FileName, baseRptPath & OpenFileDialog2.SafeFileName)
                    Else
                        If Not CopyFromShareFolder Then
                            ' In upload mode the file is streamed to the server under "Report".
                            ' FileShare.ReadWrite lets it open even while another program has it
                            ' open for writing.
                            Using fileStream As FileStream = File.Open(OpenFileDialog2.FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                                URServices.UtilitiesService.UploadFile(Path.GetFileName(OpenFileDialog2.FileName), "Report", SecurityManager.CurrentUser.qUserID, fileStream)
                            End Using
                        End If
                    End If
                    ' Only .rpt files have their parameters read, and they are read from the
                    ' picked location rather than the copy.
                    GetParamName()
                    BtnSave.Enabled = True
                    BtnDelete.Enabled = True
                Case "XLS", "XLSM", "XLSX"
                    If (baseRptPath & OpenFileDialog2.SafeFileName <> OpenFileDialog2.FileName) AndAlso CopyFromShareFolder Then
                        If File.Exists(baseRptPath & OpenFileDialog2.SafeFileName) Then
                            File.Delete(baseRptPath & OpenFileDialog2.SafeFileName)
                        End If
                        File.Copy(OpenFileDialog2.FileName, baseRptPath & OpenFileDialog2.SafeFileName)
                    Else
                        If Not CopyFromShareFolder Then
                            Using fileStream As FileStream = File.Open(OpenFileDialog2.FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                                URServices.UtilitiesService.UploadFile(Path.GetFileName(OpenFileDialog2.FileName), "Report", SecurityManager.CurrentUser.qUserID, fileStream)
                            End Using
                        End If
                    End If

                    BtnSave.Enabled = True
                    BtnDelete.Enabled = True

            End Select
        End If


    End Sub
#End Region

#Region "SAVE"
    ''' <summary>
    ''' Clears the six strings, copies each grid cell into the array slot at the same row index,
    ''' then joins each array with "|". For example, rows named "From" and "To" give sParamName
    ''' "From|To". DBNull cells become "". An error inside the loop is shown and leaves the strings
    ''' empty, which makes the save skip its write.
    ''' </summary>
    Private Sub TableToString(ByVal v_DT As DataTable)
        sCaption = ""
        sCtlType = ""
        sDefValue = ""
        sParamName = ""
        sParamVisible = ""
        sSubSearch = ""

        Try
            For i = 0 To v_DT.Rows.Count - 1
                ' v_DT.Columns(0).Table is v_DT itself, so this reads row i, column 0; the lines
                ' below do the same for columns 1 to 5.
                sArrayParamName(i) = (IIf(IsDBNull(v_DT.Columns(0).Table.Rows(i).ItemArray(0)), "", v_DT.Columns(0).Table.Rows(i).ItemArray(0)))
                sArrayCaption(i) = (IIf(IsDBNull(v_DT.Columns(1).Table.Rows(i).ItemArray(1)), "", v_DT.Columns(1).Table.Rows(i).ItemArray(1)))
                sArrayCtlType(i) = (IIf(IsDBNull(v_DT.Columns(2).Table.Rows(i).ItemArray(2)), "", v_DT.Columns(2).Table.Rows(i).ItemArray(2)))
                sArrayDefValue(i) = (IIf(IsDBNull(v_DT.Columns(3).Table.Rows(i).ItemArray(3)), "", v_DT.Columns(3).Table.Rows(i).ItemArray(3)))
                sArraySubSearch(i) = (IIf(IsDBNull(v_DT.Columns(4).Table.Rows(i).ItemArray(4)), "", v_DT.Columns(4).Table.Rows(i).ItemArray(4)))
                sArrayParamVisible(i) = (IIf(IsDBNull(v_DT.Columns(5).Table.Rows(i).ItemArray(5)), "", v_DT.Columns(5).Table.Rows(i).ItemArray(5)))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' The joins use the arrays' lengths, not the grid's row count.
        sParamName = String.Join("|", sArrayParamName)
        sCaption = String.Join("|", sArrayCaption)
        sCtlType = String.Join("|", sArrayCtlType)
        sDefValue = String.Join("|", sArrayDefValue)
        sSubSearch = String.Join("|", sArraySubSearch)
        sParamVisible = String.Join("|", sArrayParamVisible)
    End Sub

#End Region

#Region "RESULT OBJECTS"
    ''' <summary>
    ''' Loads the picked .rpt with a Crystal ReportDocument, clears the arrays and fetches the
    ''' stored row for the current ID. It then fills one array slot per accepted parameter and
    ''' refreshes the grid. The Finally block closes and disposes the document even when loading or
    ''' the lookup throws.
    ''' </summary>
    Private Sub GetParamName()
        Dim obj As New ReportDocument
        Try
        Dim ReportPath As String
        Dim sRepPath As String = OpenFileDialog2.FileName
        ReportPath = sRepPath

        If File.Exists(ReportPath) Then
            obj.Load(ReportPath)

            Dim sql As ParameterFieldDefinitions = obj.DataDefinition.ParameterFields

            sArrayCaption = Nothing
            sArrayParamName = Nothing
            sArrayCtlType = Nothing
            sArrayDefValue = Nothing
            sArrayParamType = Nothing
            sArrayParamVisible = Nothing
            sArraySubSearch = Nothing
        Else
            ' A missing file throws here, and the exception leaves this method after the Finally
            ' runs.
            Throw New Exception("Error! The Report Not Exists.")
        End If

        Dim dsRW As New RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
        dsRW = URServices.GeneralService.GetReportWizardbyRepID(Me.TxtRptID.Text)

        With obj
            For i As Integer = 0 To .ParameterFields.Count - 1

                ' A blank ReportName marks a main-report parameter. Subreport parameters are kept
                ' only when their report name equals the picked file name. Because the slot is the
                ' field's position, a skipped field leaves Nothing in its slot whenever a later
                ' field extends the arrays.
                If .ParameterFields(i).ReportName = "" Or .ParameterFields(i).ReportName = TxtRptPath.Text Then

                    ReDim Preserve sArrayParamName(i)
                    sArrayParamName(i) = obj.ParameterFields.Item(i).Name

                    'DB Retain all value
                    If dsRW.Rows.Count > 0 Then
                        ' A parameter whose name is found at position k in the stored names takes
                        ' caption, control, default, sub search and visible from position k. A
                        ' name that is not found keeps Nothing, except for the caption fallback
                        ' below. If a name is stored more than once, the last match wins.
                        Dim z_sSelectedVariable As String = sArrayParamName(i)
                        ' Item indexes follow the ReportWizardCalsavo column order used in LoadCMB: 3
                        ' caption, 4 control, 5 default, 6 name, 8 sub search, 9 visible. Only the
                        ' first stored row is read.
                        sNewArrayCaption = dsRW(0).Item(3).Split("|"c)
                        sNewArrayCtlType = dsRW(0).Item(4).Split("|"c)
                        sNewArrayDefValue = dsRW(0).Item(5).Split("|"c)
                        sNewArrayParamName = dsRW(0).Item(6).Split("|"c)
                        sNewArrayParamVisible = dsRW(0).Item(9).Split("|"c)
                        sNewArraySubSearch = dsRW(0).Item(8).Split("|"c)

                        'Declare all the different type of array or list
                        ReDim Preserve sArrayCaption(i)
                        ReDim Preserve sArrayCtlType(i)
                        ReDim Preserve sArrayDefValue(i)
                        ReDim Preserve sArrayParamType(i)
                        ReDim Preserve sArraySubSearch(i)
                        ReDim Preserve sArrayParamVisible(i)

                        For k As Integer = 0 To sNewArrayParamName.Count - 1
                            If z_sSelectedVariable = sNewArrayParamName(k).ToString Then
                                sArrayCaption(i) = sNewArrayCaption(k)
                                sArrayCtlType(i) = sNewArrayCtlType(k)
                                sArrayDefValue(i) = sNewArrayDefValue(k)

                                sArrayParamType(i) = ""

                                sArraySubSearch(i) = sNewArraySubSearch(k)
                                sArrayParamVisible(i) = sNewArrayParamVisible(k)

                            End If
                        Next

                        If IsNothing(sArrayCaption(i)) Then
                            ReDim Preserve sArrayCaption(i)
                            sArrayCaption(i) = .ParameterFields.Item(i).Name
                        End If

                    Else
                        ' With no stored row, the caption defaults to the parameter name and the
                        ' other values are empty. The False assigned to the visible slot is held
                        ' in the string array as "False".
                        ReDim Preserve sArrayCaption(i)
                        sArrayCaption(i) = .ParameterFields.Item(i).Name

                        ReDim Preserve sArrayCtlType(i)
                        sArrayCtlType(i) = ""

                        ReDim Preserve sArrayDefValue(i)
                        sArrayDefValue(i) = ""

                        ReDim Preserve sArrayParamType(i)
                        sArrayParamType(i) = ""

                        ReDim Preserve sArraySubSearch(i)
                        sArraySubSearch(i) = ""

                        ReDim Preserve sArrayParamVisible(i)
                        sArrayParamVisible(i) = False
                    End If
                End If

            Next
        End With
        ' The grid is refreshed once, after every parameter field has been processed.
        ArrayToTable()
        Finally
            obj.Close()
            obj.Dispose()
            obj = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Builds a fixed Reference/Description list and binds it through SetCMB as the sub search
    ''' choices.
    ''' </summary>
    Sub ReferralTable(ByVal v_Obj As Object)
        Dim SDt As New DataTable With {.TableName = "DT"}
        QuickDTColumn(SDt, "Reference|Description")
        With SDt
            .Rows.Add("GETCOID", "Return Company ID")
            .Rows.Add("GETUSERID", "Return User ID")
            .Rows.Add("FUNDSDF", "FUND")
            .Rows.Add("FUNDGRPSDF", "FUND GROUP")
            .Rows.Add("CLIENTSDF", "CLIENT")
            .Rows.Add("ACCOUNTSDF", "ACCOUNT")
            .Rows.Add("AGENTSDF", "AGENT")
            .Rows.Add("BANKACCOUNTSDF", "BANK ACCOUNT")
            .Rows.Add("BENCHMARKSDF", "BENCH MARK")
            .Rows.Add("CAMPAIGNSDF", "CAMPAIGN")
            .Rows.Add("CHARGECODESDF", "CHARGE CODE")
            .Rows.Add("JALRANEXYPE", "CLIENT TYPE")
            .Rows.Add("COUNTERPARTYSDF", "COUNTER PARTY")
            .Rows.Add("CURRENCYSDF", "CURRENCY")
            .Rows.Add("PLANSDF", "PLAN")
            .Rows.Add("CHKBIZDT", "Return Current Biz Date")
            .Rows.Add("CLOSEDATEHST", "Get all Month End Closing Date")
            .Rows.Add("TRANCODE", "Transaction Code")
        End With
        SetCMB(v_Obj, SDt, "Reference|Description", "Reference|Description", "10|10", 0, 0)
    End Sub
#End Region

#Region "BIND DATA"
    ''' <summary>
    ''' Fetches stored wizard rows from ReportWizardCalsavo, optionally filtered by key or criteria,
    ''' and binds them to the TxtRptID lookup. If nothing is found and the user agrees, a
    ''' placeholder row with the typed ID is added and accepted so it counts as unchanged. Declining
    ''' resets the form.
    ''' </summary>
    Private Sub LoadCMB(Optional ByVal ov_sKey As String = Nothing, Optional ByVal ov_sCriteria As String = Nothing)
        Try
            Dim SelectFieldList As String = "qRepID|qRepGrp|RepDesc|ArrCaption|ArrCtlType|ArrDefValue|ArrParamName|RptPath|SubSearchInfo|Visible|KeyInDate|KeyInBy"
            Dim dsRW As New RS_UtilitiesService.dsCommonCalsavo.sp_ComponentDefaultLookUpDataTable

            dsRW = URServices.UtilitiesService.GetLookUpData(SelectFieldList, "ReportWizardCalsavo", ov_sKey, ov_sCriteria, Nothing, Nothing)

            If dsRW.Rows.Count > 0 Then
                dsRW.TableName = "EXIST"
                ' Both the lookup field list and the display captions are passed to SetCMB as
                ' pipe-separated lists.
                SetCMB(TxtRptID, dsRW, SelectFieldList, "ReportID|Description", "100|100", 0, 0)
                BtnDelete.Enabled = True
            ElseIf MsgBox("Record not found! Create as new?", MsgBoxStyle.YesNo, "Record not found") = MsgBoxResult.Yes Then
                dsRW.TableName = "NEW"
                ' The typed text is saved before rebinding and put back afterwards, so the user's
                ' ID is not lost.
                Dim sTmp As String = TxtRptID.Text
                dsRW.Rows.Add(TxtRptID.Text, "Please key in description")
                dsRW.AcceptChanges()
                SetCMB(TxtRptID, dsRW, SelectFieldList, "ReportID|Description", "100|100", 0, 0)
                TxtRptID.SelectedText = sTmp
            Else
                BtnNew_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try

    End Sub
    Private Sub CmbRptID_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TxtRptID.ButtonPressed
        Try
            ' Only the ellipsis button loads the full list and opens the popup.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                LoadCMB()
                TxtRptID.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub
    Private Sub CmbRptID_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs) Handles TxtRptID.ProcessNewValue
        Try
            ' A typed value that is not in the list is used as the key for a fresh lookup.
            If TxtRptID.Text <> Nothing Then
                LoadCMB(CStr(sender.Text))
                TxtRptID.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub
    Private Sub CmbRptID_EditValueChanged(sender As Object, e As EventArgs) Handles TxtRptID.EditValueChanged
        ' Runs only when an ID is chosen and the lookup is bound. Each stored row for the ID fills
        ' the strings, arrays, fields and grid, so with several rows the last one wins. sFileType
        ' comes from the stored path, so Save can pick its branch without a new file pick.
        If Not TxtRptID.EditValue = "" AndAlso Not IsNothing(sender.properties.Datasource) Then
            Dim Dt As New RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dt = URServices.GeneralService.GetReportWizardbyRepID(TxtRptID.Text)

            For Each Dr As RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoRow In Dt
                With Dr
                    sCaption = .ArrCaption
                    sCtlType = .ArrCtlType
                    sDefValue = .ArrDefValue
                    sParamName = .ArrParamName
                    sParamVisible = .Visible
                    sSubSearch = .SubSearchInfo
                    sRptPath = .RptPath
                    sRptDescription = .RepDesc
                    sRptGrp = .qRepGrp

                    ConvertToArray()

                    TxtRptDesc.Text = sRptDescription
                    TxtRptPath.Text = sRptPath
                    CmbRptGrp.Text = sRptGrp

                    Dim RepPath() As String = Split(sRptPath, ".")
                    sFileType = RepPath(UBound(RepPath))


                    If TxtRptPath.Visible = False Then TxtRptPath.Visible = True

                    ArrayToTable()

                    BtnSave.Enabled = True
                End With
            Next
        End If
        ' pReportName follows the lookup value even when it is empty or nothing was loaded.
        pReportName = TxtRptID.EditValue
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDelete.Click
        Try
            ' Only Yes continues; No and Cancel do nothing.
            If MessageBox.Show("Are you sure you want to delete ", "Deletion complete", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = DialogResult.Yes Then
                If Len(TxtRptID.EditValue) > 0 Then
                    Dim daFile As New RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
                    daFile = URServices.GeneralService.GetReportWizardbyRepID(TxtRptID.Text)


                    '=== START DELETE ===

                    If daFile.Count > 0 Then
                        ' Every stored row for the ID is removed in one update. Files in the
                        ' shared folder are not touched.
                        For Each dr As RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoRow In daFile
                            dr.Delete()
                        Next
                    End If
                    URServices.GeneralService.UpdateReportWizardCalsavo(daFile)
                    '=== END DELETE ===
                    MessageBox.Show("Done", "Action confirmation", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    BtnNew_Click(Nothing, Nothing)
                Else
                    MessageBox.Show("No report selected", "Null Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If
        Catch ex As Exception
            Dim sFuncName = ""
            HandledException(ex, sFuncName)
        End Try
    End Sub

#End Region
#End Region


    ''' <summary>
    ''' Filters by exact qRepID, doubling single quotes so that O'Neil becomes 'O''Neil' inside the
    ''' criteria, then selects the first item. If no row matches, LoadCMB's create-as-new prompt
    ''' applies.
    ''' </summary>
    Sub AutoOpen(ByVal v_sRepID As String)
        LoadCMB(Nothing, "qRepID='" & Replace(v_sRepID, "'", "''") & "'")
        TxtRptID.ItemIndex = 0
    End Sub

    Private Sub cmbSubSearch_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs) Handles cmbSubSearch.ProcessNewValue
        ' A typed sub search value that is not in the list is added with itself as both reference
        ' and description, and then selected.
        CType(cmbSubSearch.DataSource, DataTable).Rows.Add(e.DisplayValue, e.DisplayValue)
        sender.SelectedText = e.DisplayValue
    End Sub
End Class
