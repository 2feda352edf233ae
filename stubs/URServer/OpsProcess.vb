' Part of the stand-in for the application server (URServer): the processes (booking of orders,
' switching, transferring, SOD/EOD batch, month end, rolling of costs) and the reads of their
' screens. Each applies the state change its name and the screens' later reads imply, computed
' from the stored orders, pads, prices (UnitPricesTrn) and holdings (UnitTrn).

Partial Public Module TransactionOps

    ''' <summary>The orders of a value date and fund ("%%": all) whose status is none of v_sStatus ("X|N|C") (fields left empty: blank).</summary>
    Public Function GetUnitOrderByValueDateNFilterOutStatus(ByVal c As OpCall) As Object
        Dim out As String() = c.Str("v_sStatus").Split("|"c)
        Dim values As New List(Of Object) From {CDate(c.Arg("v_dtValueDate")).Date, c.Str("v_sFundCode")}
        values.AddRange(out)
        Return QueryFull(c,
            "SELECT O.*, A.AccountName, A.OriAccCode FROM UnitOrder O LEFT JOIN AccountCalsavo A ON A.qAccountCode = O.qAccountCode " &
            "WHERE date(O.ValueDate) = date(@p0) AND O.qFundCode LIKE @p1 AND IFNULL(O.Status, '') NOT IN (" &
            String.Join(", ", out.Select(Function(s, i) "@p" & (i + 2))) & ") ORDER BY O.qOrderID", values.ToArray())
    End Function

    ''' <summary>The switch pads whose switch-out (status, AccDate) or switch-in (statusTo, AccDateTo) is of v_sStatus and due by v_sAccDate.</summary>
    Public Function GetSwitchpadby2AccDaten2Status(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable),
            "(status = @p0 AND date(AccDate) <= date(@p1)) OR (statusTo = @p0 AND date(AccDateTo) <= date(@p1)) ORDER BY qSwitchID",
            c.Str("v_sStatus"), CDate(c.Arg("v_sAccDate")))
    End Function

    ''' <summary>The unit transactions of an account, fund and agent ("%%": all), in the order they were booked (fields left empty: blank).</summary>
    Public Function GetTrnsByFundAccountAgent(ByVal c As OpCall) As Object
        Return QueryFull(c, "SELECT * FROM UnitTrn WHERE qAccountCode LIKE @p0 AND qFundCode LIKE @p1 AND IFNULL(qAgentCode, '') LIKE @p2 ORDER BY qAccountCode, qFundCode, AccDate, ValueDate, qTranID",
                         c.Str("v_sAccount"), c.Str("v_sFund"), c.Str("v_sAgent"))
    End Function

    ''' <summary>
    ''' The accounts holding a fund at a date whose distribution method is like v_sDistMethod ("%%":
    ''' all; "R": reinvest): their units, method and withholding tax flag (their category's DistWTHTaxFlag).
    ''' </summary>
    Friend Function DistHolders(ByVal dt As DataTable, ByVal fund As String, ByVal at As Date, ByVal method As String) As DataTable
        Return Store.Query(dt, "SELECT T.qFundCode, T.qAccountCode, A.OriAccCode, A.AccountName, MAX(T.qAgentCode) AS qAgentCode, SUM(T.TranUnits) AS Units, " &
            "IFNULL(M.DistMethod, '') AS DistMethod, IFNULL(C.DistWTHTaxFlag, 0) AS DistWTHTaxFlag FROM UnitTrn T " &
            "LEFT JOIN AccountCalsavo A ON A.qAccountCode = T.qAccountCode LEFT JOIN AccountCATCalsavo C ON C.AccountCAT = A.AccountCAT " &
            "LEFT JOIN IncomeDistMethodCalsavo M ON M.qAccountCode = T.qAccountCode AND M.qFundCode = T.qFundCode " &
            "WHERE T.qFundCode = @p0 COLLATE NOCASE AND date(T.ValueDate) <= date(@p1) AND IFNULL(T.ReversalFlag, 0) = 0" &
            If(method = "%%" OrElse method = "", "", " AND M.DistMethod LIKE @p2 || '%'") &
            " GROUP BY T.qAccountCode HAVING SUM(T.TranUnits) > 0 ORDER BY T.qAccountCode", {fund, at, method}, True)
    End Function

    ''' <summary>Units held in a fund at a date by the accounts of a distribution method (DistHolders), and those of them bearing withholding tax.</summary>
    Public Function GetIncomeDistUnitbyFund(ByVal c As OpCall) As Object
        Dim holders As DataTable = DistHolders(New DataTable(), c.Str("v_sFund"), CDate(c.Arg("v_dtExDate")), c.Str("v_sDistMethod"))
        c.SetOut("r_DistUnit", holders.Rows.Cast(Of DataRow)().Sum(Function(r) CDbl(r("Units"))))
        c.SetOut("r_DistWTHUnit", holders.Rows.Cast(Of DataRow)().Where(Function(r) CBool(r("DistWTHTaxFlag"))).Sum(Function(r) CDbl(r("Units"))))
        Return Nothing
    End Function

    ''' <summary>The holdings an event distributes on (FormIncomeDistCumUnits): DistHolders per account.</summary>
    Public Function GetDistUnitByFundAccDetails(ByVal c As OpCall) As Object
        Return DistHolders(CType(c.NewResult(), DataTable), c.Str("v_sFundCode"), CDate(c.Arg("v_dtDate")), c.Str("v_sDistMethod"))
    End Function

    ''' <summary>Takes back a generated event: its distribution transactions go and the event is declared (N) again.</summary>
    Public Function ResetIncomeDistribution(ByVal c As OpCall) As Object
        Dim id As String = c.Str("v_sEventID")
        Dim n As Integer = Store.Execute("DELETE FROM UnitTrn WHERE qEventID = @p0", id)
        Store.Execute("UPDATE IncomeDistributionEvent SET Status = 'N', StatusDesc = 'New', LastExecRecCount = 0 WHERE qEventID = @p0", id)
        c.SetOut("r_sMsg", "Event " & id & ": " & n & " distribution transaction(s) reversed")
        Return Nothing
    End Function

    ''' <summary>Cancels declared events (N: status C); a generated one must be reset first.</summary>
    Public Function CancelIncomeDistEvent(ByVal c As OpCall) As Object
        Dim msgs As New List(Of String)
        For Each id As String In c.Str("v_sEventID").Split("|"c)
            If Store.Execute("UPDATE IncomeDistributionEvent SET Status = 'C', StatusDesc = 'Cancelled' WHERE qEventID = @p0 AND Status = 'N'", id) = 1 Then
                msgs.Add("Event " & id & " cancelled")
            Else
                msgs.Add("Event " & id & " is not a declared event; reset it before cancelling")
            End If
        Next
        c.SetOut("r_sMsg", String.Join(";", msgs))
        Return Nothing
    End Function

End Module

Partial Public Module ProcessingOps

    Friend Function BizDate() As Date
        Dim v As Object = Store.Scalar("SELECT BizDate FROM GlobalCalsavo LIMIT 1")
        Return If(v Is Nothing OrElse IsDBNull(v), Today, CDate(v).Date)
    End Function

    ''' <summary>The stored unit price of a fund on a value date, or Nothing.</summary>
    Friend Function Price(ByVal fund As String, ByVal valueDate As Date) As Decimal?
        Dim v As Object = Store.Scalar("SELECT UnitPrice FROM UnitPricesTrn WHERE qFundCode = @p0 COLLATE NOCASE AND date(ValueDate) = date(@p1)", fund, valueDate.Date)
        If v Is Nothing OrElse IsDBNull(v) OrElse CDec(v) <= 0 Then Return Nothing
        Return CDec(v)
    End Function

    Friend Function Rounding(ByVal fund As String, ByVal column As String, ByVal fallback As Integer) As Integer
        Dim v As Object = Store.Scalar("SELECT " & column & " FROM FundCalsavo WHERE qFundCode = @p0 COLLATE NOCASE", fund)
        Return If(v Is Nothing OrElse IsDBNull(v), fallback, CInt(v))
    End Function

    ''' <summary>Units and cost an account holds in a fund: the sum of its unreversed unit transactions.</summary>
    Private Function Holding(ByVal account As String, ByVal fund As String, ByRef cost As Decimal) As Decimal
        Dim t As DataTable = Store.Query(New DataTable(), "SELECT IFNULL(SUM(TranUnits), 0) AS U, IFNULL(SUM(TransCost), 0) AS C FROM UnitTrn " &
            "WHERE qAccountCode = @p0 COLLATE NOCASE AND qFundCode = @p1 COLLATE NOCASE AND IFNULL(ReversalFlag, 0) = 0", account, fund)
        cost = CDec(t.Rows(0)("C"))
        Return CDec(t.Rows(0)("U"))
    End Function

    ''' <summary>
    ''' Stores one unit transaction; CumUnits is the holding after it. Fields not given stay empty.
    ''' </summary>
    Friend Sub AddUnitTrn(ByVal fields As Dictionary(Of String, Object))
        Dim dt As DataTable = Store.Query(New DataTable("UnitTrn"), "SELECT * FROM UnitTrn WHERE 1 = 0")
        Dim r As DataRow = dt.NewRow()
        Dim cost As Decimal
        fields("CumUnits") = Holding(CStr(fields("qAccountCode")), CStr(fields("qFundCode")), cost) + CDec(fields("TranUnits"))
        fields("ReversalFlag") = 0
        fields("LastKeyInBy") = "SYSTEM"
        fields("LastKeyInDate") = Now
        For Each kv As KeyValuePair(Of String, Object) In fields
            r(kv.Key) = If(kv.Value, DBNull.Value)
        Next
        dt.Rows.Add(r)
        Store.Apply(dt)
    End Sub

    ''' <summary>
    ''' Books the approved orders (status A) of a value date and fund ("%%": all) into unit
    ''' transactions at that date's unit price: a purchase (UP) buys its net proceeds' worth of units,
    ''' a redemption (UR) sells its units (all held units when FullRedemption). The order takes
    ''' status U, the price and the units. An order without a price or without the units held stays
    ''' as it is and is named in r_sWarningMsg.
    ''' </summary>
    Public Function UnitOrderProcessing(ByVal c As OpCall) As Object
        Dim warnings As New List(Of String)
        Dim accDate As Date = BizDate()
        Dim orders As DataTable = Store.Query(New DataTable("UnitOrder"),
            "SELECT * FROM UnitOrder WHERE date(ValueDate) = date(@p0) AND qFundCode LIKE @p1 AND Status = 'A' ORDER BY qOrderID",
            CDate(c.Arg("v_dtValueDate")).Date, c.Str("v_sFundCode"))
        For Each o As DataRow In orders.Rows
            Dim fund As String = CStr(o("qFundCode")), acc As String = CStr(o("qAccountCode"))
            Dim p As Decimal? = Price(fund, CDate(o("ValueDate")))
            If p Is Nothing Then
                warnings.Add("Order " & CStr(o("qOrderID")) & ": no unit price of fund " & fund & " on " & CDate(o("ValueDate")).ToString("dd-MMM-yyyy"))
                Continue For
            End If
            Dim unitDec As Integer = Rounding(fund, "UnitRounding", 4)
            Dim cost As Decimal, held As Decimal = Holding(acc, fund, cost)
            Dim units As Decimal, gross As Decimal, net As Decimal, transCost As Decimal
            Dim charges As Decimal = Num(o("UPFrCharAmt")) + Num(o("GSTAmount")) + Num(o("BankChargesAmt"))
            If UCase(CStr(o("qTrnCode"))) = "UR" Then
                units = If(Flag(o("FullRedemption")), held, Num(o("OrderUnits")))
                If units <= 0 OrElse units > held + 0.00001 Then
                    warnings.Add("Order " & CStr(o("qOrderID")) & ": account " & acc & " holds " & held & " units of fund " & fund & ", " & units & " asked")
                    Continue For
                End If
                gross = Math.Round(units * p.Value, 2, MidpointRounding.AwayFromZero)
                net = gross - charges
                transCost = -Math.Round(If(held = 0, 0, cost / held) * units, 2, MidpointRounding.AwayFromZero)
                units = -units
            Else
                gross = If(Num(o("GrossProceed")) > 0, Num(o("GrossProceed")), Num(o("NetProceed")))
                net = If(Num(o("NetProceed")) > 0, Num(o("NetProceed")), gross - charges)
                units = Math.Round(net / p.Value, unitDec, MidpointRounding.AwayFromZero)
                transCost = net
            End If
            AddUnitTrn(New Dictionary(Of String, Object) From {
                {"qTranID", o("qOrderID")}, {"qOrderID", o("qOrderID")}, {"qChargeCode", o("qChargecode")}, {"qCampaignCode", o("qCampaignCode")},
                {"qPlanCode", o("qPlanCode")}, {"AccDate", accDate}, {"ValueDate", o("ValueDate")}, {"PayDate", o("ExpSettleDate")},
                {"qTrnCode", o("qTrnCode")}, {"qFundCode", fund}, {"qAccountCode", acc}, {"qAgentCode", o("qAgentCode")},
                {"TransCost", transCost}, {"TranUnits", units}, {"TranrPrice", p.Value}, {"GrossProceed", gross},
                {"UPFrCharRate", o("UPFrCharRate")}, {"UPFrCharAmt", o("UPFrCharAmt")}, {"GSTAmount", o("GSTAmount")},
                {"BaseCommRate", o("BaseCommRate")}, {"BaseCommAmt", o("BaseCommAmt")}, {"BankChargesAmt", o("BankChargesAmt")},
                {"CpgUpFrAmt", o("CpgUpFrAmt")}, {"CpgCommAmt", o("CpgCommAmt")}, {"UpfrontRebate", o("UpfrontRebate")},
                {"CommAdj", o("CommAdj")}, {"NetProceed", net}, {"SettleFlag", o("SettleFlag")}, {"SettleReconKey", o("SettleReconKey")},
                {"ThirdPartyRefId", o("ThirdPartyRefId")}, {"EPFTransactionCode", o("EPFTransactionCode")},
                {"ReleaseControl", o("ReleaseControl")}, {"BankAccountNo", o("BankAccountNo")}, {"Remarks", o("Remarks")}})
            Store.Execute("UPDATE UnitOrder SET Status = 'U', OrderPrice = @p0, OrderUnits = @p1, GrossProceed = @p2, NetProceed = @p3 WHERE qOrderID = @p4",
                          p.Value, Math.Abs(units), gross, net, o("qOrderID"))
        Next
        c.SetOut("r_sWarningMsg", String.Join(";", warnings))
        Return Nothing
    End Function

    ''' <summary>
    ''' Processes the approved switch pads due by the business date: the switch-out (status A)
    ''' sells UnitFrom units of qFundFrom at its value date's price (SO); the switch-in (statusTo A,
    ''' after its switch-out) buys qFundTo with those proceeds less the switch fee and its GST (SI).
    ''' Each side done takes status U; a side without a price or units stays and is named in v_sErrMsg.
    ''' </summary>
    Public Function FundSwitchProcess(ByVal c As OpCall) As Object
        Dim warnings As New List(Of String)
        Dim accDate As Date = BizDate()
        Dim pads As DataTable = Store.Query(New DataTable(), "SELECT * FROM SwitchPadWrk WHERE (status = 'A' AND date(AccDate) <= date(@p0)) " &
            "OR (statusTo = 'A' AND date(AccDateTo) <= date(@p0)) ORDER BY qSwitchID", accDate)
        For Each s As DataRow In pads.Rows
            Dim id As String = CStr(s("qSwitchID")), acc As String = CStr(s("qAccountCode"))
            Dim fundFrom As String = CStr(s("qFundFrom")), fundTo As String = CStr(s("qFundTo"))
            Dim outStatus As String = s("status").ToString()
            If outStatus = "A" AndAlso CDate(s("AccDate")).Date <= accDate Then
                Dim p As Decimal? = Price(fundFrom, CDate(s("ValueDate")))
                Dim cost As Decimal, held As Decimal = Holding(acc, fundFrom, cost)
                Dim units As Decimal = If(Flag(s("FullSwitch")), held, Num(s("UnitFrom")))
                If p IsNot Nothing AndAlso units = 0 AndAlso Num(s("ValueFrom")) > 0 Then units = Math.Round(Num(s("ValueFrom")) / p.Value, Rounding(fundFrom, "UnitRounding", 4), MidpointRounding.AwayFromZero)
                If p Is Nothing Then
                    warnings.Add("Switch " & id & ": no unit price of fund " & fundFrom & " on " & CDate(s("ValueDate")).ToString("dd-MMM-yyyy"))
                ElseIf units <= 0 OrElse units > held + 0.00001 Then
                    warnings.Add("Switch " & id & ": account " & acc & " holds " & held & " units of fund " & fundFrom & ", " & units & " asked")
                Else
                    Dim value As Decimal = Math.Round(units * p.Value, 2, MidpointRounding.AwayFromZero)
                    AddUnitTrn(New Dictionary(Of String, Object) From {
                        {"qTranID", id & "-SO"}, {"qOrderID", id}, {"AccDate", accDate}, {"ValueDate", s("ValueDate")}, {"PayDate", s("SettleDate")},
                        {"qTrnCode", "SO"}, {"qFundCode", fundFrom}, {"qAccountCode", acc}, {"qAgentCode", s("qAgentCode")},
                        {"TransCost", -Math.Round(If(held = 0, 0, cost / held) * units, 2, MidpointRounding.AwayFromZero)},
                        {"TranUnits", -units}, {"TranrPrice", p.Value}, {"GrossProceed", value}, {"NetProceed", value}})
                    Store.Execute("UPDATE SwitchPadWrk SET status = 'U', UnitFrom = @p0, ValueFrom = @p1 WHERE qSwitchID = @p2", units, value, id)
                    outStatus = "U"
                End If
            End If
            If s("statusTo").ToString() = "A" AndAlso outStatus = "U" AndAlso Not IsDBNull(s("AccDateTo")) AndAlso CDate(s("AccDateTo")).Date <= accDate Then
                Dim p As Decimal? = Price(fundTo, CDate(s("ValueDateTo")))
                If p Is Nothing Then
                    warnings.Add("Switch " & id & ": no unit price of fund " & fundTo & " on " & CDate(s("ValueDateTo")).ToString("dd-MMM-yyyy"))
                    Continue For
                End If
                Dim gross As Decimal = CDec(Store.Scalar("SELECT ValueFrom FROM SwitchPadWrk WHERE qSwitchID = @p0", id))
                Dim net As Decimal = gross - Num(s("SwitchFee")) - Num(s("SwitchFeeGST")) - Num(s("UPFrCharAmt"))
                Dim units As Decimal = Math.Round(net / p.Value, Rounding(fundTo, "UnitRounding", 4), MidpointRounding.AwayFromZero)
                AddUnitTrn(New Dictionary(Of String, Object) From {
                    {"qTranID", id & "-SI"}, {"qOrderID", id}, {"AccDate", accDate}, {"ValueDate", s("ValueDateTo")}, {"PayDate", s("SettleDateTo")},
                    {"qTrnCode", "SI"}, {"qFundCode", fundTo}, {"qAccountCode", acc}, {"qAgentCode", s("qAgentCode")},
                    {"TransCost", net}, {"TranUnits", units}, {"TranrPrice", p.Value}, {"GrossProceed", gross},
                    {"UPFrCharRate", s("UPFrCharRate")}, {"UPFrCharAmt", s("UPFrCharAmt")}, {"NetProceed", net}})
                Store.Execute("UPDATE SwitchPadWrk SET statusTo = 'U', UnitTo = @p0 WHERE qSwitchID = @p1", units, id)
            End If
        Next
        c.SetOut("v_sErrMsg", String.Join(";", warnings))
        Return True
    End Function

    ''' <summary>
    ''' Processes the approved transfer pads (status A) due by the business date: Units of the fund
    ''' leave AccountFrom (TO) and enter AccountTo (TI) with their cost (none when ExcludeCost); the
    ''' pad takes status U. A pad whose units are not held stays and is named in r_sErrMsg.
    ''' </summary>
    Public Function UnitTransferProcess(ByVal c As OpCall) As Object
        Dim warnings As New List(Of String)
        Dim accDate As Date = BizDate()
        Dim pads As DataTable = Store.Query(New DataTable(), "SELECT * FROM TransferPad WHERE status = 'A' AND date(AccDate) <= date(@p0) ORDER BY qTranID", accDate)
        For Each t As DataRow In pads.Rows
            Dim id As String = CStr(t("qTranID")), fund As String = CStr(t("qFundCode"))
            Dim accFrom As String = CStr(t("AccountFrom")), accTo As String = CStr(t("AccountTo"))
            Dim cost As Decimal, held As Decimal = Holding(accFrom, fund, cost)
            Dim units As Decimal = If(Flag(t("FullTransfer")), held, Num(t("Units")))
            If units <= 0 OrElse units > held + 0.00001 Then
                warnings.Add("Transfer " & id & ": account " & accFrom & " holds " & held & " units of fund " & fund & ", " & units & " asked")
                Continue For
            End If
            Dim p As Decimal? = Price(fund, CDate(t("ValueDate")))
            Dim value As Decimal = If(p Is Nothing, Num(t("Value")), Math.Round(units * p.Value, 2, MidpointRounding.AwayFromZero))
            Dim unitCost As Decimal = If(Flag(t("ExcludeCost")), 0, Math.Round(If(held = 0, 0, cost / held) * units, 2, MidpointRounding.AwayFromZero))
            Dim rowPrice As Object = If(p Is Nothing, CObj(DBNull.Value), p.Value)
            AddUnitTrn(New Dictionary(Of String, Object) From {
                {"qTranID", id & "-TO"}, {"qOrderID", id}, {"AccDate", accDate}, {"ValueDate", t("ValueDate")}, {"qTrnCode", "TO"},
                {"qFundCode", fund}, {"qAccountCode", accFrom}, {"qAgentCode", t("AgentFrom")}, {"TransCost", -unitCost},
                {"TranUnits", -units}, {"TranrPrice", rowPrice}, {"GrossProceed", value}, {"NetProceed", value - Num(t("TransferFee")) - Num(t("TransferFeeGST"))}})
            AddUnitTrn(New Dictionary(Of String, Object) From {
                {"qTranID", id & "-TI"}, {"qOrderID", id}, {"AccDate", accDate}, {"ValueDate", t("ValueDate")}, {"qTrnCode", "TI"},
                {"qFundCode", fund}, {"qAccountCode", accTo}, {"qAgentCode", t("AgentTo")}, {"TransCost", unitCost},
                {"TranUnits", units}, {"TranrPrice", rowPrice}, {"GrossProceed", value}, {"NetProceed", value}})
            Store.Execute("UPDATE TransferPad SET status = 'U', Units = @p0, Value = @p1 WHERE qTranID = @p2", units, value, id)
        Next
        c.SetOut("r_sErrMsg", String.Join(";", warnings))
        Return True
    End Function

    ''' <summary>
    ''' Runs one script of the SOD/EOD batch (ProcessSequenceCalsavo): a script not yet run (its
    ''' Sequence at or after CurrSequence) moves CurrSequence past it. After the last EOD script the
    ''' day is locked (EODLock), the business date rolls to the next working day and the sequence
    ''' starts again at the first SOD script; after the last SOD script the lock is lifted.
    ''' </summary>
    Public Function SODEODProcess(ByVal c As OpCall) As Object
        Dim script As String = c.Str("v_sScriptID")
        Dim seqObj As Object = Store.Scalar("SELECT Sequence FROM ProcessSequenceCalsavo WHERE qScriptID = @p0 COLLATE NOCASE", script)
        If seqObj Is Nothing OrElse IsDBNull(seqObj) Then Throw Rule("No batch script " & script)
        Dim seq As Integer = CInt(seqObj)
        Dim g As DataRow = Store.Query(New DataTable(), "SELECT CurrSequence, EODLock, BizDate FROM GlobalCalsavo LIMIT 1").Rows(0)
        Dim curr As Integer = If(IsDBNull(g("CurrSequence")), 1, CInt(g("CurrSequence")))
        If seq < curr Then
            c.SetOut("r_sWarningMsg", "Script " & script & " has already run")
            Return Nothing
        End If
        Dim lastSOD As Object = Store.Scalar("SELECT MAX(Sequence) FROM ProcessSequenceCalsavo WHERE RootScript = 'SOD'")
        Dim lastEOD As Object = Store.Scalar("SELECT MAX(Sequence) FROM ProcessSequenceCalsavo WHERE RootScript = 'EOD'")
        Dim firstSOD As Object = Store.Scalar("SELECT MIN(Sequence) FROM ProcessSequenceCalsavo WHERE RootScript = 'SOD'")
        If Not IsDBNull(lastEOD) AndAlso seq = CInt(lastEOD) Then
            Dim biz As Date = CDate(g("BizDate")).Date
            Dim c2 As New OpCall("UtilitiesService", GetType(CalteNia.RS_UtilitiesService.IUtilitiesService).GetMethod("GetWeekDay"),
                                 {New CalteNia.RS_UtilitiesService.GetWeekDayRequest With {.v_dtDate = biz, .v_iInterval = 1, .v_bIncludeHoliday = "False"}})
            Dim nextDay As Date = CDate(UtilitiesOps.GetWeekDay(c2))
            Store.Execute("UPDATE GlobalCalsavo SET CurrSequence = @p0, EODLock = 1, LstBizDate = @p1, BizDate = @p2, ProcessType = 'EOD'",
                          If(IsDBNull(firstSOD), 1, CInt(firstSOD)), biz, nextDay)
        ElseIf Not IsDBNull(lastSOD) AndAlso seq = CInt(lastSOD) Then
            Store.Execute("UPDATE GlobalCalsavo SET CurrSequence = @p0, EODLock = 0, ProcessType = 'SOD'", seq + 1)
        Else
            Store.Execute("UPDATE GlobalCalsavo SET CurrSequence = @p0, ProcessType = @p1", seq + 1, c.Str("v_sRootID"))
        End If
        c.SetOut("r_sWarningMsg", "")
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs one month-end script: the closing date becomes v_dtCloseDate and CurrCloseSequence
    ''' moves past the script; once it reaches EomComplete the closing is recorded (ClosingDateHst).
    ''' </summary>
    Public Function MonthEndExecution(ByVal c As OpCall) As Object
        Dim seq As Integer = CInt(c.Arg("v_iSeq"))
        Dim close As Date = CDate(c.Arg("v_dtCloseDate")).Date
        Store.Execute("UPDATE GlobalCalsavo SET CurrCloseSequence = @p0, CloseDate = @p1", seq + 1, close)
        Dim endSeq As Object = Store.Scalar("SELECT Sequence FROM ProcessSequenceCalsavo WHERE qScriptID = 'EomComplete'")
        If endSeq IsNot Nothing AndAlso Not IsDBNull(endSeq) AndAlso seq + 1 >= CInt(endSeq) Then
            Store.Execute("INSERT OR IGNORE INTO ClosingDateHst (ClosingDate) VALUES (@p0)", close)
        End If
        c.SetOut("r_sWarningMsg", "")
        Return Nothing
    End Function

    ''' <summary>
    ''' Rolls the cost of the unit transactions of each account and fund matching the fund, account and
    ''' agent ("%%": all) booked up to v_dtDate, in booking order: CumUnits becomes the running holding,
    ''' and a transaction that takes units out carries their average cost (TransCost); RollCost is set.
    ''' </summary>
    Public Function RollTransactionCost(ByVal c As OpCall) As Object
        Dim trns As DataTable = Store.Query(New DataTable("UnitTrn"), "SELECT * FROM UnitTrn WHERE qFundCode LIKE @p0 AND qAccountCode LIKE @p1 AND IFNULL(qAgentCode, '') LIKE @p2 " &
            "AND date(AccDate) <= date(@p3) AND IFNULL(ReversalFlag, 0) = 0 ORDER BY qAccountCode, qFundCode, AccDate, ValueDate, qTranID",
            c.Str("v_sFundCode"), c.Str("v_sAccountCode"), c.Str("v_sAgentCode"), CDate(c.Arg("v_dtDate")))
        Dim key As String = Nothing
        Dim units As Decimal, cost As Decimal
        For Each r As DataRow In trns.Rows
            If key <> CStr(r("qAccountCode")) & "|" & CStr(r("qFundCode")) Then
                key = CStr(r("qAccountCode")) & "|" & CStr(r("qFundCode"))
                units = 0 : cost = 0
            End If
            Dim u As Decimal = Num(r("TranUnits"))
            If u < 0 Then r("TransCost") = -Math.Round(If(units = 0, 0, cost / units) * -u, 2, MidpointRounding.AwayFromZero)
            units += u
            cost += Num(r("TransCost"))
            r("CumUnits") = units
            r("RollCost") = True
        Next
        Store.Apply(trns)
        Return Nothing
    End Function

    ''' <summary>
    ''' Generates the declared events (status N) named in v_sEventID ("a|b"): every account holding
    ''' the fund at the entitlement date gets DistributionPerUnit on its units, reinvested at
    ''' NewUnitPrice (RI) when its distribution method is Reinvest, else paid out (DV). The event
    ''' takes status Y with the count of accounts and units.
    ''' </summary>
    Public Function GenerateIncomeDistribution(ByVal c As OpCall) As Object
        Dim msgs As New List(Of String)
        Dim accDate As Date = BizDate()
        For Each id As String In c.Str("v_sEventID").Split("|"c)
            Dim ev As DataTable = Store.Query(New DataTable(), "SELECT * FROM IncomeDistributionEvent WHERE qEventID = @p0 AND Status = 'N'", id)
            If ev.Rows.Count = 0 Then
                msgs.Add("Event " & id & " is not a declared event")
                Continue For
            End If
            Dim e As DataRow = ev.Rows(0)
            Dim fund As String = CStr(e("qFundCode"))
            Dim holders As DataTable = TransactionOps.DistHolders(New DataTable(), fund, CDate(e("EntitlementDate")), "%%")
            Dim perUnit As Decimal = Num(e("DistributionPerUnit")), price As Decimal = Num(e("NewUnitPrice"))
            Dim total As Decimal = 0
            For Each h As DataRow In holders.Rows
                Dim held As Decimal = CDec(h("Units"))
                Dim amount As Decimal = Math.Round(held * perUnit, 2, MidpointRounding.AwayFromZero)
                Dim reinvest As Boolean = h("DistMethod").ToString().StartsWith("R", StringComparison.OrdinalIgnoreCase) AndAlso price > 0
                Dim units As Decimal = If(reinvest, Math.Round(amount / price, Rounding(fund, "UnitRounding", 4), MidpointRounding.AwayFromZero), 0)
                AddUnitTrn(New Dictionary(Of String, Object) From {
                    {"qTranID", id & "-" & CStr(h("qAccountCode"))}, {"qEventID", id}, {"AccDate", accDate},
                    {"ValueDate", If(reinvest, e("ReInvestDate"), e("PaymentDate"))}, {"PayDate", e("PaymentDate")}, {"qTrnCode", If(reinvest, "RI", "DV")},
                    {"qFundCode", fund}, {"qAccountCode", h("qAccountCode")}, {"qAgentCode", h("qAgentCode")}, {"TransCost", If(reinvest, amount, 0)},
                    {"TranUnits", units}, {"TranrPrice", If(reinvest, CObj(price), DBNull.Value)}, {"GrossProceed", amount}, {"NetProceed", amount}, {"DistUnits", held}})
                total += held
            Next
            Store.Execute("UPDATE IncomeDistributionEvent SET Status = 'Y', StatusDesc = 'Processed!', TotalUnits = @p0, LastExecRecCount = @p1, TotalRecords = @p1 WHERE qEventID = @p2", total, holders.Rows.Count, id)
            msgs.Add("Event " & id & ": " & holders.Rows.Count & " account(s) distributed")
        Next
        c.SetOut("r_sMsg", String.Join(";", msgs))
        Return Nothing
    End Function

    Friend Function Num(ByVal v As Object) As Decimal
        Return If(v Is Nothing OrElse IsDBNull(v), 0, CDec(v))
    End Function

    Friend Function Flag(ByVal v As Object) As Boolean
        If v Is Nothing OrElse IsDBNull(v) Then Return False
        Dim b As Boolean
        Return Val(v.ToString()) <> 0 OrElse (Boolean.TryParse(v.ToString(), b) AndAlso b)
    End Function

End Module

' Performance fee equalisation (UcHomePerfFeeEqualisation) and the creation/cancellation summary
' uploaded to OnePortfolio (UcHomeIntegration).
Partial Public Module TransactionOps

    Private ReadOnly EqualisationColumns As String() = {"qEventID", "ValueDate", "AccDate", "qMasterID", "qAccountCode", "qAgentCode", "qFundCode",
        "Units", "AccountHWM", "FundHWM", "NAVPrice", "GrossPerfFeePrice", "PerfFeeRate", "HurdleRate", "PerfFeePayable", "HurdlePrice", "EqualCreditIssue",
        "EqualCreditLoss", "ContRedemption", "TrueValuePerShare", "EqualCreditAmt", "EqualCreditUnit", "ContRedeemAmt", "ContRedeemUnit", "RedeemFlag",
        "UploadFlag", "KeyInBy", "KeyInDate", "RedeemTrnID", "PerfFeePayableAmt"}

    ''' <summary>The equalisation rows of a fund and valuation date, with the account's name and the fund's roundings.</summary>
    Public Function GetPerfFeeEqualisationData(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT E.*, IFNULL(A.AccountName, '') AS AccountName, IFNULL(F.UnitRounding, 4) AS UnitRounding, IFNULL(F.PriceRounding, 4) AS PriceRounding " &
            "FROM PerfFeeEqualisationTrn E LEFT JOIN AccountCalsavo A ON A.qAccountCode = E.qAccountCode LEFT JOIN FundCalsavo F ON F.qFundCode = E.qFundCode " &
            "WHERE date(E.ValueDate) = date(@p0) AND E.qFundCode = @p1 COLLATE NOCASE ORDER BY E.qEventID", CDate(c.Arg("v_dtValDate")), c.Str("v_sFundCode"))
    End Function

    ''' <summary>
    ''' Generates (again) the equalisation of a fund at a valuation date for each account holding it
    ''' (UploadFlag N; rows generated before and not processed are replaced). The fund's HWM is the
    ''' override, else its highest stored price before the date; the account's HWM the highest HWM its
    ''' holdings entered at (else the fund's). Per unit (to the fund's PriceRounding), at PerfFeeRate above HurdlePrice
    ''' (HWM raised by HurdleRate): the fee payable on the gross price, the equalisation credit paid
    ''' above the hurdle at entry (less what the price has since lost), and the contingent redemption
    ''' of the gain up to the hurdle of holdings that entered below it. Credit and redemption are
    ''' turned into units at the NAV price.
    ''' </summary>
    Public Function GenPerfFeeEqualisation(ByVal c As OpCall) As Object
        Dim fund As String = c.Str("v_sFundCode"), master As String = c.Str("v_sMasterID")
        Dim valDate As Date = CDate(c.Arg("v_dtValDate")).Date, accDate As Date = CDate(c.Arg("v_dtAccDate")).Date
        Dim f As DataTable = Store.Query(New DataTable(), "SELECT IFNULL(PerfFeeRate, 0) AS R, IFNULL(HurdleRate, 0) AS H FROM FundCalsavo WHERE qFundCode = @p0 COLLATE NOCASE", fund)
        If f.Rows.Count = 0 Then Throw Rule("No fund " & fund)
        Dim nav As Decimal = CDec(c.Arg("v_dNAVPrice"))
        If nav <= 0 Then nav = If(ProcessingOps.Price(fund, valDate), 0)
        If nav <= 0 Then Throw Rule("No unit price of fund " & fund & " on " & valDate.ToString("dd-MMM-yyyy"))
        Dim gross As Decimal = CDec(c.Arg("v_dOvrGrossPerfFeePrice"))
        If gross <= 0 Then gross = nav
        Dim fundHWM As Decimal = CDec(c.Arg("v_dOvrFundHWM"))
        If fundHWM <= 0 Then fundHWM = CDec(Store.Scalar("SELECT IFNULL(MAX(UnitPrice), @p2) FROM UnitPricesTrn WHERE qFundCode = @p0 COLLATE NOCASE AND date(ValueDate) < date(@p1)", fund, valDate, nav))
        Dim rate As Decimal = CDec(f.Rows(0)("R")) / 100, hurdleRate As Decimal = CDec(f.Rows(0)("H"))
        Dim unitDec As Integer = ProcessingOps.Rounding(fund, "UnitRounding", 4), priceDec As Integer = ProcessingOps.Rounding(fund, "PriceRounding", 4)
        Dim hurdle As Decimal = Math.Round(fundHWM * (1 + hurdleRate / 100), priceDec, MidpointRounding.AwayFromZero)
        Dim holders As DataTable = Store.Query(New DataTable(), "SELECT qAccountCode, IFNULL(MAX(qAgentCode), '') AS qAgentCode, SUM(TranUnits) AS Units, " &
            "MAX(CASE WHEN TranUnits > 0 THEN HWM END) AS HWM FROM UnitTrn WHERE qFundCode = @p0 COLLATE NOCASE AND date(ValueDate) <= date(@p1) " &
            "AND IFNULL(ReversalFlag, 0) = 0 GROUP BY qAccountCode HAVING SUM(TranUnits) > 0 ORDER BY qAccountCode", fund, valDate)
        Store.Execute("DELETE FROM PerfFeeEqualisationTrn WHERE qFundCode = @p0 COLLATE NOCASE AND date(ValueDate) = date(@p1) AND UploadFlag = 'N'", fund, valDate)
        Dim dt As DataTable = Store.Query(New DataTable("PerfFeeEqualisationTrn"), "SELECT * FROM PerfFeeEqualisationTrn WHERE 1 = 0")
        Dim n As Integer = 0
        Dim feePerUnit As Decimal = Math.Round(Math.Max(0, gross - hurdle) * rate, priceDec, MidpointRounding.AwayFromZero)
        For Each h As DataRow In holders.Rows
            n += 1
            Dim units As Decimal = CDec(h("Units"))
            Dim accHWM As Decimal = If(IsDBNull(h("HWM")) OrElse CDec(h("HWM")) <= 0, fundHWM, CDec(h("HWM")))
            Dim issue As Decimal = Math.Round(Math.Max(0, accHWM - hurdle) * rate, priceDec, MidpointRounding.AwayFromZero)
            Dim loss As Decimal = Math.Min(issue, Math.Round(Math.Max(0, accHWM - gross) * rate, priceDec, MidpointRounding.AwayFromZero))
            Dim contRed As Decimal = Math.Round(Math.Max(0, Math.Min(gross, hurdle) - accHWM) * rate, priceDec, MidpointRounding.AwayFromZero)
            Dim creditAmt As Decimal = Math.Round((issue - loss) * units, 2, MidpointRounding.AwayFromZero)
            Dim redeemAmt As Decimal = Math.Round(contRed * units, 2, MidpointRounding.AwayFromZero)
            Dim redeemUnits As Decimal = Math.Round(redeemAmt / nav, unitDec, MidpointRounding.AwayFromZero)
            Dim r As DataRow = dt.NewRow()
            Dim values As Object() = {master & "-" & n, valDate, accDate, master, h("qAccountCode"), h("qAgentCode"), fund, units, accHWM, fundHWM, nav, gross,
                rate * 100, hurdleRate, feePerUnit, hurdle, issue, loss, contRed, gross - feePerUnit + issue - loss - contRed, creditAmt,
                Math.Round(creditAmt / nav, unitDec, MidpointRounding.AwayFromZero), redeemAmt, redeemUnits, redeemUnits > 0, "N", "SYSTEM", Now, "",
                Math.Round(feePerUnit * units, 2, MidpointRounding.AwayFromZero)}
            For i As Integer = 0 To values.Length - 1
                r(EqualisationColumns(i)) = values(i)
            Next
            dt.Rows.Add(r)
        Next
        Store.Apply(dt)
        Return Nothing
    End Function

    ''' <summary>
    ''' Saves the rows sent and processes the generated ones (N) of the fund and valuation date: the
    ''' equalisation credit is issued as units (EC) and the contingent redemption takes units (CR),
    ''' both at the NAV price on the accounting date; the row takes UploadFlag Y.
    ''' </summary>
    Public Function SaveNProcessPerfFeeEqual(ByVal c As OpCall) As Object
        Dim sent As DataTable = c.Table()
        If sent IsNot Nothing Then
            sent.TableName = "PerfFeeEqualisationTrn"
            Store.Apply(sent)
        End If
        Dim rows As DataTable = Store.Query(New DataTable(), "SELECT * FROM PerfFeeEqualisationTrn WHERE qFundCode = @p0 COLLATE NOCASE AND date(ValueDate) = date(@p1) " &
            "AND qMasterID = @p2 AND UploadFlag = 'N' ORDER BY qEventID", c.Str("v_sFundCode"), CDate(c.Arg("v_dtValDate")), c.Str("v_sMasterID"))
        For Each r As DataRow In rows.Rows
            Dim redeemID As String = ""
            For Each leg As String() In {New String() {"EC", "EqualCreditUnit", "EqualCreditAmt"}, New String() {"CR", "ContRedeemUnit", "ContRedeemAmt"}}
                Dim units As Double = ProcessingOps.Num(r(leg(1)))
                If units <= 0 Then Continue For
                Dim id As String = CStr(r("qEventID")) & "-" & leg(0)
                If leg(0) = "CR" Then
                    units = -units
                    redeemID = id
                End If
                ProcessingOps.AddUnitTrn(New Dictionary(Of String, Object) From {
                    {"qTranID", id}, {"qEventID", r("qEventID")}, {"qMasterID", r("qMasterID")}, {"AccDate", CDate(c.Arg("v_dtAccDate")).Date},
                    {"ValueDate", r("ValueDate")}, {"qTrnCode", leg(0)}, {"qFundCode", r("qFundCode")}, {"qAccountCode", r("qAccountCode")},
                    {"qAgentCode", r("qAgentCode")}, {"TranUnits", units}, {"TranrPrice", r("NAVPrice")}, {"TransCost", If(units > 0, ProcessingOps.Num(r(leg(2))), 0)},
                    {"GrossProceed", r(leg(2))}, {"NetProceed", r(leg(2))}, {"HWM", r("AccountHWM")}})
            Next
            Store.Execute("UPDATE PerfFeeEqualisationTrn SET UploadFlag = 'Y', RedeemTrnID = @p0, AccDate = @p1 WHERE qEventID = @p2", redeemID, CDate(c.Arg("v_dtAccDate")).Date, r("qEventID"))
        Next
        Return Nothing
    End Function

    ''' <summary>Cancels the rows sent that are generated and not yet processed (UploadFlag N: C).</summary>
    Public Function CancelPerfFeeEqualTrn(ByVal c As OpCall) As Object
        For Each r As DataRow In c.Table().Rows
            Store.Execute("UPDATE PerfFeeEqualisationTrn SET UploadFlag = 'C' WHERE qEventID = @p0 AND UploadFlag = 'N'", r("qEventID"))
        Next
        Return Nothing
    End Function

    ''' <summary>Reverses the processed rows sent (UploadFlag Y: R): their unit transactions are reversed at v_dtRevDate.</summary>
    Public Function RevPerfFeeEqualUploadedTrn(ByVal c As OpCall) As Object
        For Each r As DataRow In c.Table().Rows
            If Store.Execute("UPDATE PerfFeeEqualisationTrn SET UploadFlag = 'R' WHERE qEventID = @p0 AND UploadFlag = 'Y'", r("qEventID")) = 1 Then
                Store.Execute("UPDATE UnitTrn SET ReversalFlag = 1, RevDate = @p0, RevBy = 'SYSTEM' WHERE qEventID = @p1", CDate(c.Arg("v_dtRevDate")).Date, r("qEventID"))
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Units created (issued) and cancelled (taken out) per fund and value date from the unreversed
    ''' unit transactions, for a fund ("%%": all) and fund universe ("%%": all), with the date the
    ''' figures were last uploaded to OnePortfolio (CrCnUploadOP) when they still match.
    ''' </summary>
    Public Function GetCrCnSummaryByValueDate(ByVal c As OpCall) As Object
        Dim dt As DataTable = CType(c.NewResult(), DataTable)
        For Each col As String In {"qFundCode", "FundName", "FundUniverse", "ValueDate", "CRUnits", "CRAmount", "CNUnits", "CNAmount", "NetUnits", "NetAmount", "UploadDate"}
            dt.Columns.Add(col, If(col.EndsWith("Date"), GetType(Date), If(col.StartsWith("C") OrElse col.StartsWith("Net"), GetType(Decimal), GetType(String))))
        Next
        Return Store.Query(dt, "SELECT S.*, S.CRUnits + S.CNUnits AS NetUnits, S.CRAmount - S.CNAmount AS NetAmount, U.UploadDate FROM (" &
            "SELECT T.qFundCode, F.FundName, F.FundUniverse, date(T.ValueDate) AS ValueDate, " &
            "SUM(CASE WHEN T.TranUnits > 0 THEN T.TranUnits ELSE 0 END) AS CRUnits, SUM(CASE WHEN T.TranUnits > 0 THEN IFNULL(T.NetProceed, 0) ELSE 0 END) AS CRAmount, " &
            "SUM(CASE WHEN T.TranUnits < 0 THEN T.TranUnits ELSE 0 END) AS CNUnits, SUM(CASE WHEN T.TranUnits < 0 THEN IFNULL(T.NetProceed, 0) ELSE 0 END) AS CNAmount " &
            "FROM UnitTrn T LEFT JOIN FundCalsavo F ON F.qFundCode = T.qFundCode WHERE IFNULL(T.ReversalFlag, 0) = 0 AND date(T.ValueDate) BETWEEN date(@p0) AND date(@p1) " &
            "AND T.qFundCode LIKE @p2 AND IFNULL(F.FundUniverse, '') LIKE @p3 GROUP BY T.qFundCode, date(T.ValueDate)) S " &
            "LEFT JOIN CrCnUploadOP U ON U.qFundCode = S.qFundCode AND date(U.ValueDate) = S.ValueDate AND ABS(U.CRUnits - S.CRUnits) < 0.00005 AND ABS(U.CNUnits - S.CNUnits) < 0.00005 " &
            "ORDER BY S.ValueDate, S.qFundCode", {CDate(c.Arg("v_dtStartDate")), CDate(c.Arg("v_dtEndDate")), c.Str("v_sFundCode"), c.Str("v_sFundUniverse")}, False)
    End Function

    ''' <summary>Uploads the summary rows sent to OnePortfolio: each is recorded (CrCnUploadOP) with the upload date.</summary>
    Public Function UploadCRCNToOP(ByVal c As OpCall) As Object
        Dim n As Integer = 0
        For Each r As DataRow In c.Table().Rows
            n += Store.Execute("INSERT OR REPLACE INTO CrCnUploadOP (qFundCode, ValueDate, CRUnits, CRAmount, CNUnits, CNAmount, UploadDate) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
                               r("qFundCode"), CDate(r("ValueDate")).Date, r("CRUnits"), r("CRAmount"), r("CNUnits"), r("CNAmount"), Now)
        Next
        c.SetOut("v_sMsg", n & " record(s) uploaded to OnePortfolio.")
        Return True
    End Function

End Module
