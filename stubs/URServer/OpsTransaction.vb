' Part of the stand-in for the application server (URServer): the operations of the edit and
' reversal, units transfer and transaction batching screens, on the stored unit transactions
' (UnitTrn), orders (UnitOrder), switch pads (SwitchPadWrk) and transfer pads (TransferPad).
' A reversed (or cancelled) transaction keeps ReversalFlag 1 beside its opposite transaction
' (same flag), so holdings, which count the unreversed ones, leave both out.
' Pad and order status: N new, A approved (batched), X rejected, C cancelled, U processed.

Partial Public Module TransactionOps

    Private Const TrnFilter As String = "qTrnCode LIKE @p0 AND date(AccDate) BETWEEN date(@p1) AND date(@p2) AND qAccountCode LIKE @p3 " &
        "AND IFNULL(qAgentCode, '') LIKE @p4 AND qFundCode LIKE @p5 AND IFNULL(ReversalFlag, 0) = 0 ORDER BY qTranID"

    Private Function TrnFilterValues(ByVal c As OpCall) As Object()
        Return {LikeAll(c.Str("v_sTrnCode")), CDate(c.Arg("v_dtAccDate")), CDate(c.Arg("v_dtEndDate")), LikeAll(c.Str("v_sAccount")), LikeAll(c.Str("sAgent")), LikeAll(c.Str("v_sFund"))}
    End Function

    ''' <summary>The unreversed unit transactions of a trn code, account, agent and fund ("ALL": any) booked between two dates.</summary>
    Public Function GetUnitTrnForEditingScreen(ByVal c As OpCall) As Object
        Return QueryFull(c, "SELECT * FROM UnitTrn WHERE " & TrnFilter, TrnFilterValues(c))
    End Function

    ''' <summary>The same transactions in the reversal view's columns, unticked (sCheck N).</summary>
    Public Function GetUnitTrnReversalView(ByVal c As OpCall) As Object
        Return QueryFull(c, "SELECT qTranID AS TranID, qOrderID AS OrderID, qTrnCode AS TrnCode, qAccountCode AS AccountCode, qAgentCode AS AgentCode, " &
            "qFundCode AS FundCode, 'N' AS sCheck, * FROM UnitTrn WHERE " & TrnFilter, TrnFilterValues(c))
    End Function

    ''' <summary>Stores the fields changed in the rows sent; a reversed transaction is refused in ErrMsg.</summary>
    Public Function EditUnitTrn(ByVal c As OpCall) As Object
        Dim errors As New List(Of String)
        For Each r As DataRow In c.Table().Rows
            If r.RowState <> DataRowState.Modified Then Continue For
            Dim id As String = CStr(r("qTranID"))
            If CInt(OrdNum(Store.Scalar("SELECT ReversalFlag FROM UnitTrn WHERE qTranID = @p0", id))) <> 0 Then
                errors.Add("Transaction " & id & " is reversed and cannot be edited.")
                Continue For
            End If
            For Each col As DataColumn In r.Table.Columns
                If col.ColumnName = "qTranID" OrElse Not Store.Columns("UnitTrn").Contains(col.ColumnName) OrElse Equals(r(col), r(col, DataRowVersion.Original)) Then Continue For
                Store.Execute("UPDATE UnitTrn SET " & Store.Q(col.ColumnName) & " = @p0 WHERE qTranID = @p1", If(IsDBNull(r(col)), Nothing, r(col)), id)
            Next
            Store.Execute("UPDATE UnitTrn SET LastKeyInBy = @p0, LastKeyInDate = @p1 WHERE qTranID = @p2", SecurityOps_User(), Now, id)
        Next
        c.SetOut("ErrMsg", String.Join(" ", errors))
        Return errors.Count = 0
    End Function

    ''' <summary>Reverses a transaction on v_dtRevDate: see Reverse.</summary>
    Public Function ReverseUnitTrn(ByVal c As OpCall) As Object
        Dim msg As String = ""
        Dim ok As Boolean = Reverse(c.Str("v_sTrnID"), CDate(c.Arg("v_dtRevDate")), Nothing, msg)
        c.SetOut("ErrMsg", msg)
        Return ok
    End Function

    ''' <summary>Cancels the transactions sent (TranID) on v_dtCancelDate at their EffectiveCancelPrice (else their own price).</summary>
    Public Function CancelUnitTrn(ByVal c As OpCall) As Object
        Dim errors As New List(Of String)
        For Each r As DataRow In c.Table().Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            Dim price As Double = If(r.Table.Columns.Contains("EffectiveCancelPrice"), OrdNum(r("EffectiveCancelPrice")), 0)
            Dim msg As String = ""
            If Not Reverse(CStr(r("TranID")), CDate(c.Arg("v_dtCancelDate")), If(price > 0, price, CType(Nothing, Double?)), msg) Then errors.Add(msg)
        Next
        c.SetOut("ErrMsg", String.Join(" ", errors))
        Return errors.Count = 0
    End Function

    ''' <summary>
    ''' Books the opposite of a transaction (ID + "R", or + "C" when cancelled at a price): its units,
    ''' cost and amounts negated, accounted on the given date; both keep ReversalFlag 1, RevDate and
    ''' RevBy. Refused (False, msg) when the transaction is unknown, already reversed, or the date
    ''' falls before its accounting date.
    ''' </summary>
    Private Function Reverse(ByVal id As String, ByVal revDate As Date, ByVal cancelPrice As Double?, ByRef msg As String) As Boolean
        Dim dt As DataTable = Store.Query(New DataTable("UnitTrn"), "SELECT * FROM UnitTrn WHERE qTranID = @p0", id)
        If dt.Rows.Count = 0 Then
            msg = "Transaction " & id & " does not exist."
            Return False
        End If
        Dim o As DataRow = dt.Rows(0)
        If OrdNum(o("ReversalFlag")) <> 0 Then
            msg = "Transaction " & id & " is already reversed."
            Return False
        End If
        If revDate.Date < CDate(o("AccDate")).Date Then
            msg = "Transaction " & id & ": the reversal date is before its accounting date."
            Return False
        End If
        Dim r As DataRow = dt.NewRow()
        r.ItemArray = o.ItemArray
        r("qTranID") = id & If(cancelPrice Is Nothing, "R", "C")
        For Each n As String In {"TransCost", "TranUnits", "GrossProceed", "UPFrCharAmt", "GSTAmount", "BaseCommAmt", "BankChargesAmt", "CpgUpFrAmt", "CpgCommAmt",
                                 "UpfrontRebate", "CommAdj", "NetProceed", "ServiceFee"}
            If Not IsDBNull(o(n)) Then r(n) = -CDbl(o(n))
        Next
        If cancelPrice IsNot Nothing Then
            r("TranrPrice") = cancelPrice.Value
            r("EffectiveCancelPrice") = cancelPrice.Value
            r("GrossProceed") = -Math.Sign(OrdNum(o("TranUnits"))) * Math.Round(CDec(Math.Abs(OrdNum(o("TranUnits")))) * CDec(cancelPrice.Value), 2, MidpointRounding.AwayFromZero)
            r("NetProceed") = r("GrossProceed")
            o("EffectiveCancelPrice") = cancelPrice.Value
        End If
        r("AccDate") = revDate.Date
        For Each x As DataRow In {o, r}
            x("ReversalFlag") = 1
            x("RevDate") = revDate.Date
            x("RevBy") = SecurityOps_User()
            x("LastKeyInBy") = SecurityOps_User()
            x("LastKeyInDate") = Now
        Next
        dt.Rows.Add(r)
        r("CumUnits") = OrdNum(Store.Scalar("SELECT SUM(TranUnits) FROM UnitTrn WHERE qAccountCode = @p0 AND qFundCode = @p1 AND IFNULL(ReversalFlag, 0) = 0 AND qTranID <> @p2",
                                            o("qAccountCode"), o("qFundCode"), id))
        Store.Apply(dt)
        Return True
    End Function

    ''' <summary>The orders of an account, fund and agent ("ALL": any) traded on a date, of status v_sStatus ("%%": any).</summary>
    Public Function GetOrdersbyAccFundAgentTradeDateStatus(ByVal c As OpCall) As Object
        Return QueryFull(c, "SELECT * FROM UnitOrder WHERE qAccountCode LIKE @p0 AND qFundCode LIKE @p1 AND qAgentCode LIKE @p2 AND date(TradeDate) = date(@p3) " &
            "AND Status LIKE @p4 ORDER BY qOrderID", LikeAll(c.Str("v_sAccount")), LikeAll(c.Str("v_sFund")), LikeAll(c.Str("v_sAgent")), CDate(c.Arg("v_dtTradeDate")), LikeAll(c.Str("v_sStatus")))
    End Function

    ''' <summary>The transfer pads of a fund, account (from or to) and agent ("ALL": any) of an accounting date, of status v_sStatus ("%%": any).</summary>
    Public Function GetTransferPadByFundAccountAgentAccDateStatus(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable), "SELECT * FROM TransferPad WHERE qFundCode LIKE @p0 AND (AccountFrom LIKE @p1 OR AccountTo LIKE @p1) " &
            "AND IFNULL(AgentFrom, '') LIKE @p2 AND date(AccDate) = date(@p3) AND status LIKE @p4 ORDER BY qTranID",
            LikeAll(c.Str("v_sFundCode")), LikeAll(c.Str("v_sAccount")), LikeAll(c.Str("v_sAgent")), CDate(c.Arg("v_sAccDate")), LikeAll(c.Str("v_sStatus")))
    End Function

    ''' <summary>
    ''' Sets the status and payment reference (SettleReconKey) of the orders (v_sType O), switch pads
    ''' (S: both legs) or transfer pads (T) whose IDs v_sIDList names ("a|b"); processed ones (U) stay.
    ''' </summary>
    Public Function UpdateOrderSwitchTransferStatusbyIDArray(ByVal c As OpCall) As Object
        Dim sql As String
        Select Case UCase(c.Str("v_sType"))
            Case "O" : sql = "UPDATE UnitOrder SET Status = @p0, SettleReconKey = @p1, LastApprovedBy = @p2, LastApprovedDate = @p3 WHERE qOrderID = @p4 AND Status <> 'U'"
            Case "S" : sql = "UPDATE SwitchPadWrk SET status = @p0, statusTo = @p0, SettleReconKey = @p1, LastApprovedBy = @p2, LastApprovedDate = @p3 WHERE qSwitchID = @p4 AND status <> 'U'"
            Case "T" : sql = "UPDATE TransferPad SET status = @p0, SettleReconKey = @p1, LastApprovedBy = @p2, LastApprovedDate = @p3 WHERE qTranID = @p4 AND status <> 'U'"
            Case Else : Throw Rule("Unknown transaction type " & c.Str("v_sType"))
        End Select
        For Each id As String In c.Str("v_sIDList").Split("|"c).Where(Function(x) x <> "")
            Store.Execute(sql, c.Str("v_sStatus"), c.Str("v_sPaymentReference"), SecurityOps_User(), Now, id)
        Next
        Return Nothing
    End Function

End Module
