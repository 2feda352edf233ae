Imports CalteNia

Partial Public Class UcRPSimpleSettlement

    ''' <summary>
    ''' Settles the transactions of the list ("qTranID,GrossProceed,SettleBankAcc" per entry): each
    ''' takes SettleFlag 1 and the settlement date as its pay date.
    ''' </summary>
    Private Sub UpdateSettlementTrnbyTrnID(ByVal v_CheckedList() As String, ByVal v_iCount As Integer, ByVal v_dtSettle As Date)
        For i As Integer = 0 To v_iCount - 1
            Dim dtTrn As RS_TransactionService.dsTransaction.UnitTrnDataTable = URServices.TransactionService.GetUnitTrnbyTrnID(v_CheckedList(i).Split(","c)(0))
            If dtTrn.Rows.Count = 0 Then Continue For
            dtTrn.Rows(0)("SettleFlag") = 1
            dtTrn.Rows(0)("PayDate") = v_dtSettle
            If txtPayRef.Text <> "" Then dtTrn.Rows(0)("SettleReconKey") = txtPayRef.Text
            URServices.TransactionService.UpdateUnitTrn(dtTrn)
        Next
    End Sub

    ''' <summary>
    ''' The settled (SettleFlag 1), unreversed DR/DI trades of the account/fund/agent filters whose
    ''' settlement date (pay date) is the chosen one.
    ''' </summary>
    Private Function GetSettledUnitTrn() As DataTable
        Dim dtTrn As DataTable = URServices.TransactionService.GetTrnsByFundAccountAgent(IIf(cmbAccountCode.EditValue = "", "%%", cmbAccountCode.EditValue),
                                        IIf(cmbFundCode.EditValue = "", "%%", cmbFundCode.EditValue), IIf(cmbAgentCode.Text = "", "%%", cmbAgentCode.Text))
        Dim dtSettled As DataTable = dtTrn.Clone
        For Each dr As DataRow In dtTrn.Select("SettleFlag = 1 AND ISNULL(ReversalFlag, 0) = 0 AND qTrnCode IN ('DR', 'DI')")
            If CDate(dr("PayDate")).Date = dtpSettleDate.DateTime.Date Then dtSettled.ImportRow(dr)
        Next
        Return dtSettled
    End Function

    ''' <summary>Takes back the settlement of a trade: it is unsettled (SettleFlag 0) again.</summary>
    Private Sub ReverseSettlementTrnbyTrnID(ByVal v_sTranID As String)
        Dim dtTrn As RS_TransactionService.dsTransaction.UnitTrnDataTable = URServices.TransactionService.GetUnitTrnbyTrnID(v_sTranID)
        If dtTrn.Rows.Count = 0 Then Exit Sub
        dtTrn.Rows(0)("SettleFlag") = 0
        URServices.TransactionService.UpdateUnitTrn(dtTrn)
    End Sub

End Class
