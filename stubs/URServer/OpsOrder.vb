' Part of the stand-in for the application server (URServer): the operations of the order and
' transaction screens (order screen, multi approval, settlement, fund switch), computed from the
' stored orders (UnitOrder), switch pads (SwitchPadWrk), funds, campaigns, tax rates, prices (UnitPricesTrn) and holdings (UnitTrn).
' Order status: N new (waiting for approval), A approved, X rejected, C cancelled, U booked.

Partial Public Module TransactionOps

    Private Function OrdNum(ByVal v As Object) As Double
        Return If(v Is Nothing OrElse IsDBNull(v), 0, CDbl(v))
    End Function

    ''' <summary>
    ''' Fills the result's typed table from a query; the fields its typed columns require and the
    ''' stored row leaves empty (audit fields never set) take a blank value ("", 0, False, 1-Jan-1900).
    ''' </summary>
    Friend Function QueryFull(ByVal c As OpCall, ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim dt As DataTable = CType(c.NewResult(), DataTable)
        Dim required As List(Of DataColumn) = dt.Columns.Cast(Of DataColumn)().Where(Function(col) Not col.AllowDBNull).ToList()
        required.ForEach(Sub(col) col.AllowDBNull = True)
        Store.Query(dt, sql, values)
        For Each r As DataRow In dt.Rows
            For Each col As DataColumn In required
                If IsDBNull(r(col)) Then r(col) = If(col.DataType Is GetType(String), "", If(col.DataType Is GetType(Date), CObj(New Date(1900, 1, 1)), Convert.ChangeType(0, col.DataType)))
            Next
        Next
        required.ForEach(Sub(col) col.AllowDBNull = False)
        dt.AcceptChanges()
        Return dt
    End Function

    Private Function LikeAll(ByVal v As String) As String
        Return If(v = "" OrElse UCase(v) = "ALL", "%%", v)
    End Function

    ''' <summary>The orders of a fund/account/agent ("ALL"/"%%": any) traded between two dates, with the account's name.</summary>
    Public Function GetUnitOrderforOrderScreen(ByVal c As OpCall) As Object
        Return QueryFull(c,
            "SELECT O.*, A.AccountName, A.OriAccCode FROM UnitOrder O LEFT JOIN AccountCalsavo A ON A.qAccountCode = O.qAccountCode " &
            "WHERE O.qFundCode LIKE @p0 AND O.qAccountCode LIKE @p1 AND O.qAgentCode LIKE @p2 AND date(O.TradeDate) BETWEEN date(@p3) AND date(@p4) ORDER BY O.qOrderID",
            LikeAll(c.Str("v_sFund")), LikeAll(c.Str("v_sAccount")), LikeAll(c.Str("v_sAgent")), CDate(c.Arg("v_dtStartDate")), CDate(c.Arg("v_dtEndDate")))
    End Function

    ''' <summary>
    ''' Stores the new orders sent: each without an ID takes the next "ORD" number, and a new order
    ''' waits for approval (status N). A row the store refuses comes back in r_sErrMsg.
    ''' </summary>
    Public Function SaveUnitOrder(ByVal c As OpCall) As Object
        Dim dt As DataTable = c.Table()
        Try
            Dim n As Integer = CInt(Store.Scalar("SELECT IFNULL(MAX(CAST(SUBSTR(qOrderID, 4) AS INTEGER)), 0) FROM UnitOrder WHERE qOrderID LIKE 'ORD%'"))
            For Each r As DataRow In dt.Rows
                If r.RowState <> DataRowState.Added Then Continue For
                If IsDBNull(r("qOrderID")) OrElse CStr(r("qOrderID")) = "" Then
                    n += 1
                    r("qOrderID") = "ORD" & n.ToString("000000")
                End If
                If IsDBNull(r("Status")) OrElse CStr(r("Status")) = "" Then r("Status") = "N"
            Next
            Handlers.ApplyRows(dt)
            c.SetOut("r_sErrMsg", "")
            Return True
        Catch ex As Exception
            c.SetOut("r_sErrMsg", ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The settlement date of a trade: the value date plus the fund's settlement lag in working
    ''' days (Saturday and Sunday skipped).
    ''' </summary>
    Public Function GetSettDate(ByVal c As OpCall) As Object
        Dim d As Date = CDate(c.Arg("v_dtValueDate")).Date
        Dim lag As Integer = CInt(OrdNum(Store.Scalar("SELECT SettlementLag FROM FundCalsavo WHERE qFundCode = @p0 COLLATE NOCASE", c.Str("v_sFundCode"))))
        While lag > 0
            d = d.AddDays(1)
            If d.DayOfWeek <> DayOfWeek.Saturday AndAlso d.DayOfWeek <> DayOfWeek.Sunday Then lag -= 1
        End While
        Return d
    End Function

    ''' <summary>
    ''' Units an account may still redeem from a fund: its unreversed unit transactions less the
    ''' redemptions of its orders of v_StatusList ("N|A") other than v_sOrderID; the value at the
    ''' fund's latest unit price up to the date.
    ''' </summary>
    Public Function GetCurrentUnitsValueforRedemption(ByVal c As OpCall) As Object
        Dim acc As String = c.Str("v_sAccount"), fund As String = c.Str("v_sFund")
        Dim units As Double = OrdNum(Store.Scalar("SELECT SUM(TranUnits) FROM UnitTrn WHERE qAccountCode = @p0 COLLATE NOCASE AND qFundCode = @p1 COLLATE NOCASE AND IFNULL(ReversalFlag, 0) = 0", acc, fund))
        Dim st As String() = c.Str("v_StatusList").Split("|"c)
        Dim values As New List(Of Object) From {acc, fund, c.Str("v_sOrderID")}
        values.AddRange(st)
        units -= OrdNum(Store.Scalar("SELECT SUM(OrderUnits) FROM UnitOrder WHERE qAccountCode = @p0 COLLATE NOCASE AND qFundCode = @p1 COLLATE NOCASE AND qTrnCode = 'UR' AND qOrderID <> @p2 AND Status IN (" &
                                     String.Join(", ", st.Select(Function(s, i) "@p" & (i + 3))) & ")", values.ToArray()))
        Dim price As Double = OrdNum(Store.Scalar("SELECT UnitPrice FROM UnitPricesTrn WHERE qFundCode = @p0 COLLATE NOCASE AND date(ValueDate) <= date(@p1) ORDER BY ValueDate DESC LIMIT 1", fund, CDate(c.Arg("v_dtAccDate"))))
        Dim dt As DataTable = CType(c.NewResult(), DataTable)
        If units > 0 Then dt.Rows.Add(units, Math.Round(CDec(units) * CDec(price), 2, MidpointRounding.AwayFromZero))
        Return dt
    End Function

    ''' <summary>
    ''' The fund's rules a trade breaks: a purchase under the minimum initial/additional investment,
    ''' a redemption of more units than held, or one leaving less than the fund's minimum balance.
    ''' </summary>
    Public Function ComplianceCheck(ByVal c As OpCall) As Object
        Dim fund As String = c.Str("v_sFundCode"), acc As String = c.Str("v_sAccountCode")
        Dim f As DataTable = Store.Query(New DataTable(), "SELECT * FROM FundCalsavo WHERE qFundCode = @p0 COLLATE NOCASE", fund)
        Dim held As Double = OrdNum(Store.Scalar("SELECT SUM(TranUnits) FROM UnitTrn WHERE qAccountCode = @p0 COLLATE NOCASE AND qFundCode = @p1 COLLATE NOCASE AND IFNULL(ReversalFlag, 0) = 0", acc, fund))
        Dim breaches As New List(Of String)
        If f.Rows.Count > 0 Then
            Dim fr As DataRow = f.Rows(0)
            Dim amount As Double = OrdNum(c.Arg("v_dAmount")), units As Double = OrdNum(c.Arg("v_dUnits"))
            Select Case UCase(c.Str("v_sTrnCode"))
                Case "UP", "SI"
                    Dim min As Double = If(held > 0, OrdNum(fr("MinAddInvAmt")), OrdNum(fr("MinInitInvAmt")))
                    If amount < min Then breaches.Add("Amount " & amount.ToString("N2") & " is below the fund's minimum investment " & min.ToString("N2"))
                Case Else
                    If units > held Then
                        breaches.Add("Units " & units & " exceed the units held " & held)
                    ElseIf held - units > 0 AndAlso held - units < OrdNum(fr("MinAccBalance")) Then
                        breaches.Add("Balance left " & (held - units) & " is below the fund's minimum balance " & OrdNum(fr("MinAccBalance")))
                    End If
            End Select
        End If
        Dim dt As DataTable = CType(c.NewResult(), DataTable)
        dt.Rows.Add(breaches.Count > 0, String.Join("|", breaches))
        Return dt
    End Function

    ''' <summary>
    ''' The unsettled (SettleFlag 0), unreversed unit transactions of v_sTrnCode ("DR|DI") of an
    ''' account/fund/agent ("%%": any) paid by v_dtDate, with the names of account, fund and agent,
    ''' the account's client and the agent's agency. The bank account is the trade's own (from its
    ''' order), else the account's (AccountCalsavo.BankAccountNo, which the order screen proposes);
    ''' the leading BankAccountNo fills the typed column, the one of T.* after it is left out.
    ''' </summary>
    Public Function GetUnsettleUnitTrn(ByVal c As OpCall) As Object
        Dim codes As String() = c.Str("v_sTrnCode").Split("|"c)
        Dim values As New List(Of Object) From {LikeAll(c.Str("v_sAccount")), LikeAll(c.Str("v_sFund")), LikeAll(c.Str("v_sAgent")), CDate(c.Arg("v_dtDate"))}
        values.AddRange(codes)
        Return QueryFull(c, "SELECT IFNULL(NULLIF(T.BankAccountNo, ''), A.BankAccountNo) AS BankAccountNo, T.*, A.AccountName, B.bank AS BankName, C.Salutation, C.Surname, " &
            "C.qJalraNexype, C.Firstname, C.OtherName, F.FundName, N.AgencyName, G.AgentName, G.Rank FROM UnitTrn T LEFT JOIN AccountCalsavo A ON A.qAccountCode = T.qAccountCode " &
            "LEFT JOIN ClientCalsavo C ON C.qClientCode = A.qClientCode LEFT JOIN BankAccountCalsavo B ON B.qBankAccount = IFNULL(NULLIF(T.BankAccountNo, ''), A.BankAccountNo) " &
            "LEFT JOIN FundCalsavo F ON F.qFundCode = T.qFundCode LEFT JOIN AgentCalsavo G ON G.qAgentCode = T.qAgentCode LEFT JOIN AgencyCalsavo N ON N.qAgencyCode = G.qAgencyCode " &
            "WHERE IFNULL(T.SettleFlag, 0) = 0 AND IFNULL(T.ReversalFlag, 0) = 0 AND T.qAccountCode LIKE @p0 AND T.qFundCode LIKE @p1 AND T.qAgentCode LIKE @p2 " &
            "AND date(T.PayDate) <= date(@p3) AND T.qTrnCode IN (" & String.Join(", ", codes.Select(Function(x, i) "@p" & (i + 4))) & ") ORDER BY T.qTranID", values.ToArray())
    End Function

    ''' <summary>A unit transaction by its ID (fields never set come back blank).</summary>
    Public Function GetUnitTrnbyTrnID(ByVal c As OpCall) As Object
        Return QueryFull(c, "SELECT * FROM UnitTrn WHERE qTranID = @p0", c.Str("v_sTrnID"))
    End Function

    ''' <summary>
    ''' The orders of the approval screen: fund/account/agent ("ALL": any) traded between the dates,
    ''' of status v_sStatus ("%": any), only those with a breach when v_sBreachFlag; "Select" unticked.
    ''' </summary>
    Public Function GetApprovalScreenView(ByVal c As OpCall) As Object
        Dim dt As DataTable = CType(c.NewResult(), DataTable)
        Dim sql As String = "SELECT 0 AS [Select], O.Status AS Pending, O.Status, O.qTrnCode AS TrnCode, O.qFundCode AS FundFrom, O.qAccountCode AS AccountFrom, " &
            "A.OriAccCode AS OriFrom, A.AccountName AS NameFrom, O.qAgentCode AS AgentFrom, A.qCompanyID, O.TradeDate, O.ExpSettleDate AS SettleDate, " &
            "O.OrderUnits AS Units, O.OrderPrice AS Prices, O.GrossProceed, O.NetProceed AS Amount, O.BankChargesAmt, O.UPFrCharAmt AS Charges, " &
            "O.UPFrCharRate AS SalesChargeRate, O.GSTAmount, O.FullRedemption, O.BankAccountNo, O.BreachFlag, O.BreachDesc, O.ApprovalRemarks, " &
            "O.SettleReconKey, O.Remarks, O.qOrderID AS qTranID, O.LastKeyInBy AS FirstName, IFNULL(O.BaseCommAmt, 0) + IFNULL(O.CpgCommAmt, 0) AS TotalComm " &
            "FROM UnitOrder O LEFT JOIN AccountCalsavo A ON A.qAccountCode = O.qAccountCode " &
            "WHERE O.qFundCode LIKE @p0 AND O.qAccountCode LIKE @p1 AND O.qAgentCode LIKE @p2 AND date(O.TradeDate) BETWEEN date(@p3) AND date(@p4) AND O.Status LIKE @p5"
        If CBool(c.Arg("v_sBreachFlag")) Then sql &= " AND IFNULL(O.BreachFlag, 0) <> 0"
        Return Store.Query(dt, sql & " ORDER BY O.qOrderID", {LikeAll(c.Str("v_sFundCode")), LikeAll(c.Str("v_sAccount")), LikeAll(c.Str("v_sAgent")),
            CDate(c.Arg("v_sStartDate")), CDate(c.Arg("v_sEndDate")), c.Str("v_sStatus")}, True)
    End Function

    ''' <summary>Approves (status A) the orders of the rows sent (qTranID), keeping their approval remarks.</summary>
    Public Function TransactionApproval(ByVal c As OpCall) As Object
        Return SetOrderStatus(c, "A")
    End Function

    ''' <summary>Rejects (status X) the orders of the rows sent.</summary>
    Public Function TransactionRejection(ByVal c As OpCall) As Object
        Return SetOrderStatus(c, "X")
    End Function

    Private Function SetOrderStatus(ByVal c As OpCall, ByVal status As String) As Object
        Dim dt As DataTable = c.Table()
        For Each r As DataRow In dt.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            Dim remarks As Object = If(dt.Columns.Contains("ApprovalRemarks"), r("ApprovalRemarks"), DBNull.Value)
            Store.Execute("UPDATE UnitOrder SET Status = @p0, ApprovalRemarks = @p1, LastApprovedBy = @p2, LastApprovedDate = @p3 WHERE qOrderID = @p4 AND Status = 'N'",
                          status, remarks, SecurityOps_User(), Now, CStr(r("qTranID")))
            r("Status") = status
        Next
        dt.AcceptChanges()
        c.SetOut("v_sDT", dt)
        Return Nothing
    End Function

    ''' <summary>
    ''' Stores the switch pads sent: a new pad without an ID takes the next "SW" number and waits
    ''' for approval on both sides (status/statusTo N) unless sent with a status.
    ''' </summary>
    Public Function UpdateSwitchPadwrk(ByVal c As OpCall) As Object
        Dim dt As DataTable = c.Table()
        Dim n As Integer = CInt(Store.Scalar("SELECT IFNULL(MAX(CAST(SUBSTR(qSwitchID, 3) AS INTEGER)), 0) FROM SwitchPadWrk WHERE qSwitchID LIKE 'SW%'"))
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Added Then Continue For
            If IsDBNull(r("qSwitchID")) OrElse CStr(r("qSwitchID")) = "" Then
                n += 1
                r("qSwitchID") = "SW" & n.ToString("000000")
            End If
            For Each col As String In {"status", "statusTo"}
                If IsDBNull(r(col)) OrElse CStr(r(col)) = "" Then r(col) = "N"
            Next
        Next
        Handlers.ApplyRows(dt)
        Return Nothing
    End Function

    ''' <summary>The switch pads of an accounting date (account/funds "%%": any), with the names of account and funds.</summary>
    Public Function GetSwitchpadview(ByVal c As OpCall) As Object
        Return SwitchPadView(c, "%")
    End Function

    ''' <summary>As GetSwitchpadview, of one status (of the switch-out side).</summary>
    Public Function GetSwitchpadviewwithStatus(ByVal c As OpCall) As Object
        Return SwitchPadView(c, c.Str("v_sStatus"))
    End Function

    Private Function SwitchPadView(ByVal c As OpCall, ByVal status As String) As Object
        Return QueryFull(c, "SELECT S.*, A.AccountName, FF.FundName AS FundFromName, FT.FundName AS FundToName FROM SwitchPadWrk S " &
            "LEFT JOIN AccountCalsavo A ON A.qAccountCode = S.qAccountCode LEFT JOIN FundCalsavo FF ON FF.qFundCode = S.qFundFrom " &
            "LEFT JOIN FundCalsavo FT ON FT.qFundCode = S.qFundTo WHERE S.qAccountCode LIKE @p0 AND S.qFundFrom LIKE @p1 AND S.qFundTo LIKE @p2 " &
            "AND date(S.AccDate) = date(@p3) AND S.status LIKE @p4 ORDER BY S.qSwitchID",
            LikeAll(c.Str("v_sAccount")), LikeAll(c.Str("v_sFundFrom")), LikeAll(c.Str("v_sFundTo")), CDate(c.Arg("v_dtAccDate")), status)
    End Function

    Private Function SecurityOps_User() As String
        Return "admin"
    End Function

End Module

Partial Public Module GeneralOps

    ''' <summary>
    ''' The campaign running on the trade date for the fund's and agent's commission categories and
    ''' the account's category (a campaign that names none fits all), or "".
    ''' </summary>
    Public Function GetActiveCampaignCode(ByVal c As OpCall) As Object
        Dim v As Object = Store.Scalar("SELECT C.qCampaignCode FROM CampaignCalsavo C WHERE date(C.StartDate) <= date(@p0) AND date(C.EndDate) >= date(@p0) " &
            "AND (IFNULL(C.qFundComCategory, '') = '' OR C.qFundComCategory = (SELECT qFundComCategory FROM FundCalsavo WHERE qFundCode = @p1)) " &
            "AND (IFNULL(C.qAgentComCategory, '') = '' OR C.qAgentComCategory = (SELECT qAgentComCategory FROM AgentCalsavo WHERE qAgentCode = @p2)) " &
            "AND (IFNULL(C.AccountCAT, '') = '' OR C.AccountCAT = (SELECT AccountCAT FROM AccountCalsavo WHERE qAccountCode = @p3)) ORDER BY C.qCampaignCode LIMIT 1",
            CDate(c.Arg("v_dtTradeDate")), c.Str("v_sFundCode"), c.Str("v_sAgentCode"), c.Str("v_sAccountCode"))
        Return If(v Is Nothing OrElse IsDBNull(v), "", CStr(v))
    End Function

    ''' <summary>
    ''' The charges of an order on the gross amount: the campaign parts at the stored campaign's
    ''' upfront and commission rates, the upfront charge at the rate sent when v_bOvr (no charge code
    ''' is stored: "0"), the base commission at the commission chart's rate (in percent) for the
    ''' fund's, agent's and account's categories and the agent's rank, GST from the tax rates
    ''' (UPF/USF, COMM) of the value date on each total. A sale ("S") carries the upfront charge sent
    ''' only (no campaign part, no commission) and its GST.
    ''' </summary>
    Public Function GetUnitOrderChargesDetails(ByVal c As OpCall) As Object
        Dim cp As DataTable = Store.Query(New DataTable(), "SELECT * FROM CampaignCalsavo WHERE qCampaignCode = @p0 COLLATE NOCASE", c.Str("v_sCampaign"))
        Dim gross As Double = CDbl(c.Arg("v_dGrossProceed"))
        Dim sell As Boolean = c.Str("v_sTranType") = "S"
        Dim rate As Double = If(CBool(c.Arg("v_bOvr")), CDbl(c.Arg("v_dOvrUpfrontRate")), 0)
        Dim cpgRate As Double = If(cp.Rows.Count > 0 AndAlso Not sell, TransactionOps_Num(cp.Rows(0)("upfrontRate")), 0)
        Dim cpgCommRate As Double = If(cp.Rows.Count > 0 AndAlso Not sell, TransactionOps_Num(cp.Rows(0)("CommissionRate")), 0)
        Dim ch As DataTable = Store.Query(New DataTable(), "SELECT H.CommRate FROM FundCalsavo F, AgentCalsavo G, AccountCalsavo A " &
            "LEFT JOIN CommChartCalsavo H ON H.qFundComCategory = F.qFundComCategory AND H.qAgentComCategory = G.qAgentComCategory AND H.AccountCAT = A.AccountCAT AND H.Rank = G.Rank " &
            "WHERE F.qFundCode = @p0 AND G.qAgentCode = @p1 AND A.qAccountCode = @p2", c.Str("v_sFund"), c.Str("v_sAgent"), c.Str("v_sAccountCode"))
        Dim noChart As Boolean = Not sell AndAlso (ch.Rows.Count = 0 OrElse IsDBNull(ch.Rows(0)("CommRate")))
        Dim commRate As Double = If(sell OrElse noChart, 0, TransactionOps_Num(ch.Rows(0)("CommRate")) / 100)
        ' The fund's upfront method 1 charges the rate on the amount left after the charges.
        Dim upfBase As Double = gross / If(TransactionOps_Num(Store.Scalar("SELECT UpFrontCalcMethod FROM FundCalsavo WHERE qFundCode = @p0 COLLATE NOCASE", c.Str("v_sFund"))) <> 0, 1 + rate + cpgRate, 1)
        Dim upf As Double = Math.Round(upfBase * rate, 2, MidpointRounding.AwayFromZero)
        Dim cpgUpf As Double = Math.Round(upfBase * cpgRate, 2, MidpointRounding.AwayFromZero)
        Dim cpgComm As Double = Math.Round(gross * cpgCommRate, 2, MidpointRounding.AwayFromZero)
        Dim comm As Double = Math.Round(gross * commRate, 2, MidpointRounding.AwayFromZero)
        Dim err As String = If(cp.Rows.Count = 0 AndAlso Not CBool(c.Arg("v_bOvr")), "No campaign " & c.Str("v_sCampaign") & " for fund " & c.Str("v_sFund"), "")
        If noChart Then err &= If(err = "", "", "; ") & "No commission chart rate for fund " & c.Str("v_sFund") & ", agent " & c.Str("v_sAgent") & " and account " & c.Str("v_sAccountCode")
        Dim d As Date = CDate(c.Arg("v_dtValueDate"))
        Dim dt As New DataTable("Charges")
        For Each n As String In {"ErrMsg", "ChargeCode"}
            dt.Columns.Add(n, GetType(String))
        Next
        For Each n As String In {"UpFrontAmount", "CpgUpFrontAmt", "UpfrontGST", "CommGST", "UpfrontRate", "CpgUpfrontRate", "CommAmount", "CpgCommAmt", "CommRate", "CpgCommRate"}
            dt.Columns.Add(n, GetType(Double))
        Next
        dt.Rows.Add(err, "0", upf, cpgUpf, Gst(If(sell, "USF", "UPF"), d, upf + cpgUpf), Gst("COMM", d, comm + cpgComm), rate, cpgRate, comm, cpgComm, commRate, cpgCommRate)
        Return dt
    End Function

    Private Function TransactionOps_Num(ByVal v As Object) As Double
        Return If(v Is Nothing OrElse IsDBNull(v), 0, CDbl(v))
    End Function

    Private Function Gst(ByVal code As String, ByVal d As Date, ByVal amount As Double) As Double
        Dim t As DataTable = Store.Query(New DataTable(), "SELECT Rate, Fix FROM aaAAATaxRateCalsavo WHERE qTaxCode = @p0 COLLATE NOCASE AND date(EffectiveDate) <= date(@p1) ORDER BY EffectiveDate DESC LIMIT 1", code, d)
        If t.Rows.Count = 0 OrElse amount = 0 Then Return 0
        Return Math.Round(amount * TransactionOps_Num(t.Rows(0)("Rate")), 2, MidpointRounding.AwayFromZero) + Math.Round(TransactionOps_Num(t.Rows(0)("Fix")), 2, MidpointRounding.AwayFromZero)
    End Function

End Module
