Imports System.Windows.Forms
Imports CalteNia
Imports Xunit

' The orders and transactions through their screens: order screen, multi approval,
' fund switch, external upload, settlement.
' Funds, accounts and agents are made through the program's services (keys O13...).
Public Class OrderTests

    ''' <summary>Funds O13F1, O13F2, agent O13G, accounts O13A1..O13A3 (agent O13G).</summary>
    Private Shared Sub StaticData()
        If URServices.UtilitiesService.GetDesc("FundName", "FundCalsavo", "qFundCode", "O13F1", "") <> "" Then Return
        Dim funds As New RS_AccountService.dsAccount.FundCalsavoDataTable
        For Each code As String In {"O13F1", "O13F2"}
            Dim f As DataRow = funds.NewRow()
            f("qFundCode") = code : f("FundName") = If(code = "O13F1", "Order Fund", "Switch Fund") : f("qCompanyID") = "C001" : f("UnitRounding") = 4 : f("SettlementLag") = 3
            f("MinInitInvAmt") = 600 : f("MinAccBalance") = 50
            funds.Rows.Add(Required(f))
        Next
        URServices.AccountingService.UpdateFundCalsavo(funds)
        Dim agents As New RS_AgentService.dsAgent.AgentCalsavoDataTable
        Dim g As DataRow = agents.NewRow()
        g("qAgentCode") = "O13G" : g("AgentName") = "Order Agent" : g("qCompanyID") = "C001"
        agents.Rows.Add(Required(g))
        URServices.AgentService.UpdateAgentCalsavo(agents)
        Dim accs As New RS_AccountService.dsAccount.AccountCalsavoDataTable
        For i As Integer = 1 To 3
            Dim r As DataRow = accs.NewRow()
            r("qAccountCode") = "O13A" & i : r("AccountName") = "Order Holder " & i : r("qCompanyID") = "C001" : r("qAgentCode") = "O13G"
            accs.Rows.Add(Required(r))
        Next
        URServices.AccountingService.UpdateAccountCalsavo(accs)
        ' Campaign O13CP (5% upfront, 2% commission) runs for the funds of category O3C (O13F3).
        funds.Clear()
        Dim f3 As DataRow = funds.NewRow()
        f3("qFundCode") = "O13F3" : f3("FundName") = "Campaign Fund" : f3("qCompanyID") = "C001" : f3("UnitRounding") = 4 : f3("qFundComCategory") = "O3C"
        funds.Rows.Add(Required(f3))
        URServices.AccountingService.UpdateFundCalsavo(funds)
        Dim cps As New RS_GeneralService.dsGeneralCALSAVO.CampaignCalsavoDataTable
        Dim cp As DataRow = cps.NewRow()
        cp("qCampaignCode") = "O13CP" : cp("qFundComCategory") = "O3C" : cp("StartDate") = UnitReg.g_dtBizDate.AddYears(-1) : cp("EndDate") = UnitReg.g_dtBizDate.AddYears(1) : cp("upfrontRate") = 0.05D : cp("CommissionRate") = 0.02D
        cps.Rows.Add(Required(cp))
        URServices.GeneralService.UpdateCampaignCalsavo(cps)
    End Sub

    ''' <summary>Gives the columns the typed row requires and the test leaves empty a blank value.</summary>
    Private Shared Function Required(ByVal r As DataRow) As DataRow
        For Each col As DataColumn In r.Table.Columns
            If Not col.AllowDBNull AndAlso IsDBNull(r(col)) Then
                r(col) = If(col.DataType Is GetType(String), "", If(col.DataType Is GetType(Date), CObj(UnitReg.g_dtBizDate), Convert.ChangeType(0, col.DataType)))
            End If
        Next
        Return r
    End Function


    ''' <summary>Keys one order on the order screen and adds it to the grid.</summary>
    Private Shared Sub KeyOrder(ByVal scr As UnitReg.UcHomeOrderScreen, ByVal acc As String, ByVal price As Decimal, ByVal gross As Decimal, ByVal cheque As String)
        ' The entry side is the first tab of the left panel.
        scr.panelContainer1.Controls.OfType(Of TabControl)().First().SelectedTab = CType(scr.dpOrderMode.Parent, TabPage)
        scr.cmbTrnCode.SelectedIndex = 0
        scr.cmbFundCode.EditValue = "O13F1"
        scr.cmbAccountCode.EditValue = acc
        scr.cmbAgentCode.EditValue = "O13G"
        Ui.TypeKeys(scr.calcOrderPrice, price.ToString())
        Ui.TypeKeys(scr.calcGrossProceed, gross.ToString())
        ' The user leaves the amount: its charges and compliance are asked again.
        Ui.Tab(scr.calcGrossProceed)
        scr.txtChequeNo.SelectAll() : Ui.TypeKeys(scr.txtChequeNo, cheque)
        scr.btnAddToGrid.PerformClick()
    End Sub

    ''' <summary>Saves orders O13A1 (1000 at 2.00) and O13A2 (500 at 2.00) through the order screen.</summary>
    Private Shared Function SaveTwoOrders(ByVal cheque As String) As UnitReg.UcHomeOrderScreen
        StaticData()
        Dim scr As UnitReg.UcHomeOrderScreen = TheProgram.Open(Of UnitReg.UcHomeOrderScreen)(TheProgram.Main().BBIOrderScreen)
        KeyOrder(scr, "O13A1", 2D, 1000D, cheque)
        KeyOrder(scr, "O13A2", 2D, 500D, cheque)
        scr.btnSave.PerformClick()
        Return scr
    End Function

    <Fact>
    Public Sub OrderScreenKeysAndSavesOrders()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   Dim scr As UnitReg.UcHomeOrderScreen = TheProgram.Open(Of UnitReg.UcHomeOrderScreen)(TheProgram.Main().BBIOrderScreen)
                   Ui.Reset()
                   ' No fund, account or agent: refused.
                   scr.btnAddToGrid.PerformClick()
                   Assert.Contains("Please select the fund, account and agent.", Ui.Messages)
                   ' A net typed and left gives back the gross, and the units at the price (no charges here).
                   Ui.TypeKeys(scr.calcOrderPrice, "2")
                   Ui.TypeKeys(scr.calcNetProceed, "300") : Ui.Tab(scr.calcNetProceed)
                   Assert.Equal(150D, scr.calcOrderUnits.Value)
                   KeyOrder(scr, "O13A1", 2D, 1000D, "O13CHQ1")
                   KeyOrder(scr, "O13A2", 2D, 500D, "O13CHQ1")
                   ' Units follow the amount at the price.
                   Assert.Equal(2, Ui.Rows(scr.gcOrderList).Length)
                   Assert.Equal(500D, CDec(Ui.Rows(scr.gcOrderList)(0)("OrderUnits")))
                   scr.btnSave.PerformClick()
                   Assert.Contains("Orders saved.", Ui.Messages)
                   ' The footer counts the orders listed.
                   Assert.Contains("Total: " & scr.gvOrderList.RowCount, Ui.Find(Of Label)(scr.gcOrderList).Text)
                   ' Read back: the listing of the business date shows them, waiting for approval.
                   Dim mine As DataRow() = Ui.Rows(scr.gcOrderList).Where(Function(r) CStr(r("SettleReconKey")) = "O13CHQ1").ToArray()
                   Assert.Equal(2, mine.Length)
                   Assert.All(mine, Sub(r) Assert.StartsWith("ORD", CStr(r("qOrderID"))))
                   Assert.Equal(1000D, CDec(mine.First(Function(r) CStr(r("qAccountCode")) = "O13A1")("GrossProceed")))
                   Assert.All(mine, Sub(r) Assert.Equal("N", CStr(r("Status"))))
                   Assert.Equal("Order Holder 2", CStr(mine.First(Function(r) CStr(r("qAccountCode")) = "O13A2")("AccountName")))
                   ' 500 is below the fund's minimum investment: the breach listed is saved with it.
                   Assert.Equal({"1 Amount 500.00 is below the fund's minimum investment 600.00"}, mine.Select(Function(r) r("BreachFlag") & " " & CStr(r("BreachDesc"))).Where(Function(x) x <> "0 ").ToArray())
                   ' The cheque search (second tab of the left panel) totals the orders paid with it.
                   Dim tabs As TabControl = scr.panelContainer1.Controls.OfType(Of TabControl)().First()
                   tabs.SelectedTab = CType(scr.dpEnquiryMode.Parent, TabPage)
                   scr.txtEChequeNo.SelectAll() : Ui.TypeKeys(scr.txtEChequeNo, "O13CHQ1")
                   scr.btnSearch.PerformClick()
                   Assert.Equal(1500D, scr.calcETotalAmount.Value)
                   Assert.Equal(750D, scr.calcETotalUnits.Value)
                   ' A campaign's parts of the amount: O13CP's 5% upfront and 2% commission of 1000.
                   tabs.SelectedTab = CType(scr.dpOrderMode.Parent, TabPage)
                   scr.cmbFundCode.EditValue = "O13F3" : scr.cmbAccountCode.EditValue = "O13A3" : scr.cmbAgentCode.EditValue = "O13G"
                   Ui.TypeKeys(scr.calcOrderPrice, "1.25") : Ui.TypeKeys(scr.calcGrossProceed, "1000") : Ui.Tab(scr.calcGrossProceed)
                   Assert.Equal("O13CP 50.00 20.00", scr.cmbCampaignCode.EditValue & " " & scr.calcCpgUpfrontAmt.Value.ToString("0.00") & " " & scr.calcCpgCommAmt.Value.ToString("0.00"))
                   ' O13G and O13A3 have no commission chart row: the warning says so.
                   Assert.Contains("No commission chart rate for fund O13F3, agent O13G and account O13A3", Ui.Messages)
                   ' A net typed a key at a time stands as typed; left, it gives the gross whose 5% campaign
                   ' upfront and its 6% tax leave it, with its units at 1.25.
                   Ui.TypeKeys(scr.calcNetProceed, "1894")
                   Assert.Equal("1894", scr.calcNetProceed.Text)
                   Ui.Tab(scr.calcNetProceed)
                   Assert.Equal("2000.00 1600.0000 100.00 6.00 1894.00", String.Join(" ", {scr.calcGrossProceed, scr.calcOrderUnits, scr.calcCpgUpfrontAmt, scr.CalcUpfrontGSTAmt, scr.calcNetProceed}.Select(Function(c) c.Value.ToString(If(c Is scr.calcOrderUnits, "0.0000", "0.00")))))
                   ' A sale of 1950 units at 1.25 keeps no campaign upfront, so no upfront tax: net is the gross.
                   scr.cmbTrnCode.SelectedIndex = 1 : scr.RGInvestMode.SelectedIndex = 1
                   Ui.TypeKeys(scr.calcOrderPrice, "1.25") : Ui.TypeKeys(scr.calcOrderUnits, "1950") : Ui.Tab(scr.calcOrderUnits)
                   Assert.Equal("0.00 2437.50", scr.CalcUpfrontGSTAmt.Value.ToString("0.00") & " " & scr.calcNetProceed.Value.ToString("0.00"))
                   ' O30G's chart row (2.5%): base commission on 1000 and the 6% tax of all commission (25 + 20).
                   scr.cmbTrnCode.SelectedIndex = 0 : scr.RGInvestMode.SelectedIndex = 0
                   scr.cmbAccountCode.EditValue = "O30A" : scr.cmbAgentCode.EditValue = "O30G"
                   Ui.TypeKeys(scr.calcOrderPrice, "2") : Ui.TypeKeys(scr.calcGrossProceed, "1000") : Ui.Tab(scr.calcGrossProceed)
                   Assert.Equal("2.50% 25.00 2.70", scr.txtBaseCommRate.Text & " " & scr.calcBaseCommAmt.Value.ToString("0.00") & " " & scr.CalcGSTCommAmt.Value.ToString("0.00"))
               End Sub)
    End Sub

    <Fact>
    Public Sub MultiApprovalApprovesAndRejectsTickedOrders()
        Ui.Run(Sub()
                   TheProgram.Main()
                   SaveTwoOrders("O13CHQ2")
                   Dim scr As UnitReg.UcHomeMultiApproval = TheProgram.Open(Of UnitReg.UcHomeMultiApproval)(TheProgram.Main().BBIMultiApproval)
                   scr.cmbFundCode.EditValue = "O13F1"
                   Dim mine As Func(Of DataRow()) = Function() Ui.Rows(scr.gcTrnList).Where(Function(r) CStr(r("SettleReconKey")) = "O13CHQ2").ToArray()
                   Assert.Equal(2, mine().Length)
                   Ui.Reset()
                   ' Nothing ticked: refused.
                   scr.btnApprove.PerformClick()
                   Assert.Contains("Please tick the transactions first.", Ui.Messages)
                   ' The row is ticked and its remark typed in its cell, still being edited when Approve is clicked.
                   Dim a1 As DataRow = mine().First(Function(r) CStr(r("AccountFrom")) = "O13A1")
                   Ui.ClickCell(scr.gcTrnList, a1, "Select")
                   Ui.TypeCell(scr.gcTrnList, a1, "ApprovalRemarks", "O13 checked")
                   Ui.Answer(DialogResult.Yes)
                   scr.btnApprove.PerformClick()
                   Assert.Contains("1 transaction(s) approved.", Ui.Messages)
                   ' The reloaded grid paints, and the program stays open.
                   Application.DoEvents()
                   Assert.DoesNotContain("Confirm Logout?", Ui.Messages)
                   Ui.ClickCell(scr.gcTrnList, mine().First(Function(r) CStr(r("AccountFrom")) = "O13A2"), "Select")
                   Ui.Answer(DialogResult.Yes)
                   scr.btnReject.PerformClick()
                   Assert.Contains("1 transaction(s) rejected.", Ui.Messages)
                   ' Read back: nothing of them waits any more; all statuses show the decisions.
                   Assert.Empty(mine())
                   scr.cmbSelection.SelectedIndex = 3
                   Assert.Equal("A", CStr(mine().First(Function(r) CStr(r("AccountFrom")) = "O13A1")("Status")))
                   Assert.Equal("O13 checked", CStr(mine().First(Function(r) CStr(r("AccountFrom")) = "O13A1")("ApprovalRemarks")))
                   Assert.Equal("X", CStr(mine().First(Function(r) CStr(r("AccountFrom")) = "O13A2")("Status")))
                   ' The approved order is listed for booking on its value date.
                   Dim booking As UnitReg.UcHomeBookingProcess = TheProgram.Open(Of UnitReg.UcHomeBookingProcess)(TheProgram.Main().BBIBookingProcess)
                   Assert.Contains(Ui.Rows(booking.Grid_Data), Function(r) CStr(r("SettleReconKey")) = "O13CHQ2")
               End Sub)
    End Sub

    <Fact>
    Public Sub FundSwitchSavesSwitchPads()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   Dim scr As UnitReg.UcHomeFundSwitch = TheProgram.Open(Of UnitReg.UcHomeFundSwitch)(TheProgram.Main().BBIFundSwitch)
                   ' O13A1 holds 120 units of O13F1 (switching 100 leaves less than the minimum balance), O13A3 100;
                   ' O13F1 is priced at 2.00, so the holdings have a value and the units can be typed.
                   Dim held As New RS_TransactionService.dsTransaction.UnitTrnDataTable
                   For Each acc As String In {"O13A1", "O13A3"}
                       Dim h As DataRow = held.NewRow()
                       h("qTranID") = "O13H" & acc.Last() : h("qTrnCode") = "UP" : h("qAccountCode") = acc : h("qFundCode") = "O13F1" : h("qAgentCode") = "O13G" : h("TranUnits") = If(acc = "O13A1", 120D, 100D)
                       held.Rows.Add(Required(h))
                   Next
                   URServices.TransactionService.UpdateUnitTrn(held)
                   Dim prices As New RS_TransactionService.dsTransaction.UnitPricesTrnDataTable
                   prices.Columns.Add("qFundCode", GetType(String)) : prices.Columns.Add("ValueDate", GetType(Date)) : prices.Columns.Add("UnitPrice", GetType(Double))
                   prices.Rows.Add("O13F1", UnitReg.g_dtBizDate, 2.0)
                   URServices.TransactionService.UpdateUnitPrices(prices)
                   Ui.Reset()
                   ' No account: refused.
                   scr.BtnSave.PerformClick()
                   Assert.Contains("Please select the account, the agent and the funds to switch from and to.", Ui.Messages)
                   For Each sw As Object() In {New Object() {"O13A1", 100D}, New Object() {"O13A3", 40D}}
                       scr.CmbAccCode.EditValue = sw(0)
                       scr.CmbAgentCode.EditValue = "O13G"
                       scr.cmbFundFrom.EditValue = "O13F1"
                       scr.CmbFundTo.EditValue = "O13F2"
                       Ui.TypeKeys(scr.CalcEditUnitFrom, CStr(sw(1)))
                       Ui.TypeKeys(scr.CalcEditSwitchFee, "5")
                       scr.BtnSave.PerformClick()
                   Next
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m = "Fund switch saved.").Count())
                   ' Read back: the switch pads of the day, waiting for approval, with the fund names.
                   Dim mine As DataRow() = Ui.Rows(scr.GridControlFundSwitch).Where(Function(r) CStr(r("qFundTo")) = "O13F2").ToArray()
                   Assert.Equal({"O13A1", "O13A3"}, mine.Select(Function(r) CStr(r("qAccountCode"))).ToArray())
                   Assert.Equal({100D, 40D}, mine.Select(Function(r) CDec(r("UnitFrom"))).ToArray())
                   Assert.All(mine, Sub(r) Assert.StartsWith("SW", CStr(r("qSwitchID"))))
                   Assert.All(mine, Sub(r) Assert.Equal("N", CStr(r("status"))))
                   Assert.Equal("Order Fund", CStr(mine(0)("FundFromName")))
                   Assert.Equal("1 Balance left 20 is below the fund's minimum balance 50", mine(0)("BreachFlag") & " " & CStr(mine(0)("BreachDesc")))
                   ' Reopened from the grid and saved again under its ID: changed, not added.
                   Dim id As String = CStr(mine(1)("qSwitchID"))
                   DoubleClickRow(scr.GridControlFundSwitch, scr.GridViewFundSwitch, "qSwitchID", id)
                   Assert.Equal(id, scr.LblSwitchID.Text)
                   Assert.Equal("O13A3", scr.CmbAccCode.Text)
                   Ui.TypeKeys(scr.CalcEditUnitFrom, "50")
                   scr.BtnSave.PerformClick()
                   mine = Ui.Rows(scr.GridControlFundSwitch).Where(Function(r) CStr(r("qFundTo")) = "O13F2").ToArray()
                   Assert.Equal({100D, 50D}, mine.Select(Function(r) CDec(r("UnitFrom"))).ToArray())
                   Assert.Equal(id, CStr(mine(1)("qSwitchID")))
               End Sub)
    End Sub

    ''' <summary>Answers a file dialog: types the file name and clicks its Open/Save button.</summary>
    Friend Shared Sub TypeFileName(ByVal f As Form, ByVal file As String)
        Dim all As New List(Of Control) From {f}
        For i As Integer = 0 To Integer.MaxValue
            If i >= all.Count Then Exit For
            all.AddRange(all(i).Controls.Cast(Of Control)())
        Next
        all.OfType(Of ComboBox)().First(Function(b) b.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save" OrElse b.Text.Replace("&", "") = "Open").PerformClick()
    End Sub

    <Fact>
    Public Sub ExternalUploadPostsTheOrdersOfTheTemplate()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   Dim scr As UnitReg.UcHomeExternalUploadTrn = TheProgram.Open(Of UnitReg.UcHomeExternalUploadTrn)(TheProgram.Main().BBIExternalUploadTrn)
                   Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "O13Upload" & Now.Ticks & ".xlsx")
                   Ui.Reset()
                   ' The template, saved where the save dialog is told; the user fills three lines in Excel.
                   Ui.WhenModal(Sub(f) TypeFileName(f, file))
                   scr.BtnGenUploadFile.PerformClick()
                   Assert.Contains("Upload file template created successfully.", Ui.Messages)
                   Dim xl As Object = CreateObject("Excel.Application")
                   Dim wb As Object = xl.Workbooks.Open(file), ws As Object = wb.Worksheets(1)
                   Assert.Equal("Payment Reference", ws.Cells(1, 27).Value)
                   For Each line As Object() In {New Object() {2, "O13A1", 800, "UP"}, New Object() {3, "O13A2", 300, "UR"}, New Object() {4, "", 100, "UP"}}
                       For Each cv As Object() In {New Object() {1, line(1)}, New Object() {2, "O13F1"}, New Object() {3, line(3)}, New Object() {4, "O13G"}, New Object() {10, 2}, New Object() {11, line(2)}, New Object() {16, 5}, New Object() {27, "O13UPL"}}
                           If CStr(cv(1)) <> "" Then ws.Cells(CInt(line(0)), CInt(cv(0))).Value = cv(1)
                       Next
                   Next
                   wb.SaveAs(file)
                   ' Upload: the line without an account is refused, the others are shown for review.
                   Ui.TypeKeys(scr.ButtonEditPath, file)
                   scr.btnUpload.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Line 4: account, fund and agent are required."))
                   Assert.Equal({400D, 150D}, Ui.Rows(scr.gcUploaded).Select(Function(r) CDec(r("OrderUnits"))).ToArray())
                   ' Bank charges of 5, as the order screen takes them: off a buy, on top of a sale.
                   Assert.Equal({795D, 305D}, Ui.Rows(scr.gcUploaded).Select(Function(r) CDec(r("NetProceed"))).ToArray())
                   scr.BtnUpdate.PerformClick()
                   Assert.Contains("2 order(s) posted.", Ui.Messages)
                   ' Read back: the order screen lists them, waiting for approval.
                   Dim ord As UnitReg.UcHomeOrderScreen = TheProgram.Open(Of UnitReg.UcHomeOrderScreen)(TheProgram.Main().BBIOrderScreen)
                   ord.btnRefresh.PerformClick()
                   Dim mine As DataRow() = Ui.Rows(ord.gcOrderList).Where(Function(r) CStr(r("SettleReconKey")) = "O13UPL").ToArray()
                   Assert.Equal({"O13A1", "O13A2"}, mine.Select(Function(r) CStr(r("qAccountCode"))).ToArray())
                   Assert.All(mine, Sub(r) Assert.Equal("N", CStr(r("Status"))))
               End Sub)
    End Sub

    <Fact>
    Public Sub SettlementSettlesTickedTrades()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   Dim trn As New RS_TransactionService.dsTransaction.UnitTrnDataTable
                   For i As Integer = 1 To 2
                       Dim r As DataRow = trn.NewRow()
                       r("qTranID") = "O13T" & i : r("qTrnCode") = "DR" : r("qAccountCode") = "O13A3" : r("qFundCode") = "O13F1" : r("qAgentCode") = "O13G"
                       r("AccDate") = UnitReg.g_dtBizDate : r("ValueDate") = UnitReg.g_dtBizDate : r("PayDate") = UnitReg.g_dtBizDate : r("GrossProceed") = 100D * i
                       trn.Rows.Add(Required(r))
                   Next
                   URServices.TransactionService.UpdateUnitTrn(trn)
                   ' Account O13A3 belongs to client O33C (Ms Mei Ling Tan) with bank account O33B (TestData.sql).
                   Dim acc As RS_AccountService.dsAccount.AccountCalsavoDataTable = URServices.AccountingService.GetAccountbyAccountCode("O13A3")
                   acc.Rows(0)("qClientCode") = "O33C" : acc.Rows(0)("BankAccountNo") = "O33B"
                   URServices.AccountingService.UpdateAccountCalsavo(acc)
                   Dim scr As UnitReg.UcRPSimpleSettlement = TheProgram.Open(Of UnitReg.UcRPSimpleSettlement)(TheProgram.Main().BBISettlementTrn)
                   scr.cmbAccountCode.EditValue = "O13A3"
                   scr.btnListTran.PerformClick()
                   Assert.Equal(2, Ui.Rows(scr.gcUnsettleTran).Count(Function(r) CStr(r("qTranID")).StartsWith("O13T")))
                   ' Each trade shows its client's first name and surname.
                   Assert.Equal({"Mei Ling Tan", "Mei Ling Tan"}, Enumerable.Range(0, scr.GridView1.RowCount).Where(Function(h) CStr(scr.GridView1.GetRowCellValue(h, "qTranID")).StartsWith("O13T")).
                       Select(Function(h) scr.GridView1.GetRowCellValue(h, "Firstname") & " " & scr.GridView1.GetRowCellValue(h, "Surname")))
                   Ui.Reset()
                   ' Nothing ticked: refused.
                   scr.btnSaveSett.PerformClick()
                   Assert.Contains("No Selection detected", Ui.Messages)
                   ' Tick both rows in the grid: a click on each row's check box.
                   For Each r As DataRow In Ui.Rows(scr.gcUnsettleTran).Where(Function(x) CStr(x("qTranID")).StartsWith("O13T")).ToArray()
                       Ui.ClickCell(scr.gcUnsettleTran, r, "Selection")
                   Next
                   scr.btnSaveSett.PerformClick()
                   ' Read back: settled trades leave the unsettled listing and carry the flag.
                   Assert.Empty(Ui.Rows(scr.gcUnsettleTran).Where(Function(r) CStr(r("qTranID")).StartsWith("O13T")))
                   Assert.Equal(1, CInt(URServices.TransactionService.GetUnitTrnbyTrnID("O13T2").Rows(0)("SettleFlag")))
                   ' Reverse: the trades settled on the date are listed; the ticked one is unsettled again.
                   scr.CmbAction.SelectedIndex = 1
                   scr.btnListTran.PerformClick()
                   Dim settled As Func(Of String()) = Function() Ui.Rows(scr.gcUnsettleTran).Select(Function(r) CStr(r("qTranID"))).Where(Function(id) id.StartsWith("O13T")).ToArray()
                   Assert.Equal({"O13T1", "O13T2"}, settled())
                   Ui.ClickCell(scr.gcUnsettleTran, Ui.Rows(scr.gcUnsettleTran).First(Function(r) CStr(r("qTranID")) = "O13T1"), "Selection")
                   scr.btnSaveSett.PerformClick()
                   Assert.Contains("Reversed 1 records.", Ui.Messages)
                   Assert.Equal({"O13T2"}, settled())
                   Assert.Equal(0, CInt(URServices.TransactionService.GetUnitTrnbyTrnID("O13T1").Rows(0)("SettleFlag")))
               End Sub)
    End Sub

End Class
