' Part of the stand-in for the application server (URServer): the AgentService operations of the
' agent and commission screens (agents, agent listing, ranks, commission charts, trailer
' commission, agent pairs, agent payment) that the generic rule cannot answer, worked out on the
' stored rows.

Partial Public Module AgentOps

    Public Function DeleteAgentSdfbyAgentCode(ByVal c As OpCall) As Object
        Return Store.Execute("DELETE FROM AgentCalsavo WHERE qAgentCode = @p0", c.Str("v_sAgent"))
    End Function

    ''' <summary>
    ''' The agents whose code is like v_sAgentCode, with their agency's name; as the listing's
    ''' procedure gives them, every value set (empty text, 0, 1900-01-01 where none is stored).
    ''' </summary>
    Public Function GetAgentListing(ByVal c As OpCall) As Object
        Dim dt As DataTable = CType(c.NewResult(), DataTable)
        Dim cols As New List(Of String)
        For Each col As DataColumn In dt.Columns
            Dim source As String = If(col.ColumnName = "AgencyName", "G.AgencyName", "A." & Store.Q(col.ColumnName))
            Dim empty As String = If(col.DataType Is GetType(String), "''", If(col.DataType Is GetType(Date), "'1900-01-01 00:00:00'", "0"))
            cols.Add("IFNULL(" & source & ", " & empty & ") AS " & Store.Q(col.ColumnName))
        Next
        Return Store.Query(dt, "SELECT " & String.Join(", ", cols) & " FROM AgentCalsavo A LEFT JOIN AgencyCalsavo G ON G.qAgencyCode = A.qAgencyCode " &
                           "WHERE A.qAgentCode LIKE @p0 ORDER BY A.qAgentCode", c.Str("v_sAgentCode"))
    End Function

    ''' <summary>
    ''' The agents' month-end accounts (AgentAccountHst) closed after v_dtLstCloseDate up to
    ''' v_dtCloseDate; the tax columns at the company's tax rate.
    ''' </summary>
    Public Function GetAgentAccountHist(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT H.qAgentCode AS AgentCode, H.closeDate, H.SaleVolume, H.SaleVolwComm, H.BaseComm, H.BaseComm * T.Rate AS BaseCommGST, " &
            "H.TrailerComm, H.TrailerComm * T.Rate AS TrailerCommGST, H.OverrideSaleComm, H.OverrideSaleComm * T.Rate AS OverrideSaleCommGST, " &
            "H.TotalCommEarn, H.CommGST, H.CommPaid, H.CommPaid * T.Rate AS CommGSTPaid " &
            "FROM AgentAccountHst H INNER JOIN AgentCalsavo A ON A.qAgentCode = H.qAgentCode, " &
            "(SELECT IFNULL(MAX(GSTRate), 0) / 100.0 AS Rate FROM GlobalCalsavo) T " &
            "WHERE H.closeDate > @p0 AND H.closeDate <= @p1 ORDER BY H.qAgentCode, H.closeDate",
            New Object() {CDate(c.Arg("v_dtLstCloseDate")), CDate(c.Arg("v_dtCloseDate"))}, True)
    End Function

    ''' <summary>The override commission each master agent earned on its sub agents' sales, per close date.</summary>
    Public Function GetAgentOverrideHst(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT M.qAgentCode AS Agentcode, M.qSubAgentCode AS SubAgentCode, H.closeDate AS CloseDate, H.SaleVolume AS SubAgentSales, " &
            "H.BaseComm AS SubAgentComm, H.BaseComm * IFNULL(M.OverrideRate, 0) / 100.0 AS OverrideComm, " &
            "H.BaseComm * IFNULL(M.OverrideRate, 0) / 100.0 * (SELECT IFNULL(MAX(GSTRate), 0) / 100.0 FROM GlobalCalsavo) AS OverrideCommGST " &
            "FROM MasterAgentHst M INNER JOIN AgentAccountHst H ON H.qAgentCode = M.qSubAgentCode AND H.closeDate = M.HistoryDate " &
            "INNER JOIN AgentCalsavo A ON A.qAgentCode = M.qAgentCode WHERE H.closeDate > @p0 AND H.closeDate <= @p1",
            New Object() {CDate(c.Arg("v_dtLstCloseDate")), CDate(c.Arg("v_dtCloseDAte"))}, True)
    End Function

    ''' <summary>The trailer commission of each agent per close date (from its month-end accounts).</summary>
    Public Function GetAgentTrailereHst(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT H.qAgentCode AS Agentcode, H.closeDate AS EndDate, H.TrailerComm, " &
            "H.TrailerComm * (SELECT IFNULL(MAX(GSTRate), 0) / 100.0 FROM GlobalCalsavo) AS TrailerCommGST " &
            "FROM AgentAccountHst H INNER JOIN AgentCalsavo A ON A.qAgentCode = H.qAgentCode " &
            "WHERE IFNULL(H.TrailerComm, 0) <> 0 AND H.closeDate > @p0 AND H.closeDate <= @p1",
            New Object() {CDate(c.Arg("v_dtLstCloseDate")), CDate(c.Arg("v_dtCloseDAte"))}, True)
    End Function

    ''' <summary>The trailer commission row of a fund and agent category, rank and effective date.</summary>
    Public Function GetTrailerCommByFundNAgentCommCat(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "qFundComCategory = @p0 COLLATE NOCASE AND qAgentComCategory = @p1 COLLATE NOCASE AND Rank = @p2 AND EffectiveDate = @p3",
                          c.Str("v_sFundCommCat"), c.Str("v_sAgentCommCat"), CInt(Val(c.Str("v_sRank"))), CDate(c.Arg("v_dtEffectiveDdate")).Date)
    End Function

    ''' <summary>The agent's place in the ranking: its upline above it and its sub agents below it.</summary>
    Public Function GetAgentRankingDetails(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT IFNULL(M.qAgentCode, '') AS AgentCode, IFNULL(M.AgentName, '') AS AgentName, IFNULL(M.Rank, 0) AS AgentRank, " &
            "S.qAgentCode AS SubAgentCode, S.AgentName AS SubAgentName, IFNULL(S.Rank, 0) AS SubAgentRank " &
            "FROM AgentCalsavo S LEFT JOIN AgentCalsavo M ON M.qAgentCode = S.Upline WHERE S.qAgentCode = @p0 COLLATE NOCASE OR S.Upline = @p0 COLLATE NOCASE " &
            "ORDER BY AgentRank, SubAgentRank", New Object() {c.Str("v_sAgent")}, True)
    End Function

    Public Function GetMasterAgentHst(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "HistoryDate = @p0 AND qAgentCode = @p1 COLLATE NOCASE AND qSubAgentCode = @p2 COLLATE NOCASE",
                          CDate(c.Arg("v_dtCloseDate")).Date, c.Str("v_sAgentCode"), c.Str("v_sSubAgentCode"))
    End Function

    ''' <summary>
    ''' Regenerates the agent pairs of a close date for the agents whose commission category is like
    ''' v_sAgentComCat: each agent with an upline is paired under it, with both ranks and the
    ''' override rate of their category's commission relationship (master rank, sub rank).
    ''' </summary>
    Public Function CreateAgentPair(ByVal c As OpCall) As Object
        Dim d As Date = CDate(c.Arg("v_stDate")).Date
        Dim cat As String = c.Str("v_sAgentComCat")
        Store.Execute("DELETE FROM MasterAgentHst WHERE HistoryDate = @p0 AND qSubAgentCode IN (SELECT qAgentCode FROM AgentCalsavo WHERE IFNULL(qAgentComCategory, '') LIKE @p1)", d, cat)
        Return Store.Execute(
            "INSERT INTO MasterAgentHst (HistoryDate, qAgentCode, qSubAgentCode, qLstLinkAgentCode, AgentRank, SubAgentRank, LstLinkAgentRank, OverrideRate, Status, startDate, LastKeyInBy, lastKeyInDate) " &
            "SELECT @p0, M.qAgentCode, S.qAgentCode, M.qAgentCode, M.Rank, S.Rank, M.Rank, IFNULL(R.OvrRate, 0), 'A', S.StartDate, 'system', datetime('now','localtime') " &
            "FROM AgentCalsavo S INNER JOIN AgentCalsavo M ON M.qAgentCode = S.Upline " &
            "LEFT JOIN CommRelationshipCalsavo R ON R.qAgentComCategory = S.qAgentComCategory AND R.MasterRank = M.Rank AND R.SubRank = S.Rank " &
            "WHERE IFNULL(S.qAgentComCategory, '') LIKE @p1", d, cat)
    End Function

    ''' <summary>
    ''' Adds to the commission chart the rows it lacks: one per fund commission category, agent
    ''' commission category, account category and rank (0 to 4), at rate 0; stored rates stay.
    ''' </summary>
    Public Function CreateAvailCommChart(ByVal c As OpCall) As Object
        Return Store.Execute(
            "INSERT INTO CommChartCalsavo (qFundComCategory, qAgentComCategory, AccountCAT, Rank, CommRate, LastKeyInBy, LastKeyInDate) " &
            "SELECT F.qFundComCategory, A.qAgentComCategory, C.AccountCAT, R.Rank, 0, 'system', datetime('now','localtime') " &
            "FROM FundComCategoryCalsavo F, AgentComCategoryCalsavo A, AccountCATCalsavo C, " &
            "(SELECT 0 AS Rank UNION SELECT 1 UNION SELECT 2 UNION SELECT 3 UNION SELECT 4) R " &
            "WHERE NOT EXISTS (SELECT 1 FROM CommChartCalsavo X WHERE X.qFundComCategory = F.qFundComCategory AND X.qAgentComCategory = A.qAgentComCategory " &
            "AND X.AccountCAT = C.AccountCAT AND X.Rank = R.Rank)")
    End Function

    ''' <summary>
    ''' The agents' commission of a close date from their month-end accounts: earned, paid so far
    ''' and outstanding; v_sAgentCode is a LIKE pattern.
    ''' </summary>
    Public Function GetAgentAccountSummary(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT H.qAgentCode AS AgentCode, A.AgentName, H.closeDate AS CloseDate, H.SaleVolume, H.BaseComm, H.TrailerComm, H.OverrideSaleComm, " &
            "H.TotalCommEarn, IFNULL(H.CommPaid, 0) AS CommPaid, H.TotalCommEarn - IFNULL(H.CommPaid, 0) AS Outstanding " &
            "FROM AgentAccountHst H INNER JOIN AgentCalsavo A ON A.qAgentCode = H.qAgentCode " &
            "WHERE H.closeDate = @p0 AND H.qAgentCode LIKE @p1 ORDER BY H.qAgentCode",
            New Object() {CDate(c.Arg("v_dtCloseDate")).Date, c.Str("v_sAgentCode")}, True)
    End Function

    ''' <summary>
    ''' Pays the outstanding commission of the close date of each agent sent (column AgentCode):
    ''' a payment row (Status P) and the month-end account marked paid.
    ''' </summary>
    Public Function AddAgentPayment(ByVal c As OpCall) As Object
        Dim close As Date = CDate(c.Arg("v_dtCloseDate")).Date
        For Each r As DataRow In c.Table().Rows
            Store.Execute("INSERT INTO AgentPaymentTrn (qAgentCode, CloseDate, PaymentDate, PaymentAmount, Reference, Status, LastKeyInBy, LastKeyInDate) " &
                          "SELECT qAgentCode, closeDate, @p2, TotalCommEarn - IFNULL(CommPaid, 0), '', 'P', 'system', datetime('now','localtime') " &
                          "FROM AgentAccountHst WHERE qAgentCode = @p0 AND closeDate = @p1 AND TotalCommEarn - IFNULL(CommPaid, 0) <> 0",
                          CStr(r("AgentCode")), close, CDate(c.Arg("v_dtPaymentDate")).Date)
            Store.Execute("UPDATE AgentAccountHst SET CommPaid = TotalCommEarn WHERE qAgentCode = @p0 AND closeDate = @p1", CStr(r("AgentCode")), close)
        Next
        Return Nothing
    End Function

    ''' <summary>Reverses the payments sent (qPaymentID): Status R with the date, the amount owed again.</summary>
    Public Function RevAgentPayment(ByVal c As OpCall) As Object
        For Each r As DataRow In c.Table().Rows
            Store.Execute("UPDATE AgentAccountHst SET CommPaid = IFNULL(CommPaid, 0) - (SELECT P.PaymentAmount FROM AgentPaymentTrn P WHERE P.qPaymentID = @p0) " &
                          "WHERE EXISTS (SELECT 1 FROM AgentPaymentTrn P WHERE P.qPaymentID = @p0 AND P.Status = 'P' AND P.qAgentCode = AgentAccountHst.qAgentCode " &
                          "AND P.CloseDate = AgentAccountHst.closeDate)", CInt(r("qPaymentID")))
            Store.Execute("UPDATE AgentPaymentTrn SET Status = 'R', RevDate = @p1 WHERE qPaymentID = @p0 AND Status = 'P'", CInt(r("qPaymentID")), CDate(c.Arg("v_dtRevDate")).Date)
        Next
        Return Nothing
    End Function

    ''' <summary>The payments of a close date of the agents like v_sAgentCode.</summary>
    Public Function GetAgentPaymentTran(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "qAgentCode LIKE @p0 AND CloseDate = @p1 ORDER BY qPaymentID",
                          c.Str("v_sAgentCode"), CDate(c.Arg("v_dtCloseDate")).Date)
    End Function

End Module

Partial Public Module TransactionOps

    ''' <summary>The unit transactions of the listed agents accounted after v_dtLstCloseDate up to v_dtCloseDate, with their fund's currency (fields left empty: blank).</summary>
    Public Function GetAgentTransaction(ByVal c As OpCall) As Object
        Return QueryFull(c,
            "SELECT T.qAgentCode AS AgentCode, CAST(strftime('%Y%m', T.AccDate) AS INTEGER) AS AccMonth, T.qFundCode AS FundCode, F.FundCurrency, " &
            "T.qAccountCode AS AccountCode, T.qTrnCode, T.TranUnits, T.TransCost, T.AccDate, T.TranrPrice AS TranPrice, T.GrossProceed, " &
            "T.UPFrCharRate, T.UPFrCharAmt, T.BaseCommRate, T.BaseCommAmt, T.BankChargesAmt, T.GSTAmount, T.NetProceed, T.ReversalFlag, T.ServiceFee, " &
            "T.BaseCommAmt * (SELECT IFNULL(MAX(GSTRate), 0) / 100.0 FROM GlobalCalsavo) AS CommGST " &
            "FROM UnitTrn T INNER JOIN AgentCalsavo A ON A.qAgentCode = T.qAgentCode LEFT JOIN FundCalsavo F ON F.qFundCode = T.qFundCode " &
            "WHERE T.AccDate > @p0 AND T.AccDate <= @p1 ORDER BY T.AccDate", CDate(c.Arg("v_dtLstCloseDate")), CDate(c.Arg("v_dtCloseDate")))
    End Function

End Module
