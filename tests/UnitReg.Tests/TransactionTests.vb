Imports System.Windows.Forms
Imports CalteNia
Imports CalteNia.RS_TransactionService
Imports Xunit

' The transactions through their screens: edit and reversal, units transfer,
' transaction batching. Stored transactions and orders are made through the program's services
' on a date of their own (keys T13...).
Public Class TransactionTests

    ''' <summary>
    ''' One fixed date for every stored transaction and order, so the screens' date filters set to
    ''' it list these rows.
    ''' </summary>
    Private Shared ReadOnly TrnDate As New Date(2025, 10, 6)

    ''' <summary>Gives the columns the typed row requires and the test leaves empty a blank value.</summary>
    Private Shared Function Required(ByVal r As DataRow) As DataRow
        ' Only non-nullable columns still holding DBNull are filled. For example, a String column
        ' gets "", a Date column gets TrnDate, and a Decimal column gets 0D through
        ' Convert.ChangeType. A type that 0 cannot convert to throws InvalidCastException.
        For Each col As DataColumn In r.Table.Columns
            If Not col.AllowDBNull AndAlso IsDBNull(r(col)) Then
                r(col) = If(col.DataType Is GetType(String), "", If(col.DataType Is GetType(Date), CObj(TrnDate), Convert.ChangeType(0, col.DataType)))
            End If
        Next
        Return r
    End Function

    ''' <summary>Fund T13F1, agent T13G, accounts T13A1..T13A4.</summary>
    Private Shared Sub StaticData()
        ' GetDesc giving "" means the fund is absent, so the data is made once per server; the
        ' agent and accounts are taken to exist whenever the fund does.
        If URServices.UtilitiesService.GetDesc("FundName", "FundCalsavo", "qFundCode", "T13F1", "") <> "" Then Return
        Dim funds As New RS_AccountService.dsAccount.FundCalsavoDataTable
        Dim f As DataRow = funds.NewRow()
        f("qFundCode") = "T13F1" : f("FundName") = "Transfer Fund" : f("qCompanyID") = "C001" : f("UnitRounding") = 4
        funds.Rows.Add(Required(f))
        URServices.AccountingService.UpdateFundCalsavo(funds)
        Dim agents As New RS_AgentService.dsAgent.AgentCalsavoDataTable
        Dim g As DataRow = agents.NewRow()
        g("qAgentCode") = "T13G" : g("AgentName") = "Transfer Agent" : g("qCompanyID") = "C001"
        agents.Rows.Add(Required(g))
        URServices.AgentService.UpdateAgentCalsavo(agents)
        Dim accs As New RS_AccountService.dsAccount.AccountCalsavoDataTable
        ' 1 To 4 gives the account codes T13A1 to T13A4.
        For i As Integer = 1 To 4
            Dim r As DataRow = accs.NewRow()
            r("qAccountCode") = "T13A" & i : r("AccountName") = "Transfer Holder " & i : r("qCompanyID") = "C001" : r("qAgentCode") = "T13G"
            accs.Rows.Add(Required(r))
        Next
        URServices.AccountingService.UpdateAccountCalsavo(accs)
    End Sub

    ''' <summary>A purchase booked on TrnDate: units of fund T13F1 bought at 1.00.</summary>
    Private Shared Sub Purchase(ByVal id As String, ByVal acc As String, ByVal units As Decimal)
        Dim trn As New dsTransaction.UnitTrnDataTable
        Dim r As DataRow = trn.NewRow()
        r("qTranID") = id : r("qTrnCode") = "UP" : r("qAccountCode") = acc : r("qFundCode") = "T13F1" : r("qAgentCode") = "T13G"
        ' At a price of 1.0, the gross, net and cost all equal the units. For example, 100 units
        ' gives 100 for each.
        r("TranUnits") = units : r("TranrPrice") = 1.0 : r("GrossProceed") = units : r("NetProceed") = units : r("TransCost") = units
        trn.Rows.Add(Required(r))
        URServices.TransactionService.UpdateUnitTrn(trn)
    End Sub

    Private Shared Function Mine(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal key As String) As DataRow()
        ' Keeps only rows whose key starts with T13, so seeded rows and other tests' rows are
        ' ignored. The grid's DataSource must be a DataTable, or CType throws.
        Return CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow)().Where(Function(r) r(key).ToString().StartsWith("T13")).ToArray()
    End Function

    <Fact>
    Public Sub EditAndReversalEditsReversesAndCancelsTransactions()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   Purchase("T13R1", "T13A1", 100D)
                   Purchase("T13R2", "T13A1", 200D)
                   Purchase("T13R3", "T13A2", 50D)
                   Dim scr As UnitReg.UcHomeReversal = TheProgram.Open(Of UnitReg.UcHomeReversal)(TheProgram.Main().BBITransactionReversal)
                   scr.dtpStartDate.EditValue = TrnDate
                   scr.dtpEndDate.EditValue = TrnDate
                   ' The three purchases above, all on TrnDate.
                   Assert.Equal(3, Mine(scr.gcEdit, "qTranID").Length)
                   ' A row clicked, nothing edited: nothing saved. Then a remark typed in two rows' cells.
                   Ui.ClickCell(scr.gcEdit, Mine(scr.gcEdit, "qTranID")(1), "Remarks")
                   Ui.Reset()
                   scr.btnSaveEdit.PerformClick()
                   Assert.Contains("No changes to save.", Ui.Messages)
                   ' Types a remark into T13R2 and T13R3 only, leaving T13R1 unedited.
                   For Each r As DataRow In Mine(scr.gcEdit, "qTranID").Where(Function(x) CStr(x("qTranID")) <> "T13R1")
                       Ui.TypeCell(scr.gcEdit, r, "Remarks", "T13 edited")
                   Next
                   scr.btnSaveEdit.PerformClick()
                   Assert.Contains("Transactions saved.", Ui.Messages)
                   scr.xtcReversal.SelectedTabPage = scr.xtpReversal
                   ' Nothing ticked: refused.
                   scr.btnReverse.PerformClick()
                   Assert.Contains("Please tick the transactions first.", Ui.Messages)
                   Ui.ClickCell(scr.gcReversal, Mine(scr.gcReversal, "TranID").First(Function(r) CStr(r("TranID")) = "T13R1"), "sCheck")
                   Ui.Answer(DialogResult.Yes)
                   scr.btnReverse.PerformClick()
                   Assert.Contains("1 transaction(s) reversed.", Ui.Messages)
                   Dim r2 As DataRow = Mine(scr.gcReversal, "TranID").First(Function(r) CStr(r("TranID")) = "T13R2")
                   ' The cancel price typed in its cell, then the row ticked.
                   Ui.TypeCell(scr.gcReversal, r2, "EffectiveCancelPrice", "0.5")
                   Ui.ClickCell(scr.gcReversal, r2, "sCheck")
                   Ui.Answer(DialogResult.Yes)
                   scr.btnCancelTrn.PerformClick()
                   Assert.Contains("1 transaction(s) cancelled.", Ui.Messages)
                   ' Read back: only T13R3 is left, with its edit; the opposite transactions are booked (the
                   ' screen lists unreversed ones only: the client view lists all of the account's).
                   Assert.Equal({"T13R3"}, Mine(scr.gcReversal, "TranID").Select(Function(r) CStr(r("TranID"))).ToArray())
                   Assert.Equal("T13 edited", CStr(Mine(scr.gcEdit, "qTranID").Single()("Remarks")))
                   Dim view As UnitReg.UcClientView = TheProgram.Open(Of UnitReg.UcClientView)(TheProgram.Main().BBIClientView)
                   view.CmbAccountCode.EditValue = "T13A1"
                   Dim booked As DataRow() = Ui.Rows(view.gcTransactions)
                   ' The opposite transactions get the suffix R for a reversal and C for a
                   ' cancellation.
                   Assert.Equal({"T13R1", "T13R1R", "T13R2", "T13R2C"}, booked.Select(Function(r) CStr(r("qTranID"))).OrderBy(Function(k) k))
                   ' The reversal negates T13R1's 100 units. The cancellation books T13R2's 200
                   ' units at the cancel price of 0.5, which is 100, so its gross is -100.
                   Assert.Equal({-100D, -100D}, {CDec(booked.Single(Function(r) CStr(r("qTranID")) = "T13R1R")("TranUnits")), CDec(booked.Single(Function(r) CStr(r("qTranID")) = "T13R2C")("GrossProceed"))})
               End Sub)
    End Sub

    <Fact>
    Public Sub UnitsTransferKeysTransferPads()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   Purchase("T13H1", "T13A3", 300D)
                   Dim scr As UnitReg.UCHomeUnitsTransferNew = TheProgram.Open(Of UnitReg.UCHomeUnitsTransferNew)(TheProgram.Main().BBIUnitsTransfer)
                   Ui.Reset()
                   ' The first pass (100) clicks save before the account to is set, expecting the
                   ' refusal, and then saves; the second pass (50) saves once, so two transfers
                   ' are saved in all.
                   For Each units As Decimal In {100D, 50D}
                       scr.cmbFundCode.EditValue = "T13F1"
                       scr.CmbAccountFrom.EditValue = "T13A3"
                       scr.CmbAgentFrom.EditValue = "T13G"
                       scr.CalcEditUnits.EditValue = units
                       If units = 100D Then
                           ' No account to: refused.
                           scr.BtnSave.PerformClick()
                           Assert.Contains("Please select the fund, the accounts and agents, and the dates.", Ui.Messages)
                       End If
                       scr.CmbAccountTo.EditValue = "T13A4"
                       scr.CmbAgentTo.EditValue = "T13G"
                       scr.BtnSave.PerformClick()
                   Next
                   ' Exactly two success messages; the refusal in the first pass adds no "Transfer
                   ' TRF" message.
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.StartsWith("Transfer TRF") AndAlso m.EndsWith(" saved.")).Count())
                   ' Read back: the pads of the business date wait for approval.
                   Dim pads As DataRow() = Mine(scr.GridControlTransfer, "AccountFrom")
                   ' The pads keep their save order of 100 then 50, both with status N, meaning
                   ' not yet approved.
                   Assert.Equal({100D, 50D}, pads.Select(Function(r) CDec(r("Units"))).ToArray())
                   Assert.All(pads, Sub(r) Assert.Equal("N", CStr(r("status"))))
                   Assert.All(pads, Sub(r) Assert.Equal("T13A4", CStr(r("AccountTo"))))
               End Sub)
    End Sub

    <Fact>
    Public Sub TransactionBatchingApprovesTickedOrdersUnderABatchID()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   Dim orders As New dsTransaction.UnitOrderDataTable
                   ' Two orders with status N, both on TrnDate for fund T13F1.
                   For Each id As String In {"T13O1", "T13O2"}
                       Dim r As DataRow = orders.NewRow()
                       r("qOrderID") = id : r("qTrnCode") = "UP" : r("qFundCode") = "T13F1" : r("qAccountCode") = "T13A1" : r("qAgentCode") = "T13G"
                       r("TradeDate") = TrnDate : r("ValueDate") = TrnDate : r("NetProceed") = 500D : r("Status") = "N"
                       orders.Rows.Add(Required(r))
                   Next
                   URServices.TransactionService.UpdateUnitOrder(orders)
                   Dim pads As New dsTransaction.SwitchPadWrkDataTable
                   Dim p As DataRow = pads.NewRow()
                   ' One switch pad for the same date, which the orders view does not list until
                   ' cmbType changes.
                   p("qSwitchID") = "T13S1" : p("qAccountCode") = "T13A1" : p("qAgentCode") = "T13G" : p("qFundFrom") = "T13F1" : p("AccDate") = TrnDate : p("AccDateTo") = TrnDate : p("status") = "N" : p("statusTo") = "N"
                   pads.Rows.Add(p)
                   URServices.TransactionService.UpdateSwitchPadwrk(pads)
                   Dim scr As UnitReg.UCHomeAssignBatchID = TheProgram.Open(Of UnitReg.UCHomeAssignBatchID)(TheProgram.Main().BBITransactionBatching)
                   scr.dtpAccDate.EditValue = TrnDate
                   scr.cmbFundCode.EditValue = "T13F1"
                   ' Only the two orders are listed, because the switch belongs to the other type.
                   Assert.Equal(2, Mine(scr.gcBatch, "ID").Length)
                   scr.chkCheckAll.Checked = True
                   Ui.Reset()
                   ' No batch ID: refused.
                   scr.btnAssign.PerformClick()
                   Assert.Contains("Please enter or generate the batch ID.", Ui.Messages)
                   ' The generated ID is read back from txtBatchID and must start with BAT.
                   scr.btnGenerate.PerformClick()
                   Dim batch As String = scr.txtBatchID.Text
                   Assert.StartsWith("BAT", batch)
                   Ui.Answer(DialogResult.Yes)
                   scr.btnAssign.PerformClick()
                   Assert.Contains("2 transaction(s) assigned to batch " & batch & ".", Ui.Messages)
                   ' Read back: nothing pending; the approved ones carry the batch ID.
                   Assert.Empty(Mine(scr.gcBatch, "ID"))
                   ' Index 1 lists the approved rows; index 0, set below, lists the pending ones.
                   scr.cmbSelection.SelectedIndex = 1
                   Assert.Equal({batch, batch}, Mine(scr.gcBatch, "ID").Select(Function(r) CStr(r("BatchID"))).ToArray())
                   Assert.All(Mine(scr.gcBatch, "ID"), Sub(r) Assert.Equal("A", CStr(r("Status"))))
                   ' A switch of the date is batched the same way, and its batch ID shows.
                   scr.cmbType.SelectedIndex = 1
                   scr.cmbSelection.SelectedIndex = 0
                   scr.chkCheckAll.Checked = True
                   Ui.Answer(DialogResult.Yes)
                   ' txtBatchID still holds the ID generated above, so the switch is assigned to
                   ' the same batch.
                   scr.btnAssign.PerformClick()
                   scr.cmbSelection.SelectedIndex = 1
                   Assert.Equal({batch}, Mine(scr.gcBatch, "ID").Select(Function(r) CStr(r("BatchID"))).ToArray())
               End Sub)
    End Sub

End Class
