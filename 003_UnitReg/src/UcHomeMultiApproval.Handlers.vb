Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Partial Public Class UcHomeMultiApproval
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Fills the three filter lookups, each with an "ALL" entry added. Names are matched exactly,
    ''' so a renamed editor would silently get no list.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "cmbFundCode" : QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, v_bAddAll:=True)
                Case "cmbAgentCode" : QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey, v_bAddAll:=True)
                Case "cmbAccountCode" : QuickCMBLoad("ACCOUNTSDF", v_ObjCmb, v_sKey, v_bAddAll:=True)
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Marking spin as handled stops the mouse wheel or arrow keys from stepping through codes, and
    ''' with them raising Filter_Changed for each code passed.
    ''' </summary>
    Private Sub CmbControl_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        e.Handled = True
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the drop-down button reloads the list before the popup opens.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                LoadCmb(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>A code typed that is not in the list is looked up again with what was typed.</summary>
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        LoadCmb(sender, e.DisplayValue.ToString)
    End Sub

    ''' <summary>
    ''' On load the date editors may still be empty, in which case LoadGrid returns without a query.
    ''' </summary>
    Private Sub UcHomeMultiApproval_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadGrid()
    End Sub

    ''' <summary>The orders of the filters; the tick column starts unticked.</summary>
    Private Sub LoadGrid()
        Try
            ' Unlike the integration screen, missing dates exit silently without a message.
            If dtpStartDate.EditValue Is Nothing Or dtpEndDate.EditValue Is Nothing Then Exit Sub
            ' Status by selection: index 0 and 1 send "N", index 2 sends "X", and index 3 sends
            ' "%". Index 1 also passes True as the last argument, so it differs from index 0 only
            ' there.
            Dim sStatus As String = "N"
            Select Case cmbSelection.SelectedIndex
                Case 2 : sStatus = "X"
                Case 3 : sStatus = "%"
            End Select
            ' If(...) replaces only a Nothing edit value with "ALL"; a filter that holds "ALL" is
            ' passed through unchanged.
            dtAll = URServices.TransactionService.GetApprovalScreenView(If(cmbFundCode.EditValue, "ALL"), If(cmbAccountCode.EditValue, "ALL"), If(cmbAgentCode.EditValue, "ALL"),
                                                                        dtpStartDate.EditValue, dtpEndDate.EditValue, sStatus, cmbSelection.SelectedIndex = 1)
            ' The Select column is rebuilt on each load so no tick carries over, and it is moved
            ' to ordinal 0 so it shows first.
            If dtAll.Columns.Contains("Select") Then dtAll.Columns.Remove("Select")
            dtAll.Columns.Add("Select", GetType(Boolean)).SetOrdinal(0)
            For Each dr As DataRow In dtAll.Rows
                dr("Select") = False
            Next
            ' Accepting changes after setting every tick to False makes all rows start unchanged.
            dtAll.AcceptChanges()
            gcTrnList.DataSource = dtAll
            ' Only the pending orders can be approved or rejected.
            btnApprove.Enabled = (cmbSelection.SelectedIndex < 2)
            btnReject.Enabled = (cmbSelection.SelectedIndex < 2)
            ' If the box was ticked, unticking it raises chkCheckAll_CheckedChanged, which sets
            ' every Select on the new table back to False.
            chkCheckAll.Checked = False
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Each filter change reloads at once, so changing several filters queries the service once per
    ''' change.
    ''' </summary>
    Private Sub Filter_Changed(sender As Object, e As EventArgs) Handles cmbFundCode.EditValueChanged, cmbAgentCode.EditValueChanged, cmbAccountCode.EditValueChanged,
        cmbSelection.SelectedIndexChanged, dtpStartDate.EditValueChanged, dtpEndDate.EditValueChanged
        LoadGrid()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        LoadGrid()
    End Sub

    Private Sub chkCheckAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkCheckAll.CheckedChanged
        ' dtAll stays Nothing until the first successful load, so ticking before that does
        ' nothing.
        If dtAll Is Nothing OrElse Not dtAll.Columns.Contains("Select") Then Exit Sub
        For Each dr As DataRow In dtAll.Rows
            dr("Select") = chkCheckAll.Checked
        Next
    End Sub

    ''' <summary>The ticked rows, or Nothing after telling the user none is ticked.</summary>
    Private Function TickedRows() As DataTable
        ' PostEditor commits a tick still held by the grid's active cell editor; without it the
        ' last box clicked could be missing from dtAll.
        gvTrnList.PostEditor()
        ' Clone copies only the schema; ImportRow then copies each ticked row with its values.
        Dim dt As DataTable = dtAll.Clone
        For Each dr As DataRow In dtAll.Rows
            dr.EndEdit()
            ' A DBNull tick counts as unticked.
            If dr("Select") IsNot DBNull.Value AndAlso CBool(dr("Select")) Then dt.ImportRow(dr)
        Next
        If dt.Rows.Count = 0 Then
            MessageBox.Show("Please tick the transactions first.", "Multi Approval", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return Nothing
        End If
        Return dt
    End Function

    Private Sub btnApprove_Click(sender As Object, e As EventArgs) Handles btnApprove.Click
        Try
            Dim dt As DataTable = TickedRows()
            If dt Is Nothing Then Exit Sub
            ' The count in the prompt is the number of ticked rows; any answer other than Yes
            ' leaves everything unchanged.
            If MessageBox.Show("Approve " & dt.Rows.Count & " transaction(s)?", "Multi Approval", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            URServices.TransactionService.TransactionApproval(dt)
            MessageBox.Show(dt.Rows.Count & " transaction(s) approved.", "Multi Approval", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Reloading afterwards drops the processed rows from a pending view and clears all
            ' ticks.
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnReject_Click(sender As Object, e As EventArgs) Handles btnReject.Click
        Try
            Dim dt As DataTable = TickedRows()
            If dt Is Nothing Then Exit Sub
            If MessageBox.Show("Reject " & dt.Rows.Count & " transaction(s)?", "Multi Approval", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            URServices.TransactionService.TransactionRejection(dt)
            MessageBox.Show(dt.Rows.Count & " transaction(s) rejected.", "Multi Approval", MessageBoxButtons.OK, MessageBoxIcon.Information)
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        Try
            ' Only an OK from the dialog exports; the file name starts as MultiApproval.xlsx.
            Dim dlg As New SaveFileDialog With {.Filter = "Excel Workbook (*.xlsx)|*.xlsx", .FileName = "MultiApproval.xlsx"}
            If dlg.ShowDialog = DialogResult.OK Then gcTrnList.ExportToXlsx(dlg.FileName)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
