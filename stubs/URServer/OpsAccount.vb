' Part of the stand-in for the application server (URServer): AccountingService operations of the
' account and client screens whose names the generic rule does not read.
Partial Public Module AccountOps

    ''' <summary>The attachments stored for an account.</summary>
    Public Function AccountCalsavoAttachments_Get(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "qAccountCode = @p0 COLLATE NOCASE", c.Str("qAccountCode"))
    End Function

    ''' <summary>Applies the attachment rows sent (added, changed, removed).</summary>
    Public Function AccountCalsavoAttachments_Update(ByVal c As OpCall) As Object
        Handlers.ApplyRows(c.Table())
        Return Nothing
    End Function

    ''' <summary>
    ''' Each account's holding per agent and fund at every closing date (ClosingDateHst) from
    ''' v_dtStartDate to v_dtEndDate: units and cost of its unreversed unit transactions dealt by
    ''' then, valued at the fund's last unit price by then.
    ''' </summary>
    Public Function Getv_AccountbyFundHstbyHistoryDate(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT T.qAccountCode AS AccountCode, T.qAgentCode AS AgentCode, T.qFundCode AS FundCode, SUM(T.TranUnits) AS Units, SUM(T.TransCost) AS Cost, " &
            "SUM(T.TranUnits) * IFNULL((SELECT P.UnitPrice FROM UnitPricesTrn P WHERE P.qFundCode = T.qFundCode AND date(P.ValueDate) <= date(H.ClosingDate) ORDER BY P.ValueDate DESC LIMIT 1), 0) AS Value, " &
            "H.ClosingDate AS CloseDate FROM ClosingDateHst H INNER JOIN UnitTrn T ON date(T.AccDate) <= date(H.ClosingDate) AND IFNULL(T.ReversalFlag, 0) = 0 " &
            "WHERE date(H.ClosingDate) BETWEEN date(@p0) AND date(@p1) GROUP BY H.ClosingDate, T.qAccountCode, T.qAgentCode, T.qFundCode " &
            "HAVING SUM(T.TranUnits) <> 0 ORDER BY T.qAccountCode, H.ClosingDate, T.qFundCode", CDate(c.Arg("v_dtStartDate")), CDate(c.Arg("v_dtEndDate")))
    End Function

    ''' <summary>Every account with the details of its client and its bank account.</summary>
    Public Function Getv_AccountClient(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT A.qAccountCode AS AccountCode, A.BankAccountNo, A.AccountName AS AccName, C.Surname, C.Firstname, C.OtherName, C.Mobile, C.Email, C.MailingAddress " &
            "FROM AccountCalsavo A LEFT JOIN ClientCalsavo C ON C.qClientCode = A.qClientCode ORDER BY A.qAccountCode", New Object() {}, True)
    End Function

    ''' <summary>
    ''' The holdings of an account, fund and agent ("%%": all) now: units and cost of the unreversed
    ''' unit transactions, valued at the fund's last unit price.
    ''' </summary>
    Public Function GetTodayAccountbyFundHolding(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT T.qAccountCode, T.qFundCode, T.qAgentCode, SUM(T.TranUnits) AS Units, SUM(T.TransCost) AS Cost, " &
            "SUM(T.TranUnits) * IFNULL((SELECT P.UnitPrice FROM UnitPricesTrn P WHERE P.qFundCode = T.qFundCode ORDER BY P.ValueDate DESC LIMIT 1), 0) AS Value " &
            "FROM UnitTrn T WHERE T.qAccountCode LIKE @p0 AND T.qFundCode LIKE @p1 AND IFNULL(T.qAgentCode, '') LIKE @p2 AND IFNULL(T.ReversalFlag, 0) = 0 " &
            "GROUP BY T.qAccountCode, T.qFundCode, T.qAgentCode HAVING SUM(T.TranUnits) <> 0 ORDER BY T.qFundCode",
            New Object() {c.Str("v_sAccount"), c.Str("v_sFund"), c.Str("v_sAgent")}, True)
    End Function

    ''' <summary>
    ''' Opens the accounts of the stored EPF account openings not loaded yet: the member becomes a
    ''' client (coded by the IC number) and the EPF account an active EPF account under the company;
    ''' codes already stored are left as they are. The openings are marked loaded by the user.
    ''' </summary>
    Public Function EPF_LoadAccount(ByVal c As OpCall) As Object
        Dim user As String = c.Str("userId")
        Store.Execute("INSERT INTO ClientCalsavo (qClientCode, Surname, ICNumber, ClientStatus, qCompanyID, LastKeyInBy, LastKeyInDate) " &
            "SELECT DISTINCT P.ICNumber, P.MemberName, P.ICNumber, 'A', (SELECT qCompanyID FROM GlobalCalsavo LIMIT 1), @p0, @p1 FROM EPF_AccountOpening_Pending P " &
            "WHERE P.LoadedDate IS NULL AND IFNULL(P.ICNumber, '') <> '' AND NOT EXISTS (SELECT 1 FROM ClientCalsavo C WHERE C.qClientCode = P.ICNumber)", user, Now)
        ' The fields an opening does not give are blank, as the account's typed row needs them.
        Store.Execute("INSERT INTO AccountCalsavo (qAccountCode, qClientCode, qClientAddressCode, qAgentCode, AccountName, EPFFlag, EPFInvestmentCode, " &
            "AccountRegDate, InceptionDate, Status, DormantAlert, JointFlag, WholesaleFlag, qCompanyID, LastKeyInBy, LastKeyInDate, LastApprovedBy, LastApprovedDate, " &
            "AccountCAT, OriAccCode, BankAccountNo, BankAccountNo2, DistBankAccNo1, DistBankAccNo2, IndividualInstitutionRank, DistributionChannel, SignatoryMethod, " &
            "NetWorthMillion, TimeHorizon, RiskAppetite, Cashflow, RegularPaymentMode, RegularPaymentDate, RegularPaymentAmount, RegularWDLDate, RegularWDLAmt, RegularWDL, Frequency) " &
            "SELECT DISTINCT P.EPFAccountNo, P.ICNumber, P.ICNumber, P.qAgentCode, P.MemberName, 1, P.EPFInvestmentCode, P.OpeningDate, P.OpeningDate, 'Ac', 'Ne', 0, 0, " &
            "(SELECT qCompanyID FROM GlobalCalsavo LIMIT 1), @p0, @p1, @p0, @p1, '', '', '', '', '', '', '', '', '', '', '', '', '', 0, P.OpeningDate, 0, P.OpeningDate, 0, 0, 0 " &
            "FROM EPF_AccountOpening_Pending P " &
            "WHERE P.LoadedDate IS NULL AND IFNULL(P.EPFAccountNo, '') <> '' AND NOT EXISTS (SELECT 1 FROM AccountCalsavo A WHERE A.qAccountCode = P.EPFAccountNo)", user, Now)
        Store.Execute("UPDATE EPF_AccountOpening_Pending SET LoadedBy = @p0, LoadedDate = @p1 WHERE LoadedDate IS NULL", user, Now)
        Return Nothing
    End Function

End Module

Partial Public Module TransactionOps

    ''' <summary>
    ''' The unit transactions of an account, fund and agent ("%%": all) with the account's names, as
    ''' dealt; fields left empty take a blank value (QueryFull of OpsOrder).
    ''' </summary>
    Public Function GetDetailsByFundAccountAgent(ByVal c As OpCall) As Object
        Return QueryFull(c,
            "SELECT T.*, A.AccountName, A.OriAccCode FROM UnitTrn T LEFT JOIN AccountCalsavo A ON A.qAccountCode = T.qAccountCode " &
            "WHERE T.qAccountCode LIKE @p0 AND T.qFundCode LIKE @p1 AND IFNULL(T.qAgentCode, '') LIKE @p2 ORDER BY T.AccDate, T.ValueDate, T.qTranID",
            c.Str("v_sAccount"), c.Str("v_sFund"), c.Str("v_sAgent"))
    End Function

End Module
