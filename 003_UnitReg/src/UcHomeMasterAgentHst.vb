' A user control that lists master agent history pairs for one closing date, filtered by agent
' code and agent commission category and narrowed by free search text. The three lookups share one
' pair of event handlers that fill their lists on demand through LoadCmb, which picks the list by
' the control's name. "ALL" is the sentinel in both filter lookups and becomes the LIKE pattern
' "%%" in every query. Each add, edit, delete or regenerate action ends by calling LoadGrid, so
' the grid always reflects the filters as they now stand. Edit and delete find the record by the
' focused row's HistoryDate, qAgentCode and qSubAgentCode.
Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class UcHomeMasterAgentHst

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' All three lookups are wired to the same handlers; LoadCmb tells them apart by
        ' upper-cased control name, so renaming a control silently stops its list from loading.
        AddHandler cmbCloseDate.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentCommCat.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbCloseDate.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAgentCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAgentCommCat.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        Init()
    End Sub

    Private Sub Init()
        ' The default date is the last month-end closing date worked out from g_dtBizDate, and
        ' both filters start at "ALL", so the first load shows every pair for that date.
        cmbCloseDate.SetMyValue(URServices.UtilitiesService.GetLastMthCloseDate(g_dtBizDate))
        CmbAgentCommCat.SetMyValue("ALL")
        CmbAgentCode.SetMyValue("ALL")
        LoadGrid()
    End Sub

    ' Doubles single quotes so a value can be placed inside a SQL string literal
    Private Function SqlEscape(v_oValue As Object) As String
        Return Convert.ToString(v_oValue).Replace("'", "''")
    End Function

    Private Sub LoadGrid()
        Try
            Dim dtTemp As New DataTable
            ' The grid is unbound before the query runs, so if the query throws, the grid is left
            ' empty rather than showing rows for the old filters.
            Grid_Data.DataSource = Nothing
            ' The date is written as dd-MMM-yyyy text for an equality test. "ALL" becomes '%%',
            ' which matches any value, while a chosen code has no wildcard and so acts as an exact
            ' match. TxtSearch.Text goes to the service as it is, and the join limits rows to
            ' agents that have a row in AgentCalsavo.
            dtTemp = URServices.UtilitiesService.GetALLColDT("A.qAgentCode|qSubAgentCode", "MasterAgentHst A INNER JOIN AgentCalsavo B ON A.qAgentCode = B.qAgentCode", TxtSearch.Text, "A.HistoryDate = '" & CDate(cmbCloseDate.EditValue).Date.ToString("dd-MMM-yyyy") & "' AND A.qAgentCode LIKE '" & IIf(CmbAgentCode.EditValue = "ALL", "%%", SqlEscape(CmbAgentCode.EditValue)) & "' AND B.qAgentComCategory LIKE '" & IIf(CmbAgentCommCat.EditValue = "ALL", "%%", SqlEscape(CmbAgentCommCat.EditValue)) & "'", Nothing, Nothing)
            Grid_Data.DataSource = dtTemp
        Catch ex As Exception
            ' HandleException returns True when the policy wants the exception rethrown, and a
            ' bare Throw keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub LoadCmb(v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional v_sKey As String = "")
        Try
            ' Upper-casing the name makes the match ignore case, so the Case labels must stay all
            ' upper case.
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBAGENTCODE"
                    ' The agent list is limited to the selected commission category, which is why
                    ' changing the category resets the agent code.
                    QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey, "qAgentComCategory LIKE '" & IIf(CmbAgentCommCat.EditValue = "ALL", "%%", SqlEscape(CmbAgentCommCat.EditValue)) & "'", Nothing, Nothing, Nothing, 0, 0, True)

                Case "CMBCLOSEDATE"
                    Dim dtTemp As New RS_UtilitiesService.dsCommonCalsavo.ClosingDateHstDataTable
                    ' Only closing dates before g_dtBizDate are offered, and v_sKey plays no part
                    ' in this branch.
                    dtTemp = URServices.UtilitiesService.GetPrevClosingDateHst(g_dtBizDate)
                    SetCMB(v_ObjCmb, dtTemp, "ClosingDate", "Closing Date", "200", 0, 0)

                Case "CMBAGENTCOMMCAT"
                    QuickCMBLoad("AGENTCOMMCAT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
            End Select
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    ' Event Handler for CmbControl Button Pressed event
    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the drop-down arrow reloads a list, and it does so on every opening, so the
            ' list always follows the current category.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Down Then
                LoadCmb(sender, "")
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    ' Event Handler for CmbControl Process New Value event
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' ProcessNewValue fires when typed text is not in the list; that text becomes v_sKey
            ' to narrow the list, and the popup is reopened on the result.
            If sender.Text IsNot Nothing Then
                LoadCmb(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim FileDialog As New SaveFileDialog
            FileDialog.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            FileDialog.ShowDialog()

            ' Cancelling the dialog leaves FileName empty, so nothing is exported.
            If FileDialog.FileName <> "" Then
                Grid_Data.ExportToXls(FileDialog.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            ' A negative handle means no data row is focused, so the button does nothing.
            If GridView1.FocusedRowHandle > -1 Then
                ' The cell value goes through its string form before CDate, so it is parsed under
                ' the current culture.
                Dim dtCurr As Date = CDate(CStr(GridView1.GetFocusedRowCellValue("HistoryDate")))
                Dim sAgentCode As String = GridView1.GetFocusedRowCellValue("qAgentCode")
                Dim sSubAgent As String = GridView1.GetFocusedRowCellValue("qSubAgentCode")
                If MessageBox.Show("Confirm Delete " & dtCurr.ToString("dd-MMM-yyyy") & "- Entitled Agent Code: " & sAgentCode & " - Base Agent Code: " & sSubAgent & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Dim dtDelete As New RS_AgentService.dsAgent.MasterAgentHstDataTable
                    ' The rows are fetched again by the three-part key and each one is marked
                    ' deleted. Passing the table to UpdateMasterAgentHst then saves those
                    ' deletions, and an empty table means nothing is deleted.
                    dtDelete = URServices.AgentService.GetMasterAgentHst(dtCurr, sAgentCode, sSubAgent)
                    For Each row As RS_AgentService.dsAgent.MasterAgentHstRow In dtDelete
                        row.Delete()
                    Next
                    URServices.AgentService.UpdateMasterAgentHst(dtDelete)
                    LoadGrid()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            Dim mfrmMasterAgentPair As New FormMasterAgentHst
            mfrmMasterAgentPair.ShowDialog()
            mfrmMasterAgentPair.Dispose()
            ' The grid reloads however the dialog was closed, because the form may already have
            ' saved changes.
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim mfrmMasterAgentPair As New FormMasterAgentHst
                Dim dtCurr As Date = CDate(CStr(GridView1.GetFocusedRowCellValue("HistoryDate")))
                Dim sAgentCode As String = GridView1.GetFocusedRowCellValue("qAgentCode")
                Dim sSubAgent As String = GridView1.GetFocusedRowCellValue("qSubAgentCode")
                ' setCode is called before ShowDialog, so the form opens on the chosen record
                ' instead of a blank one.
                mfrmMasterAgentPair.setCode(dtCurr, sAgentCode, sSubAgent)
                mfrmMasterAgentPair.ShowDialog()
                mfrmMasterAgentPair.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim mfrmMasterAgentPair As New FormMasterAgentHst
                Dim dtCurr As Date = CDate(CStr(GridView1.GetFocusedRowCellValue("HistoryDate")))
                Dim sAgentCode As String = GridView1.GetFocusedRowCellValue("qAgentCode")
                Dim sSubAgent As String = GridView1.GetFocusedRowCellValue("qSubAgentCode")
                mfrmMasterAgentPair.setCode(dtCurr, sAgentCode, sSubAgent)
                mfrmMasterAgentPair.ShowDialog()
                mfrmMasterAgentPair.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        ' There is no Try here because LoadGrid handles its own exceptions.
        If e.KeyChar = ChrW(Keys.Return) Then LoadGrid()
    End Sub

    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Any filter change clears the search text, but the grid is not reloaded until Refresh,
    ''' Search, List or Enter is used.
    ''' </summary>
    Private Sub CmbAgentCode_EditValueChanged(sender As Object, e As EventArgs) Handles CmbAgentCode.EditValueChanged, CmbAgentCommCat.EditValueChanged, cmbCloseDate.EditValueChanged
        Try
            TxtSearch.Text = ""
            Select Case UCase(sender.name)
                Case "CMBAGENTCOMMCAT"
                    ' Only a category change resets the agent code, since the valid agent codes
                    ' depend on the category.
                    CmbAgentCode.SetMyValue("ALL")
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        Try
            ' The agent filter is set to "ALL" first, so the reload after regeneration shows every
            ' pair in the category just rebuilt.
            CmbAgentCode.SetMyValue("ALL")
            If MessageBox.Show("Confirm to REGENERATE Agent Commission Pairs for " & IIf(CmbAgentCommCat.EditValue = "ALL", "ALL Agent Commission Categories", "Agent Commission Category: " & CmbAgentCommCat.EditValue) & " for Date " & Format(cmbCloseDate.EditValue, "dd-MMM-yyyy") & "?", "Generate", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' The closing date goes to the service as the raw EditValue, and the category
                ' "ALL" is sent as "%%", the same pattern the list queries use.
                URServices.AgentService.CreateAgentPair(cmbCloseDate.EditValue, IIf(CmbAgentCommCat.EditValue = "ALL", "%%", CmbAgentCommCat.EditValue))
                MessageBox.Show("Done!", "Generate Agent Commission Pairs", MessageBoxButtons.OK, MessageBoxIcon.Information)
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
