Imports System.Windows.Forms
Imports CalteNia
Imports CalteNia.RS_TransactionService
Imports Xunit

' The processes through their screens: booking, switching, transferring, batch, month end.
' Funds, accounts, prices, holdings, orders and pads are made through the program's services.
Public Class ProcessTests

    ''' <summary>
    ''' The one value date every order, pad and price uses. Row also puts it into any non-nullable
    ''' Date column a caller leaves unset. Holdings are dated ten days before it and the older P14F4
    ''' price thirty days before it.
    ''' </summary>
    Private Shared ReadOnly ValDate As New Date(2025, 11, 14)

    ''' <summary>Funds P14F1..P14F8 (P14F2 has no price; P14F5 in universe P14U), accounts P14A1..P14A4, prices on ValDate (P14F4's a month before too).</summary>
    Private Shared Sub StaticData()
        ' A non-empty name for P14F1 means an earlier call already stored the funds, accounts and
        ' prices. The method then returns rather than adding the same codes a second time. Only
        ' this one fund is checked, so the eight funds, four accounts and six prices are stored
        ' only when P14F1 has no name yet.
        If URServices.UtilitiesService.GetDesc("FundName", "FundCalsavo", "qFundCode", "P14F1", "") <> "" Then Return
        Dim funds As New RS_AccountService.dsAccount.FundCalsavoDataTable
        For Each f As String In {"P14F1", "P14F2", "P14F3", "P14F4", "P14F5", "P14F6", "P14F7", "P14F8"}
            ' A UnitRounding of 4 is why unit results are asserted to four places, as in 810.0446.
            ' A PerfFeeRate of 20.0 matches the 20% in the equalisation figures, for example 100
            ' being 20% of a 500 gain. Only P14F5 is put in universe P14U, which the integration
            ' test filters on.
            Row(funds, "qFundCode", f, "FundName", "Fund " & f, "qCompanyID", "C001", "UnitRounding", 4, "PriceRounding", 4, "PerfFeeRate", 20.0, "FundUniverse", If(f = "P14F5", "P14U", ""))
        Next
        URServices.AccountingService.UpdateFundCalsavo(funds)
        Dim accs As New RS_AccountService.dsAccount.AccountCalsavoDataTable
        For i As Integer = 1 To 4
            ' All four accounts share agent P14G, the same agent every holding, order and pad in
            ' these tests names.
            Row(accs, "qAccountCode", "P14A" & i, "AccountName", "Holder " & i, "qCompanyID", "C001", "qAgentCode", "P14G")
        Next
        URServices.AccountingService.UpdateAccountCalsavo(accs)
        Dim prices As New dsTransaction.UnitPricesTrnDataTable
        ' Prices are stored for four funds only: P14F1, P14F3, P14F4, P14F7 and P14F8 get them,
        ' while P14F2, P14F5 and P14F6 get none. The booking test relies on P14F2 having no price
        ' to leave its order pending.
        Row(prices, "qFundCode", "P14F1", "ValueDate", ValDate, "UnitPrice", 0.5)
        Row(prices, "qFundCode", "P14F3", "ValueDate", ValDate, "UnitPrice", 2.0)
        ' P14F4 gets a price of 1.00 thirty days back as well as 1.50 on ValDate. That history
        ' reaches before the holdings' date, and the equalisation test values at the 1.50.
        Row(prices, "qFundCode", "P14F4", "ValueDate", ValDate.AddDays(-30), "UnitPrice", 1.0)
        Row(prices, "qFundCode", "P14F4", "ValueDate", ValDate, "UnitPrice", 1.5)
        ' These two prices carry four decimals, so assertions such as 810.0446 units or 1234.5 in
        ' value can only hold if the processes use 1.2345 and 0.8765 exactly as stored.
        Row(prices, "qFundCode", "P14F7", "ValueDate", ValDate, "UnitPrice", 1.2345)
        Row(prices, "qFundCode", "P14F8", "ValueDate", ValDate, "UnitPrice", 0.8765)
        URServices.TransactionService.UpdateUnitPrices(prices)
    End Sub

    ''' <summary>Adds a row of name/value pairs (columns the typed table lacks are added).</summary>
    Private Shared Sub Row(ByVal dt As DataTable, ByVal ParamArray pairs() As Object)
        ' Pairs are read as a name at each even index with its value at the next index. A name the
        ' table lacks becomes a new column typed after its value, so a Double value such as 1.25
        ' adds a Double column. This lets tests set fields beyond what a typed table declares.
        For i As Integer = 0 To pairs.Length - 1 Step 2
            If Not dt.Columns.Contains(CStr(pairs(i))) Then dt.Columns.Add(CStr(pairs(i)), pairs(i + 1).GetType())
        Next
        ' The row is made only after the columns are added, so it already holds every column the
        ' pairs name.
        Dim r As DataRow = dt.NewRow()
        ' Columns that take no null and are not given get their type's plain value.
        For Each col As DataColumn In dt.Columns
            ' Adding a row that leaves a non-nullable column at DBNull would fail, so unset
            ' columns get a value first. Strings get an empty string and dates get ValDate. Every
            ' other type gets what Activator.CreateInstance makes, for example 0 for Integer,
            ' Decimal or Double and False for Boolean.
            If Not col.AllowDBNull AndAlso IsDBNull(r(col)) Then r(col) = If(col.DataType Is GetType(String), CObj(""), If(col.DataType Is GetType(Date), CObj(ValDate), Activator.CreateInstance(col.DataType)))
        Next
        ' Given values are written after the defaults, so they replace them. A name given twice
        ' keeps its last value, which is how the extra pairs passed to Holding override its own
        ' fields.
        For i As Integer = 0 To pairs.Length - 1 Step 2
            r(CStr(pairs(i))) = pairs(i + 1)
        Next
        ' Adding the row is where DataTable enforces its null and key constraints. Callers then
        ' pass the whole table to one service update.
        dt.Rows.Add(r)
    End Sub

    ''' <summary>A holding: a purchase already booked (a unit transaction); extra name/value pairs set more fields.</summary>
    Private Shared Sub Holding(ByVal id As String, ByVal acc As String, ByVal fund As String, ByVal units As Double, ByVal cost As Double, ByVal ParamArray extra() As Object)
        Dim trn As New dsTransaction.UnitTrnDataTable
        ' The standard purchase fields come first and the extra pairs are appended after them.
        ' Because Row assigns pairs in order, an extra "qTrnCode", "UR" or "ValueDate" replaces
        ' the default. The integration test uses this to make a redemption nine days before
        ' ValDate. TranUnits and CumUnits both take units, so each holding stands as its account's
        ' whole position in that fund.
        Row(trn, New Object() {"qTranID", id, "qTrnCode", "UP", "qAccountCode", acc, "qFundCode", fund, "qAgentCode", "P14G", "AccDate", ValDate.AddDays(-10),
            "ValueDate", ValDate.AddDays(-10), "TranUnits", CDec(units), "CumUnits", CDec(units), "TransCost", CDec(cost), "ReversalFlag", 0}.Concat(extra).ToArray())
        URServices.TransactionService.UpdateUnitTrn(trn)
    End Sub


    ''' <summary>The unit transactions the Rolling screen lists for a fund and an account ("ALL": any).</summary>
    Private Shared Function Transactions(ByVal fund As String, ByVal account As String) As DataRow()
        ' Reads booked unit transactions through the Rolling screen, opened from the main form's
        ' menu item. The switching, transferring and distribution tests use it to see the rows
        ' their processes wrote. Opening goes through TheProgram.Main() again, so the caller must
        ' already have started the program.
        Dim scr As UnitReg.UCHomeRollProcess = TheProgram.Open(Of UnitReg.UCHomeRollProcess)(TheProgram.Main().BBIRollingProcess)
        scr.cmbFundCode.EditValue = fund
        scr.cmbAccountCode.EditValue = account
        ' Refresh is clicked only after both filters are set, so the grid read next is filtered by
        ' this fund and account.
        scr.BtnRefresh.PerformClick()
        Return Ui.Rows(scr.Grid_Data)
    End Function

    ''' <summary>
    ''' Three approved ("A") orders share ValDate: P14O1 for 1000 in P14F1 at 0.50, P14O2 for 1000
    ''' in P14F7 at 1.2345, and P14O3 for 100 in P14F2, which has no price. Processing should book
    ''' the first two and leave the third pending with a warning.
    ''' </summary>
    <Fact>
    Public Sub BookingBooksTheOrdersOfAValueDateAtThatDatesPrice()
        Ui.Run(Sub()
                   ' Every test in this class calls TheProgram.Main() first, before StaticData or
                   ' any service call.
                   TheProgram.Main()
                   StaticData()
                   Dim orders As New dsTransaction.UnitOrderDataTable
                   Row(orders, "qOrderID", "P14O1", "qTrnCode", "UP", "qFundCode", "P14F1", "qAccountCode", "P14A1", "qAgentCode", "P14G", "TradeDate", ValDate, "ValueDate", ValDate, "GrossProceed", 1000D, "NetProceed", 1000D, "Status", "A")
                   Row(orders, "qOrderID", "P14O2", "qTrnCode", "UP", "qFundCode", "P14F7", "qAccountCode", "P14A2", "qAgentCode", "P14G", "TradeDate", ValDate, "ValueDate", ValDate, "GrossProceed", 1000D, "NetProceed", 1000D, "Status", "A")
                   Row(orders, "qOrderID", "P14O3", "qTrnCode", "UP", "qFundCode", "P14F2", "qAccountCode", "P14A1", "qAgentCode", "P14G", "TradeDate", ValDate, "ValueDate", ValDate, "GrossProceed", 100D, "NetProceed", 100D, "Status", "A")
                   URServices.TransactionService.UpdateUnitOrder(orders)

                   Dim scr As UnitReg.UcHomeBookingProcess = TheProgram.Open(Of UnitReg.UcHomeBookingProcess)(TheProgram.Main().BBIBookingProcess)
                   ' The screen opens with fund filter ALL, so all three orders count without a
                   ' fund being chosen.
                   Assert.Equal("ALL", scr.cmbFundCode.Text)
                   scr.dtpValueDate.EditValue = ValDate
                   ' The store may hold other orders, so only ids starting with P14O are counted.
                   Assert.Equal(3, Ui.Rows(scr.Grid_Data).Count(Function(r) CStr(r("qOrderID")).StartsWith("P14O")))
                   Ui.Reset()
                   scr.BtnProcess.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Process Done."))
                   ' The fund without a price is named and its order stays pending.
                   Assert.Contains(scr.ListWarning.Items.Cast(Of Object)(), Function(i) i.ToString().Contains("P14O3") AndAlso i.ToString().Contains("no unit price"))
                   Dim rows As DataRow() = Ui.Rows(scr.Grid_Data)
                   ' A booked order's status moves from A to U. For P14O1, 1000 / 0.50 gives
                   ' exactly 2000 units, so no rounding is involved.
                   Assert.Equal("U", rows.First(Function(r) CStr(r("qOrderID")) = "P14O1")("Status"))
                   Assert.Equal(2000D, CDec(rows.First(Function(r) CStr(r("qOrderID")) = "P14O1")("OrderUnits")))
                   ' 1000 / 1.2345 at the price as stored, to the fund's 4 places.
                   Assert.Equal(810.0446D, CDec(rows.First(Function(r) CStr(r("qOrderID")) = "P14O2")("OrderUnits")))
                   ' P14O3 keeps status A, and it is the single record LblUnprocessed reports as
                   ' pending.
                   Assert.Equal("A", rows.First(Function(r) CStr(r("qOrderID")) = "P14O3")("Status"))
                   Assert.Contains("1 record(s) pending", scr.LblUnprocessed.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Five pads are set up. P14S1 and P14S2 both switch out of P14A3's 1000 P14F1 units, with cost
    ''' 500, or 0.50 a unit. P14S3's account P14A4 holds no P14F1 units. P14S4 moves all of P14A2's
    ''' 2000 P14F1 units into P14F7. P14S5 moves P14A1's 10 P14F8 units. Every pad except P14S4
    ''' switches into P14F3, priced at 2.00.
    ''' </summary>
    <Fact>
    Public Sub SwitchingProcessesTheApprovedSwitchPads()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   Holding("P14H1", "P14A3", "P14F1", 1000, 500)
                   Holding("P14H5", "P14A2", "P14F1", 2000, 1000)
                   Holding("P14H7", "P14A1", "P14F8", 10, 10)
                   Dim pads As New dsTransaction.SwitchPadWrkDataTable
                   ' Each array holds the id, account, units out and switch fee. The from and to
                   ' funds are chosen by id in the Row call below.
                   For Each p As Object() In {New Object() {"P14S1", "P14A3", 400D, 0D}, New Object() {"P14S2", "P14A3", 200D, 10D}, New Object() {"P14S3", "P14A4", 100D, 0D}, New Object() {"P14S4", "P14A2", 2000D, 0D}, New Object() {"P14S5", "P14A1", 10D, 0D}}
                       ' All four dates sit on ValDate, the one date with prices for P14F1, P14F3,
                       ' P14F7 and P14F8.
                       Row(pads, "qSwitchID", p(0), "qAccountCode", p(1), "qAgentCode", "P14G", "qFundFrom", If(CStr(p(0)) = "P14S5", "P14F8", "P14F1"), "qFundTo", If(CStr(p(0)) = "P14S4", "P14F7", "P14F3"), "UnitFrom", p(2), "SwitchFee", p(3),
                           "AccDate", ValDate, "ValueDate", ValDate, "AccDateTo", ValDate, "ValueDateTo", ValDate, "status", "A", "statusTo", "A")
                   Next
                   URServices.TransactionService.UpdateSwitchPadwrk(pads)

                   Dim scr As UnitReg.UcHomeSwitchingProcess = TheProgram.Open(Of UnitReg.UcHomeSwitchingProcess)(TheProgram.Main().BBISwitchingProcess)
                   Assert.Equal(5, Ui.Rows(scr.Grid_Data).Count(Function(r) CStr(r("qSwitchID")).StartsWith("P14S")))
                   Ui.Reset()
                   scr.BtnProcess.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Process Done."))
                   ' The account that holds no units is named; its pad stays listed.
                   Assert.Contains(scr.ListWarning.Items.Cast(Of Object)(), Function(i) i.ToString().Contains("P14S3") AndAlso i.ToString().Contains("holds 0 units"))
                   ' Only P14S3 remains among the P14S pads, so processed pads leave the listing.
                   Assert.Equal({"P14S3"}, Ui.Rows(scr.Grid_Data).Select(Function(r) CStr(r("qSwitchID"))).Where(Function(id) id.StartsWith("P14S")).ToArray())
                   ' 400 units at 0.50 buy 100 units at 2.00; 200 units less a fee of 10 buy 45.
                   Dim units = Transactions("ALL", "P14A3").Where(Function(r) CStr(r("qTranID")).StartsWith("P14S")).Select(Function(r) CStr(r("qTranID")) & ":" & CDec(r("TranUnits")).ToString("0.##"))
                   Assert.Equal({"P14S1-SO:-400", "P14S2-SO:-200", "P14S1-SI:100", "P14S2-SI:45"}.OrderBy(Function(x) x), units.OrderBy(Function(x) x))
                   ' 2000 units at 0.50 buy 1000 / 1.2345 units at the price as stored, to the fund's 4 places.
                   Assert.Equal(810.0446D, CDec(Transactions("P14F7", "P14A2").First(Function(r) CStr(r("qTranID")) = "P14S4-SI")("TranUnits")))
                   ' 10 units at 0.8765 are 8.765, a half rounded up to 8.77; they buy 8.77 / 2.00 units.
                   Assert.Equal({"P14S5-SI:8.77:4.385", "P14S5-SO:8.77:-10"}, Transactions("ALL", "P14A1").Where(Function(r) CStr(r("qTranID")).StartsWith("P14S5")).Select(Function(r) CStr(r("qTranID")) & ":" & CDec(r("GrossProceed")) & ":" & CDec(r("TranUnits"))).OrderBy(Function(x) x))
               End Sub)
    End Sub

    ''' <summary>
    ''' Four pads are set up. P14T1 and P14T2 move 100 and 150 of P14A1's 500 P14F3 units. P14T3
    ''' names P14F2, which P14A4 does not hold. P14T4 moves all 1000 of P14A3's P14F7 units to
    ''' P14A4.
    ''' </summary>
    <Fact>
    Public Sub TransferringProcessesTheApprovedTransferPads()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   Holding("P14H2", "P14A1", "P14F3", 500, 1000)
                   Holding("P14H6", "P14A3", "P14F7", 1000, 1000)
                   Dim pads As New dsTransaction.TransferPadDataTable
                   ' Each array holds the id, from account, to account and units. The fund is
                   ' chosen by id in the Row call below.
                   For Each p As Object() In {New Object() {"P14T1", "P14A1", "P14A2", 100D}, New Object() {"P14T2", "P14A1", "P14A4", 150D}, New Object() {"P14T3", "P14A4", "P14A2", 50D}, New Object() {"P14T4", "P14A3", "P14A4", 1000D}}
                       Row(pads, "qTranID", p(0), "qFundCode", If(CStr(p(0)) = "P14T3", "P14F2", If(CStr(p(0)) = "P14T4", "P14F7", "P14F3")), "AccountFrom", p(1), "AgentFrom", "P14G", "AccountTo", p(2), "AgentTo", "P14G",
                           "Units", p(3), "AccDate", ValDate, "ValueDate", ValDate, "status", "A")
                   Next
                   URServices.TransactionService.UpdateTransferPad(pads)

                   Dim scr As UnitReg.UCHomeTransferringProcess = TheProgram.Open(Of UnitReg.UCHomeTransferringProcess)(TheProgram.Main().BBITransferringProcess)
                   Assert.Equal(4, Ui.Rows(scr.Grid_Data).Count(Function(r) CStr(r("qTranID")).StartsWith("P14T")))
                   Ui.Reset()
                   scr.BtnProcess.PerformClick()
                   ' The account that holds none of the fund is named; its pad stays listed.
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("P14T3") AndAlso m.Contains("holds 0 units"))
                   ' Only the refused P14T3 stays listed; the three processed pads leave the grid.
                   Assert.Equal({"P14T3"}, Ui.Rows(scr.Grid_Data).Select(Function(r) CStr(r("qTranID"))).Where(Function(id) id.StartsWith("P14T")).ToArray())
                   ' Each transfer gives a -TO row for the giving account with negative units and
                   ' a -TI row for the receiving account with positive units. Filtering on fund
                   ' P14F3 with account ALL lists both sides.
                   Dim units = Transactions("P14F3", "ALL").Where(Function(r) CStr(r("qTranID")).StartsWith("P14T")).Select(Function(r) CStr(r("qTranID")) & ":" & CStr(r("qAccountCode")) & ":" & CDec(r("TranUnits")).ToString("0.##"))
                   Assert.Equal({"P14T1-TI:P14A2:100", "P14T1-TO:P14A1:-100", "P14T2-TI:P14A4:150", "P14T2-TO:P14A1:-150"}, units.OrderBy(Function(x) x))
                   ' 1000 units worth 1234.50 at the price as stored (1.2345).
                   Dim inRow As DataRow = Transactions("P14F7", "P14A4").First(Function(r) CStr(r("qTranID")) = "P14T4-TI")
                   ' The formats "0.####" and "0.##" drop trailing zeros, so 1000 × 1.2345 =
                   ' 1234.50 prints as 1234.5 and the joined string compares exactly.
                   Assert.Equal("1000:1234.5:1.2345", CDec(inRow("TranUnits")).ToString("0.####") & ":" & CDec(inRow("GrossProceed")).ToString("0.##") & ":" & CDec(inRow("TranrPrice")).ToString())
               End Sub)
    End Sub

    ''' <summary>
    ''' Runs on the program's own business date without StaticData. It checks that start of day is
    ''' refused while the day is still open, and that end of day moves the date on. Start of day
    ''' must then keep that date and clear the end of day flag.
    ''' </summary>
    <Fact>
    Public Sub BatchEndOfDayLocksAndRollsTheDateAndStartOfDayOpensIt()
        Ui.Run(Sub()
                   TheProgram.Main()
                   ' The business date is read before any batch runs, so the expected next date is
                   ' computed from the value as it was.
                   Dim biz As Date = URServices.UtilitiesService.GlobalData()(0).BizDate
                   Dim scr As UnitReg.UcHomeBatchProcess = TheProgram.Open(Of UnitReg.UcHomeBatchProcess)(TheProgram.Main().BBIBatchProcess)
                   Ui.Reset()
                   ' Start of day before the end of day is refused.
                   scr.CmbProcessType.SelectedIndex = 0
                   scr.BtnStart.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("SOD not allowed"))
                   scr.CmbProcessType.SelectedIndex = 1
                   Ui.Answer(DialogResult.OK)
                   scr.BtnStart.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("End Of Day Completed"))
                   Assert.Equal("True", scr.LabelEODFlag.Text)
                   ' GetWeekDay(biz, 1, "False") gives the expected date after end of day. The
                   ' label must show it after end of day and still show it after start of day, so
                   ' start of day opens the rolled date without moving it again.
                   Dim nextDay As Date = URServices.UtilitiesService.GetWeekDay(biz, 1, "False")
                   Assert.Equal(nextDay, CDate(scr.LblBizDate.Text))
                   ' After end of day only the rows whose RootScript is EOD must read complete.
                   ' After start of day every row must.
                   Assert.True(Ui.Rows(scr.Grid_Data).Where(Function(r) CStr(r("RootScript")) = "EOD").All(Function(r) CStr(r("col_Message")) = "100% Completed"))
                   Assert.Contains("End of day complete", Ui.Values(scr.GridView1, "Description"))
                   scr.CmbProcessType.SelectedIndex = 0
                   scr.BtnStart.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Start Of Day Completed"))
                   Assert.Equal("False", scr.LabelEODFlag.Text)
                   Assert.Equal(nextDay, CDate(scr.LblBizDate.Text))
                   Assert.True(Ui.Rows(scr.Grid_Data).All(Function(r) CStr(r("col_Message")) = "100% Completed"))
               End Sub)
    End Sub

    ''' <summary>
    ''' The day is opened first, so closing on the business date is refused because end of day has
    ''' not been run. The test then closes on the earliest date the editor allows, runs the two
    ''' listed steps, and expects that date back as the last close.
    ''' </summary>
    <Fact>
    Public Sub MonthEndRunsTheEndOfMonthStepsAndRecordsTheClosing()
        Ui.Run(Sub()
                   TheProgram.Main()
                   ' The seed's last closing is complete (its CurrCloseSequence is EomComplete's); the day is open.
                   UnitReg.UpdateCurrEODLock(False)
                   Dim scr As UnitReg.UcHomeMonthEndBatchProcess = TheProgram.Open(Of UnitReg.UcHomeMonthEndBatchProcess)(TheProgram.Main().BBIMonthEndProcess)
                   Ui.Reset()
                   ' Closing on the business date before its end of day is refused.
                   scr.dtEndOfMonth.EditValue = UnitReg.g_dtBizDate
                   scr.BtnStart.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("End of Day not Complete!"))
                   ' The editor's MinValue is taken as the closing date. Choosing it lists exactly
                   ' the steps EomStart and P14EomStep, in that order, with their descriptions.
                   Dim close As Date = scr.dtEndOfMonth.Properties.MinValue
                   scr.dtEndOfMonth.EditValue = close
                   Assert.Equal({"EomStart", "P14EomStep"}, Ui.Rows(scr.Grid_Data).Select(Function(r) CStr(r("qScriptID"))))
                   Assert.Equal({"End of month", "P14 end of month step"}, Ui.Values(scr.GridView1, "Description"))
                   scr.BtnStart.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Month End Batch Process Completed"))
                   ' The screen reads the closing back as the last month close (recorded once both steps ran).
                   Assert.Equal(close, CDate(scr.LblCloseDate.Text))
               End Sub)
    End Sub

    ''' <summary>
    ''' The holding is 1000 P14F2 units at a cost of 500 ten days before ValDate, followed by a UR
    ''' of 400 units five days before with no cost. Rolling to ValDate must give the redemption its
    ''' cost and the running unit total.
    ''' </summary>
    <Fact>
    Public Sub RollingRollsTheCostOfTheTransactionsUpToADate()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   Holding("P14R1", "P14A3", "P14F2", 1000, 500)
                   Dim trn As New dsTransaction.UnitTrnDataTable
                   ' The redemption is given TransCost 0 and no CumUnits pair, so the asserted
                   ' cost and total can only come from the roll.
                   Row(trn, "qTranID", "P14R2", "qTrnCode", "UR", "qAccountCode", "P14A3", "qFundCode", "P14F2", "qAgentCode", "P14G", "AccDate", ValDate.AddDays(-5),
                       "ValueDate", ValDate.AddDays(-5), "TranUnits", -400D, "TransCost", 0D, "ReversalFlag", 0)
                   URServices.TransactionService.UpdateUnitTrn(trn)
                   Dim scr As UnitReg.UCHomeRollProcess = TheProgram.Open(Of UnitReg.UCHomeRollProcess)(TheProgram.Main().BBIRollingProcess)
                   scr.cmbFundCode.EditValue = "P14F2"
                   scr.cmbAccountCode.EditValue = "P14A3"
                   Ui.Reset()
                   ' No roll date: refused.
                   scr.dtpRollDate.EditValue = Nothing
                   scr.BtnProcess.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Please select the roll date."))
                   scr.dtpRollDate.EditValue = ValDate
                   scr.BtnProcess.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Process Done."))
                   ' The 400 units out carry their average cost (0.50 a unit); the holding rolls to 600.
                   Dim rows As DataRow() = Ui.Rows(scr.Grid_Data)
                   Assert.Equal(2, rows.Length)
                   ' rows(1) is read as the redemption, the later of the two rows. Its cost is 400
                   ' × (500 / 1000) = 200, shown as negative, and 1000 − 400 leaves 600 units.
                   Assert.Equal(-200D, CDec(rows(1)("TransCost")))
                   Assert.Equal(600D, CDec(rows(1)("CumUnits")))
               End Sub)
    End Sub

    <Fact>
    Public Sub IncomeDistributionMethodIsSavedPerAccountAndFundAndListed()
        Ui.Run(Sub()
                   TheProgram.Main()
                   Dim scr As UnitReg.UcHomeIncomeDistMethod = TheProgram.Open(Of UnitReg.UcHomeIncomeDistMethod)(TheProgram.Main().BBIIDIncDistMethod)
                   ' refusal starts as Nothing, so only the first pass tries a save without an
                   ' account. It then holds the validation text, and the second pass goes straight
                   ' to the full save.
                   Dim refusal As String = Nothing
                   For Each entry As String() In {New String() {"P14A1", "P14F1", "Reinvest"}, New String() {"P14A2", "P14F1", "Payout"}}
                       Ui.WhenModal(Sub(f)
                                        Dim d As UnitReg.FormCalsavoIncomeDistMethod = CType(f, UnitReg.FormCalsavoIncomeDistMethod)
                                        d.CmbFundCode.EditValue = entry(1)
                                        d.CmbDistMethod.EditValue = entry(2)
                                        If refusal Is Nothing Then
                                            ' No account: refused beside the field, the dialog stays.
                                            d.BtnSave.PerformClick()
                                            ' GetError reads the validation text beside the
                                            ' account field after the refused save. The dialog
                                            ' must still be open for the same lambda to fill the
                                            ' account and save again.
                                            refusal = d.dvpIncomeDistMethod.GetError(d.CmbAccountCode)
                                        End If
                                        d.CmbAccountCode.EditValue = entry(0)
                                        d.BtnSave.PerformClick()
                                    End Sub)
                       scr.BtnNew.PerformClick()
                   Next
                   Assert.Equal("This value is not valid", refusal)
                   ' Searching on "P14" limits the listing to the accounts these tests made.
                   scr.TxtSearch.Text = "P14"
                   scr.BtnSearch.PerformClick()
                   Dim rows As DataRow() = Ui.Rows(scr.Grid_Data)
                   Assert.Equal("Reinvest", rows.First(Function(r) CStr(r("qAccountCode")) = "P14A1")("DistMethod"))
                   Assert.Equal("Payout", rows.First(Function(r) CStr(r("qAccountCode")) = "P14A2")("DistMethod"))
                   ' Edit: the stored method opens with its account and fund; a changed method is saved.
                   scr.GridView1.FocusedRowHandle = Array.IndexOf(rows, rows.First(Function(r) CStr(r("qAccountCode")) = "P14A2"))
                   Ui.WhenModal(Sub(f)
                                    Dim d As UnitReg.FormCalsavoIncomeDistMethod = CType(f, UnitReg.FormCalsavoIncomeDistMethod)
                                    ' Reinvest is set only when the dialog opened on P14A2 and
                                    ' P14F1. Any other row would leave the method empty, and the
                                    ' last assertion would fail.
                                    d.CmbDistMethod.EditValue = If(d.CmbAccountCode.Text & d.CmbFundCode.Text = "P14A2P14F1", "Reinvest", Nothing)
                                    d.BtnSave.PerformClick()
                                End Sub)
                   scr.BtnEdit.PerformClick()
                   Assert.Equal("Reinvest", Ui.Rows(scr.Grid_Data).First(Function(r) CStr(r("qAccountCode")) = "P14A2")("DistMethod"))
               End Sub)
    End Sub

    ''' <summary>
    ''' Two events are declared on P14F6 at 0.10 and 0.20 a unit, over P14A2's 800 and P14A1's 200
    ''' units, with a new unit price of 2.00. Both are then generated together and both reset; the
    ''' second is then cancelled.
    ''' </summary>
    <Fact>
    Public Sub IncomeDistributionEventsAreDeclaredGeneratedReversedAndCancelled()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   ' P14A1 reinvests its distributions of P14F6; P14A2 is paid out.
                   Holding("P14H3", "P14A2", "P14F6", 800, 800)
                   Holding("P14H4", "P14A1", "P14F6", 200, 200)
                   Dim method As New dsTransaction.IncomeDistMethodCalsavoDataTable
                   Row(method, "qAccountCode", "P14A1", "qFundCode", "P14F6", "DistMethod", "Reinvest")
                   URServices.TransactionService.UpdateIncomeDisMethod(method)
                   Dim exDate As Date = ValDate.AddDays(1)
                   Dim scr As UnitReg.UcHomeIncomeDistributionEvent = TheProgram.Open(Of UnitReg.UcHomeIncomeDistributionEvent)(TheProgram.Main().BBIIDEvent)
                   Ui.Reset()
                   Dim refusal As String = Nothing
                   Dim holdings As String() = Nothing
                   ' Only the first pass also reads the holdings and tries a save with no amount
                   ' per unit, because refusal is set on that pass.
                   For Each perUnit As Decimal In {0.1D, 0.2D}
                       scr.chkNewEvent.Checked = True
                       scr.cmbDistType.EditValue = "I"
                       scr.dtpEntitlementDate.EditValue = ValDate
                       scr.dtpExDate.EditValue = exDate
                       scr.dtpPayDate.EditValue = exDate
                       scr.dtpReInvestDate.EditValue = exDate
                       scr.LoadCmb(scr.cmbFundCode, "P14F6")
                       scr.cmbFundCode.EditValue = "P14F6"
                       scr.calcNewUnitPrice.Value = 2D
                       If refusal Is Nothing Then
                           ' The holdings the event distributes on.
                           scr.btnHolDetails.PerformClick()
                           ' Last() takes the most recently opened holdings detail form, the one
                           ' btnHolDetails has just shown.
                           Dim details As UnitReg.FormIncomeDistCumUnits = Application.OpenForms.OfType(Of UnitReg.FormIncomeDistCumUnits)().Last()
                           ' Each holding is formatted as account:units:method. P14A2 has no
                           ' stored method, so its string ends in a bare colon.
                           holdings = Ui.Rows(details.gcHolDetails).Select(Function(r) CStr(r("qAccountCode")) & ":" & CDec(r("Units")) & ":" & CStr(r("DistMethod"))).ToArray()
                           details.Close()
                           ' No distribution per unit: the zero net distribution is confirmed, the declaration refused beside the field.
                           Ui.Answer(DialogResult.Yes)
                           scr.btnSave.PerformClick()
                           refusal = scr.DxValidationEvent.GetError(scr.calcDistPerUnit)
                       End If
                       ' The same amount goes into both the gross and the net per unit fields.
                       scr.calcGDistPerUnnit.Value = perUnit
                       scr.calcDistPerUnit.Value = perUnit
                       scr.btnSave.PerformClick()
                   Next
                   Assert.Equal({"P14A1:200:Reinvest", "P14A2:800:"}, holdings)
                   Assert.Equal("Distribution Per Unit Cannot be Zero", refusal)
                   ' Each save reports its new event id as the last word of a message. The ids are
                   ' collected in save order, so ids(0) is the 0.10 event and ids(1) the 0.20
                   ' event.
                   Dim ids As String() = Ui.Messages.Where(Function(m) m.StartsWith("New Income Distribution Event ID created: ")).Select(Function(m) m.Split(" "c).Last()).ToArray()
                   Assert.Equal(2, ids.Length)

                   scr.xtcEvent.SelectedTabPage = scr.xtpGenEvent
                   scr.dtpGenExDate.EditValue = exDate
                   scr.btnList.PerformClick()
                   ' listed and listedEvent are lambdas, so each call reads the grid afresh. They
                   ' capture the variable scr, so after scr is reassigned below they read the
                   ' screen it then holds.
                   Dim listed = Function() Ui.Rows(scr.gcGenIncDist).Where(Function(r) ids.Contains(CStr(r("qEventID")))).ToList()
                   Dim listedEvent = Function(id As String) listed().First(Function(r) CStr(r("qEventID")) = id)
                   ' The two events listed for the ex date carry DistNo 1 and 2, in the order of
                   ' their ids.
                   Assert.Equal({"1", "2"}, listed().Select(Function(r) r("DistNo").ToString()))
                   listedEvent(ids(0))("Select") = True
                   listedEvent(ids(1))("Select") = True
                   scr.btnGenerate.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Process Done!"))
                   ' Generated together, each event keeps its own 1000 units and reads processed.
                   Assert.Equal({"1000:Processed!", "1000:Processed!"}, listed().Select(Function(r) CDec(r("TotalUnits")).ToString("0") & ":" & CStr(r("StatusDesc"))))
                   Assert.Equal("Y", listedEvent(ids(0))("Status"))
                   ' 0.10 a unit: P14A1's 20.00 buys 10 units at 2.00 (RI), P14A2 is paid 80.00 (DV).
                   Dim dist = Transactions("P14F6", "ALL").Where(Function(r) r("qEventID").ToString() = ids(0))
                   Assert.Equal({"RI:P14A1:20:10", "DV:P14A2:80:0"}, dist.Select(Function(r) CStr(r("qTrnCode")) & ":" & CStr(r("qAccountCode")) & ":" & CDec(r("NetProceed")).ToString("0.##") & ":" & CDec(r("TranUnits")).ToString("0.##")))

                   scr = TheProgram.Open(Of UnitReg.UcHomeIncomeDistributionEvent)(TheProgram.Main().BBIIDEvent)
                   listedEvent(ids(0))("Select") = True
                   listedEvent(ids(1))("Select") = True
                   ' Both events are reset. The list message confirms that the 0.20 event had two
                   ' distribution transactions reversed, one for each holding account.
                   scr.btnResetStatus.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Reversal Done!"))
                   Assert.Contains(scr.ListMessage.Items.Cast(Of Object)(), Function(i) i.ToString().Contains(ids(1) & ": 2 distribution transaction(s) reversed"))
                   listedEvent(ids(1))("Select") = True
                   scr.btnCancel.PerformClick()
                   ' After the reset ids(0) reads N again, and the cancelled ids(1) reads C.
                   Assert.Equal({"N", "C"}, listed().Select(Function(r) CStr(r("Status"))))
               End Sub)
    End Sub

    <Fact>
    Public Sub IncomeDistributionNewEventTakesNoTaxationOfTheEventBefore()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   Dim scr As UnitReg.UcHomeIncomeDistributionEvent = TheProgram.Open(Of UnitReg.UcHomeIncomeDistributionEvent)(TheProgram.Main().BBIIDEvent)
                   Ui.Reset()
                   scr.xtcEvent.SelectedTabPage = scr.xtpDeclareEvent
                   ' The first event bears local taxation of 5.00, the next none.
                   For Each tax As Decimal In {5D, 0D}
                       scr.chkNewEvent.Checked = True
                       scr.cmbDistType.EditValue = "I"
                       scr.LoadCmb(scr.cmbFundCode, "P14F8")
                       scr.cmbFundCode.EditValue = "P14F8"
                       scr.calcGDistPerUnnit.Value = 0.1D
                       scr.calcDistPerUnit.Value = 0.1D
                       ' The tax is set only when it is non-zero. The second pass leaves the field
                       ' as the new event starts it, so a stored 0 shows the first event's 5.00
                       ' was not carried over.
                       If tax <> 0 Then scr.calcLocTaxation.Value = tax
                       scr.btnSave.PerformClick()
                   Next
                   Dim ids As String() = Ui.Messages.Where(Function(m) m.StartsWith("New Income Distribution Event ID created: ")).Select(Function(m) m.Split(" "c).Last()).ToArray()
                   ' Each event's stored LocalTaxation is read back through the service, in the
                   ' order the ids were created.
                   Assert.Equal({5D, 0D}, ids.Select(Function(id) URServices.TransactionService.GetIncomeDistEventbyID(id)(0).LocalTaxation))
               End Sub)
    End Sub

    <Fact>
    Public Sub PerfFeeEqualisationIsGeneratedCancelledProcessedAndReversed()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   ' Holdings entered at HWM 1.00, above it (1.25) and below it (0.80); P14F4's HWM is 1.00, its price 1.50.
                   Holding("P14Q1", "P14A1", "P14F4", 1000, 1000, "HWM", 1.0)
                   Holding("P14Q2", "P14A2", "P14F4", 500, 625, "HWM", 1.25)
                   Holding("P14Q3", "P14A3", "P14F4", 1000, 800, "HWM", 0.8)
                   Dim scr As UnitReg.UcHomePerfFeeEqualisation = TheProgram.Open(Of UnitReg.UcHomePerfFeeEqualisation)(TheProgram.Main().BBIPerfFeeEqualisation)
                   Ui.Reset()
                   ' Generating before a fund is chosen is refused.
                   scr.BtnGenerate.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Please select the fund code."))
                   scr.cmbFundCode.EditValue = "P14F4"
                   scr.dtpValDate.EditValue = ValDate
                   scr.BtnGenerate.PerformClick()
                   ' A generate followed by a cancel flags all three rows C. A second generate
                   ' followed by save and process flags them Y.
                   scr.BtnCancel.PerformClick()
                   Assert.Equal({"C", "C", "C"}, Ui.Rows(scr.Grid_Data).Select(Function(r) CStr(r("UploadFlag"))).ToArray())
                   scr.BtnGenerate.PerformClick()
                   scr.BtnSaveProcess.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Process Done."))
                   Dim done As DataRow() = Ui.Rows(scr.Grid_Data).Where(Function(r) CStr(r("UploadFlag")) = "Y").ToArray()
                   Assert.Equal(3, done.Length)
                   ' 20% of the 0.10 a unit paid above the HWM comes back as units at 1.50; 20% of the 0.20 gained below it is redeemed.
                   Assert.Equal(16.6667D, CDec(done.First(Function(r) CStr(r("qAccountCode")) = "P14A2")("EqualCreditUnit")))
                   ' 1000 units × 0.04 = 40.00, and 40 / 1.50 = 26.6667 units redeemed at four
                   ' places.
                   Assert.Equal(26.6667D, CDec(done.First(Function(r) CStr(r("qAccountCode")) = "P14A3")("ContRedeemUnit")))
                   ' (1.50 − 1.00) × 1000 = 500 gained, and 20% of that is 100 payable.
                   Assert.Equal(100D, CDec(done.First(Function(r) CStr(r("qAccountCode")) = "P14A1")("PerfFeePayableAmt")))
                   ' The per-unit figures are listed to the fund's 4 price places: 20% of 0.20 is 0.04.
                   Assert.Equal(0.04, CDbl(done.First(Function(r) CStr(r("qAccountCode")) = "P14A3")("ContRedemption")))
                   ' Reversing the processed rows flags all three R.
                   scr.BtnReverse.PerformClick()
                   Assert.Equal(3, Ui.Rows(scr.Grid_Data).Count(Function(r) CStr(r("UploadFlag")) = "R"))
               End Sub)
    End Sub

    <Fact>
    Public Sub IntegrationSummarisesCreationsAndCancellationsAndUploadsThem()
        Ui.Run(Sub()
                   TheProgram.Main()
                   StaticData()
                   ' P14F5 is the only fund in universe P14U. Two purchases and one redemption are
                   ' all dated inside the range set below.
                   Holding("P14I1", "P14A1", "P14F5", 1000, 1000, "NetProceed", 1000D)
                   Holding("P14I2", "P14A2", "P14F5", 300, 300, "NetProceed", 300D)
                   ' The overrides turn this into a UR of -200 units nine days before ValDate. Its
                   ' NetProceed of 210 does not match the units, yet the summary is asserted in
                   ' units.
                   Holding("P14I3", "P14A1", "P14F5", -200, -200, "NetProceed", 210D, "qTrnCode", "UR", "ValueDate", ValDate.AddDays(-9))
                   Dim scr As UnitReg.UcHomeIntegration = TheProgram.Open(Of UnitReg.UcHomeIntegration)(TheProgram.Main().BBIIntegration)
                   Ui.Reset()
                   scr.dtpStartDate.EditValue = Nothing
                   scr.BtnRefresh.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Please select the value date range."))
                   scr.dtpStartDate.EditValue = ValDate.AddDays(-10)
                   scr.dtpEndDate.EditValue = ValDate
                   Assert.Contains("P14U", scr.CmbFundUniverse.Properties.Items.Cast(Of Object)().Select(Function(u) CStr(u)))
                   scr.CmbFundUniverse.Text = "P14U"
                   scr.BtnRefresh.PerformClick()
                   Dim rows As DataRow() = Ui.Rows(scr.Grid_Data)
                   ' Creations sum to 1000 + 300 = 1300 in one row, and the cancellation's -200
                   ' sits in the other.
                   Assert.Equal({1300D, 0D}, rows.Select(Function(r) CDec(r("CRUnits"))).ToArray())
                   Assert.Equal({0D, -200D}, rows.Select(Function(r) CDec(r("CNUnits"))).ToArray())
                   ' Before upload no row has an UploadDate. After the two records are uploaded,
                   ' every row has one.
                   Assert.True(rows.All(Function(r) IsDBNull(r("UploadDate"))))
                   scr.BtnUpload.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("2 record(s) uploaded to OnePortfolio."))
                   Assert.True(Ui.Rows(scr.Grid_Data).All(Function(r) Not IsDBNull(r("UploadDate"))))
               End Sub)
    End Sub

End Class
