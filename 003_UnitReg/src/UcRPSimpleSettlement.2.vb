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

End Class
