Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

''' <summary>
''' Transaction Batching: lists the pending (or approved) orders, switches or transfers of a date;
''' the ticked ones take the new status and the batch ID as their payment reference.
''' </summary>
Public Class UCHomeAssignBatchID

    ''' <summary>
    ''' Rebuilt from scratch by every LoadGrid, so ticks never survive a reload; chkCheckAll and
    ''' btnAssign both work on the rows of the most recent load.
    ''' </summary>
    Dim dtAll As New DataTable

    Public Sub New()
        Try
            InitializeComponent()

            ' The three lookups share one handler, which fetches the list from the server again
            ' each time the drop-down button is pressed.
            AddHandler Me.cmbFundCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
            AddHandler Me.cmbAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
            AddHandler Me.cmbAccountCode.ButtonPressed, AddressOf CmbControl_ButtonPressed

            ' Setting the type, selection and date here fires Filter_Changed; LoadGrid returns at
            ' once while dtpAccDate is still empty, so the first real load comes once the date is
            ' set.
            Initialise()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Initialise()
        Try
            cmbType.Properties.Items.AddRange(New Object() {"Orders", "Switches", "Transfers"})
            cmbSelection.Properties.Items.AddRange(New Object() {"Pending", "Approved"})
            ' btnAssign sends only the first character of this text as the new status, so each
            ' item must begin with its code; "X - Rejected" sends "X".
            cmbNewStatus.Properties.Items.AddRange(New Object() {"A - Approved", "X - Rejected", "C - Cancelled"})
            cmbType.SelectedIndex = 0
            cmbSelection.SelectedIndex = 0
            cmbNewStatus.SelectedIndex = 0
            dtpAccDate.EditValue = g_dtBizDate
            ' Each list is built with an "ALL" row first, which lets the following Text = "ALL"
            ' lines select that row.
            LoadCmb(cmbFundCode, "")
            LoadCmb(cmbAgentCode, "")
            LoadCmb(cmbAccountCode, "")
            cmbFundCode.Text = "ALL"
            cmbAccountCode.Text = "ALL"
            cmbAgentCode.Text = "ALL"
            chkCheckAll.Checked = False
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' The lookup key is chosen by control name; a control whose name matches no case gets no list,
    ''' since there is no Else.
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

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the drop-down arrow reloads the list; other buttons on the editor do nothing
            ' here.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                LoadCmb(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub UCHomeAssignBatchID_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadGrid()
    End Sub

    ''' <summary>"O", "S" or "T": the kind of transaction listed.</summary>
    Private ReadOnly Property TypeCode As String
        Get
            ' SelectedIndex 0, 1 and 2 give "O", "S" and "T"; -1 (nothing selected) is clamped to
            ' 0 and gives "O". The same code picks the grid source, the batch running number and
            ' the update in btnAssign.
            Return "OST".Substring(Math.Max(cmbType.SelectedIndex, 0), 1)
        End Get
    End Property

    ''' <summary>The transactions of the filters, in one shape whatever their kind; unticked.</summary>
    Private Sub LoadGrid()
        Try
            If dtpAccDate.EditValue Is Nothing Then Exit Sub
            ' Index 1 lists approved ("A") transactions; anything else lists pending ("N") ones.
            Dim sStatus As String = If(cmbSelection.SelectedIndex = 1, "A", "N")
            ' An empty lookup is treated as "ALL".
            Dim sFund As String = If(cmbFundCode.EditValue, "ALL"), sAccount As String = If(cmbAccountCode.EditValue, "ALL"), sAgent As String = If(cmbAgentCode.EditValue, "ALL")
            Dim dtSource As DataTable
            Dim sFields() As String
            Select Case TypeCode
                Case "O"
                    dtSource = URServices.TransactionService.GetOrdersbyAccFundAgentTradeDateStatus(sAccount, sFund, sAgent, dtpAccDate.EditValue, sStatus)
                    sFields = {"qOrderID", "Status", "qFundCode", "qAccountCode", "qAgentCode", "TradeDate", "OrderUnits", "NetProceed", "SettleReconKey"}
                Case "S"
                    ' The switch query takes only status and date, so the fund, account and agent
                    ' filters do not narrow the switch list.
                    dtSource = URServices.TransactionService.GetSwitchpadby2AccDaten2Status(sStatus, dtpAccDate.EditValue)
                    sFields = {"qSwitchID", "status", "qFundFrom", "qAccountCode", "qAgentCode", "AccDate", "UnitFrom", "ValueFrom", "SettleReconKey"}
                Case Else
                    dtSource = URServices.TransactionService.GetTransferPadByFundAccountAgentAccDateStatus(sFund, sAccount, sAgent, dtpAccDate.EditValue, sStatus)
                    sFields = {"qTranID", "status", "qFundCode", "AccountFrom", "AgentFrom", "AccDate", "Units", "Value", "SettleReconKey"}
            End Select
            ' The nine columns after Select follow the order of sFields, so field i fills column i
            ' + 1; for switches, UnitFrom becomes Units and ValueFrom becomes Amount.
            dtAll = New DataTable
            dtAll.Columns.Add("Select", GetType(Boolean))
            For Each sName As String In {"ID", "Status", "FundCode", "AccountCode", "AgentCode", "AccDate", "Units", "Amount", "BatchID"}
                dtAll.Columns.Add(sName, If(sName = "AccDate", GetType(Date), If(sName = "Units" Or sName = "Amount", GetType(Decimal), GetType(String))))
            Next
            For Each dr As DataRow In dtSource.Rows
                Dim oValues As New List(Of Object) From {False}
                For Each sField As String In sFields
                    ' A field the source table lacks becomes DBNull instead of raising an error.
                    oValues.Add(If(dtSource.Columns.Contains(sField), dr(sField), DBNull.Value))
                Next
                dtAll.Rows.Add(oValues.ToArray)
            Next
            dtAll.AcceptChanges()
            gcBatch.DataSource = dtAll
            ' Resets the box so that it matches the fresh, unticked rows.
            chkCheckAll.Checked = False
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Filter_Changed(sender As Object, e As EventArgs) Handles cmbFundCode.EditValueChanged, cmbAgentCode.EditValueChanged, cmbAccountCode.EditValueChanged,
        cmbType.SelectedIndexChanged, cmbSelection.SelectedIndexChanged, dtpAccDate.EditValueChanged
        LoadGrid()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        LoadGrid()
    End Sub

    Private Sub chkCheckAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkCheckAll.CheckedChanged
        ' Ticks or unticks every row of dtAll, not only the rows the grid shows.
        For Each dr As DataRow In dtAll.Rows
            dr("Select") = chkCheckAll.Checked
        Next
    End Sub

    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        Try
            ' The server hands out the next "BAT" number for the current type code. The ID only
            ' fills the text box, where the user may also type or edit one; btnAssign uses
            ' whatever the box holds.
            txtBatchID.Text = URServices.UtilitiesService.FendarenRunningNo("BAT", TypeCode)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnAssign_Click(sender As Object, e As EventArgs) Handles btnAssign.Click
        Try
            ' Commits a tick still held in the grid's editor to dtAll; otherwise the last box
            ' clicked could be missed.
            gvBatch.PostEditor()
            Dim sIDs As New List(Of String)
            For Each dr As DataRow In dtAll.Rows
                ' A null Select counts as unticked.
                If dr("Select") IsNot DBNull.Value AndAlso CBool(dr("Select")) Then sIDs.Add(dr("ID"))
            Next
            If sIDs.Count = 0 Then
                MessageBox.Show("Please tick the transactions first.", "Transaction Batching", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If Trim(txtBatchID.Text) = "" Then
                MessageBox.Show("Please enter or generate the batch ID.", "Transaction Batching", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If MessageBox.Show("Assign " & sIDs.Count & " transaction(s) to batch " & Trim(txtBatchID.Text) & "?", "Transaction Batching", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            ' All ticked IDs go in one call, joined by "|" (for example "T001|T002"), together
            ' with the one-letter status, the type code and the trimmed batch ID.
            URServices.TransactionService.UpdateOrderSwitchTransferStatusbyIDArray(String.Join("|", sIDs), cmbNewStatus.Text.Substring(0, 1), TypeCode, Trim(txtBatchID.Text))
            MessageBox.Show(sIDs.Count & " transaction(s) assigned to batch " & Trim(txtBatchID.Text) & ".", "Transaction Batching", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The reload shows the new statuses and clears every tick.
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        Try
            ' Exports the grid as bound, including the Select column.
            Dim dlg As New SaveFileDialog With {.Filter = "Excel Workbook (*.xlsx)|*.xlsx", .FileName = "TransactionBatching.xlsx"}
            If dlg.ShowDialog = DialogResult.OK Then gcBatch.ExportToXlsx(dlg.FileName)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
