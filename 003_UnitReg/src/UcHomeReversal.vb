Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

''' <summary>
''' Edit and Reversal Screen: the unit transactions of the filters; the Edit tab saves the fields
''' changed in its grid, the Cancel / Reversal tab reverses or cancels the ticked ones on a date.
''' </summary>
Public Class UcHomeReversal

    ''' <summary>
    ''' These hold the tables last bound to the two grids; every LoadGrid replaces them, so unsaved
    ''' edits and ticks are lost on reload.
    ''' </summary>
    Dim dtEdit As New DataTable
    Dim dtReversal As New DataTable

    Public Sub New()
        Try
            InitializeComponent()

            ' All three lookups share one handler, while the transaction-code filter gets its
            ' fixed items in Initialise.
            AddHandler Me.cmbFundCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
            AddHandler Me.cmbAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
            AddHandler Me.cmbAccountCode.ButtonPressed, AddressOf CmbControl_ButtonPressed

            Initialise()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Initialise()
        Try
            ' "ALL" comes first, so SelectedIndex 0 starts the screen with no transaction-code
            ' filter.
            cmbTrnCode.Properties.Items.AddRange(New Object() {"ALL", "UP", "UR", "SI", "SO", "TI", "TO", "DV", "RI"})
            cmbTrnCode.SelectedIndex = 0
            dtpStartDate.EditValue = g_dtBizDate
            dtpEndDate.EditValue = g_dtBizDate
            dtpRevDate.EditValue = g_dtBizDate
            ' The lists are loaded with v_bAddAll before their Text is set to "ALL" below.
            LoadCmb(cmbFundCode, "")
            LoadCmb(cmbAgentCode, "")
            LoadCmb(cmbAccountCode, "")
            cmbFundCode.Text = "ALL"
            cmbAccountCode.Text = "ALL"
            cmbAgentCode.Text = "ALL"
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Public Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            ' Names are matched with exact case here; any other control name falls through and
            ' nothing is loaded.
            Select Case v_ObjCmb.Name
                Case "cmbFundCode" : QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, v_bAddAll:=True)
                Case "cmbAgentCode" : QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey, v_bAddAll:=True)
                Case "cmbAccountCode" : QuickCMBLoad("ACCOUNTSDF", v_ObjCmb, v_sKey, v_bAddAll:=True)
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the Combo-kind button reloads the list before it opens.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                LoadCmb(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub UcHomeReversal_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Load runs the first fetch of both grids with the filters set by Initialise.
        LoadGrid()
    End Sub

    ''' <summary>Both grids from the filters; the reversal rows start unticked.</summary>
    Private Sub LoadGrid()
        Try
            If dtpStartDate.EditValue Is Nothing Or dtpEndDate.EditValue Is Nothing Then Exit Sub
            ' An empty transaction-code text is sent as "ALL".
            Dim sTrnCode As String = If(cmbTrnCode.Text = "", "ALL", cmbTrnCode.Text)
            ' If() turns a Nothing EditValue into "ALL"; for example, no fund chosen sends sFund =
            ' "ALL", while a chosen value is sent as it stands.
            Dim sFund As String = If(cmbFundCode.EditValue, "ALL"), sAccount As String = If(cmbAccountCode.EditValue, "ALL"), sAgent As String = If(cmbAgentCode.EditValue, "ALL")
            ' The same six filter values feed both queries, so the Edit and Reversal tabs always
            ' list the same filter set.
            dtEdit = URServices.TransactionService.GetUnitTrnForEditingScreen(sTrnCode, dtpStartDate.EditValue, dtpEndDate.EditValue, sAccount, sAgent, sFund)
            gcEdit.DataSource = dtEdit
            dtReversal = URServices.TransactionService.GetUnitTrnReversalView(sTrnCode, dtpStartDate.EditValue, dtpEndDate.EditValue, sAccount, sAgent, sFund)
            ' The view's tick column comes read-only; the user ticks it here.
            dtReversal.Columns("sCheck").ReadOnly = False
            gcReversal.DataSource = dtReversal
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Filter_Changed(sender As Object, e As EventArgs) Handles cmbFundCode.EditValueChanged, cmbAgentCode.EditValueChanged, cmbAccountCode.EditValueChanged,
        cmbTrnCode.SelectedIndexChanged, dtpStartDate.EditValueChanged, dtpEndDate.EditValueChanged
        LoadGrid()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        LoadGrid()
    End Sub

    Private Sub btnSaveEdit_Click(sender As Object, e As EventArgs) Handles btnSaveEdit.Click
        Try
            ' PostEditor commits the cell still being edited; without it the last change would not
            ' yet be in dtEdit and GetChanges would miss it.
            gvEdit.PostEditor()
            ' Only modified rows are taken; GetChanges returns Nothing when there are none.
            Dim dtChanges As DataTable = dtEdit.GetChanges(DataRowState.Modified)
            If dtChanges Is Nothing Then
                MessageBox.Show("No changes to save.", "Edit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Dim ErrMsg As String = ""
            ' On failure the message shown is ErrMsg as it stands after the call.
            If URServices.TransactionService.EditUnitTrn(dtChanges, ErrMsg) Then
                MessageBox.Show("Transactions saved.", "Edit", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show(ErrMsg, "Edit", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' The reload runs after success and failure alike, replacing dtEdit and so discarding
            ' any edits the service did not take.
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>The ticked reversal rows, or Nothing after telling the user what is missing.</summary>
    Private Function TickedRows() As DataTable
        ' PostEditor commits a tick still in the editor, or the last checkbox clicked would read
        ' as unticked.
        gvReversal.PostEditor()
        ' Clone copies only the columns; ImportRow then copies each row whose sCheck reads exactly
        ' "Y", values and all.
        Dim dt As DataTable = dtReversal.Clone
        For Each dr As DataRow In dtReversal.Rows
            If dr("sCheck").ToString = "Y" Then dt.ImportRow(dr)
        Next
        If dt.Rows.Count = 0 Then
            MessageBox.Show("Please tick the transactions first.", "Reversal", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return Nothing
        End If
        ' The date is checked only once at least one row is ticked, so a missing tick is reported
        ' first.
        If dtpRevDate.EditValue Is Nothing Then
            MessageBox.Show("Please select the reversal date.", "Reversal", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return Nothing
        End If
        Return dt
    End Function

    Private Sub btnReverse_Click(sender As Object, e As EventArgs) Handles btnReverse.Click
        Try
            Dim dt As DataTable = TickedRows()
            If dt Is Nothing Then Exit Sub
            ' The count in the prompt is the number of ticked rows copied by TickedRows.
            If MessageBox.Show("Reverse " & dt.Rows.Count & " transaction(s)?", "Reversal", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            Dim sErrors As String = "", iDone As Integer = 0
            ' Each ticked row is reversed in its own service call, and a failure is collected
            ' without stopping the loop; with 3 ticked and 1 failing, the message reads "2
            ' transaction(s) reversed." plus that error, shown with the error icon.
            For Each dr As DataRow In dt.Rows
                Dim ErrMsg As String = ""
                If URServices.TransactionService.ReverseUnitTrn(dr("TranID"), dtpRevDate.EditValue, ErrMsg) Then iDone += 1 Else sErrors &= ErrMsg & vbCrLf
            Next
            MessageBox.Show(iDone & " transaction(s) reversed." & If(sErrors = "", "", vbCrLf & sErrors), "Reversal", MessageBoxButtons.OK, If(sErrors = "", MessageBoxIcon.Information, MessageBoxIcon.Error))
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnCancelTrn_Click(sender As Object, e As EventArgs) Handles btnCancelTrn.Click
        Try
            Dim dt As DataTable = TickedRows()
            If dt Is Nothing Then Exit Sub
            If MessageBox.Show("Cancel " & dt.Rows.Count & " transaction(s)?", "Cancellation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            Dim ErrMsg As String = ""
            ' All ticked rows go in a single call, so the result is one success or one error
            ' message.
            If URServices.TransactionService.CancelUnitTrn(dt, dtpRevDate.EditValue, ErrMsg) Then
                ' The count reported is the ticked count, not a figure returned by the service.
                MessageBox.Show(dt.Rows.Count & " transaction(s) cancelled.", "Cancellation", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show(ErrMsg, "Cancellation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        Try
            Dim dlg As New SaveFileDialog With {.Filter = "Excel Workbook (*.xlsx)|*.xlsx", .FileName = "EditAndReversal.xlsx"}
            If dlg.ShowDialog = DialogResult.OK Then
                ' Only the grid of the selected tab is exported, either Edit or Cancel / Reversal.
                If xtcReversal.SelectedTabPage Is xtpEdit Then gcEdit.ExportToXlsx(dlg.FileName) Else gcReversal.ExportToXlsx(dlg.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
