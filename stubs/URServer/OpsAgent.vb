' Part of the stand-in for the application server (URServer): the AgentService operations of the
' agent and commission screens (agents, agent listing, ranks, commission charts, trailer
' commission, agent pairs, agent payment) that the generic rule cannot answer, worked out on the
' stored rows.

Partial Public Module AgentOps

    Public Function DeleteAgentSdfbyAgentCode(ByVal c As OpCall) As Object
        Return Store.Execute("DELETE FROM AgentCalsavo WHERE qAgentCode = @p0", c.Str("v_sAgent"))
    End Function

    ''' <summary>History rows: the store numbers them (the client's Id is a placeholder).</summary>
    Public Function UpdateAgentCalsavoHst(ByVal c As OpCall) As Object
        Dim dt As DataTable = c.Table()
        dt.Constraints.Clear()
        dt.PrimaryKey = Nothing
        If dt.Columns.Contains("Id") Then dt.Columns.Remove("Id")
        Return Handlers.ApplyRows(dt)
    End Function

    ''' <summary>The agents whose code is like v_sAgentCode, with their agency's name.</summary>
    Public Function GetAgentListing(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT A.*, G.AgencyName FROM AgentCalsavo A LEFT JOIN AgencyCalsavo G ON G.qAgencyCode = A.qAgencyCode WHERE A.qAgentCode LIKE @p0 ORDER BY A.qAgentCode",
            c.Str("v_sAgentCode"))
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

End Module

Partial Public Module TransactionOps

    ''' <summary>The unit transactions of the listed agents accounted after v_dtLstCloseDate up to v_dtCloseDate.</summary>
    Public Function GetAgentTransaction(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT T.qAgentCode AS AgentCode, CAST(strftime('%Y%m', T.AccDate) AS INTEGER) AS AccMonth, T.qFundCode AS FundCode, " &
            "T.qAccountCode AS AccountCode, T.qTrnCode, T.TranUnits, T.TransCost, T.AccDate, T.TranrPrice AS TranPrice, T.GrossProceed, " &
            "T.UPFrCharRate, T.UPFrCharAmt, T.BaseCommRate, T.BaseCommAmt, T.BankChargesAmt, T.GSTAmount, T.NetProceed, T.ReversalFlag, T.ServiceFee, " &
            "T.BaseCommAmt * (SELECT IFNULL(MAX(GSTRate), 0) / 100.0 FROM GlobalCalsavo) AS CommGST " &
            "FROM UnitTrn T INNER JOIN AgentCalsavo A ON A.qAgentCode = T.qAgentCode WHERE T.AccDate > @p0 AND T.AccDate <= @p1 ORDER BY T.AccDate",
            New Object() {CDate(c.Arg("v_dtLstCloseDate")), CDate(c.Arg("v_dtCloseDate"))}, True)
    End Function

End Module
