Partial Public Class FormUnitRegMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Every ribbon handler here builds a new control on each click and passes it to FormHome.AddUC
    ''' with the caption shown to the user. The Try wraps both the constructor and AddUC, so an
    ''' exception from either goes to the shared handler instead of leaving the click event.
    ''' </summary>
    Private Sub BBIMonthEndProcess_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIMonthEndProcess.ItemClick
        Try
            Dim _Uc As New UcHomeMonthEndBatchProcess
            ' The caption is the only text tying this button to the tab it opens.
            FormHome.AddUC(_Uc, "Month End Process")
        Catch ex As Exception
            ' The Catch passes the exception to ModExceptionHandler with an empty second argument
            ' and does not rethrow it.
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBIUnitsTransfer_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIUnitsTransfer.ItemClick
        Try
            ' Units Transfer opens UCHomeUnitsTransferNew, under the same caption-and-AddUC
            ' pattern as the other tabs.
            Dim _Uc As New UCHomeUnitsTransferNew
            FormHome.AddUC(_Uc, "Units Transfer")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBITransferringProcess_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBITransferringProcess.ItemClick
        Try
            ' Each click constructs a fresh Transferring Process control, so nothing is kept from
            ' an earlier one.
            Dim _Uc As New UCHomeTransferringProcess
            FormHome.AddUC(_Uc, "Transferring Process")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBIAgentPair_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAgentPair.ItemClick
        Try
            Dim _Uc As New UcHomeMasterAgentHst
            FormHome.AddUC(_Uc, "Agent Pair")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBIAccountUpload_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAccountUpload.ItemClick
        Try
            Dim _Uc As New UcHomeCALSAVOAccountUpload
            FormHome.AddUC(_Uc, "Account Upload Screen")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBITransactionCode_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBITransactionCode.ItemClick
        Try
            Dim _Uc As New UcHomeCALSAVOTransactionCode
            FormHome.AddUC(_Uc, "Transaction Code")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try

    End Sub

    Private Sub BBIEmailSettingCalsavo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIEmailSettingCalsavo.ItemClick
        Try
            Dim _Uc As New UcHomeCALSAVOEmailSetting
            FormHome.AddUC(_Uc, "Email Setting CALSAVO")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBICurrencyRate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBICurrencyRate.ItemClick
        Try
            Dim _Uc As New UcHomeCALSAVOCurrencyRate
            FormHome.AddUC(_Uc, "Currency Rate CALSAVO")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBIAttribute_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAttribute.ItemClick
        ' No Try surrounds these two calls, so an exception from the constructor or AddUC
        ' propagates out of the click event.
        Dim _Uc As New UcHomeCALSAVOAttribute
        FormHome.AddUC(_Uc, "Attribute CALSAVO")
    End Sub

    Private Sub BBIEnquiry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIEnquiry.ItemClick
        ' Like Attribute, the Enquiry handler has no Try, so errors leave the click event
        ' unhandled here.
        Dim _Uc As New UCHomeEnquiry
        FormHome.AddUC(_Uc, "Enquiry Screen")
    End Sub

    Private Sub BBIProcessSequence_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIProcessSequence.ItemClick
        ' This screen opens modally through ShowDialog rather than as a tab. The ribbon window
        ' stays blocked until the dialog closes.
        Using _FrmProcessSeq As New FormCALSAVOProcessSequence
            ' The Using block disposes of the dialog after ShowDialog returns. No Try surrounds
            ' it, so an exception from the constructor or the dialog leaves this handler.
            _FrmProcessSeq.ShowDialog()
        End Using
    End Sub

    Private Sub BBIIntegration_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIIntegration.ItemClick
        Try
            ' Integration Process follows the wrapped pattern, so its errors stay inside the
            ' handler.
            Dim _Uc As New UcHomeIntegration
            FormHome.AddUC(_Uc, "Integration Process")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBIFundGrp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIFundGrp.ItemClick
        Try
            ' The Fund Group screen's control is built on each click and shown under the caption
            ' Fund Group CALSAVO.
            Dim _Uc As New UcHomeCALSAVOFundGrp
            FormHome.AddUC(_Uc, "Fund Group CALSAVO")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBIPerfFeeEqualisation_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIPerfFeeEqualisation.ItemClick
        Try
            ' Performance Fee Equalisation follows the same wrapped pattern as the handlers above.
            Dim _Uc As New UcHomePerfFeeEqualisation
            FormHome.AddUC(_Uc, "Performance Fee Equalisation")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBIEmailActivityLog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIEmailActivityLog.ItemClick
        Try
            Dim _Uc As New UcEmailLog
            ' The email log is added through FormReport, not FormHome like every other screen in
            ' this class.
            FormReport.AddUC(_Uc, "Email Activity Log")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBITransactionBatching_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBITransactionBatching.ItemClick
        Try
            ' Transaction Batching opens UCHomeAssignBatchID, so the caption and the control name
            ' differ.
            Dim _Uc As New UCHomeAssignBatchID
            FormHome.AddUC(_Uc, "Transaction Batching")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBITaxRate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBITaxRate.ItemClick
        Try
            ' The tax rate screen is the last handler here and follows the same pattern of
            ' construct, add with caption, and catch.
            Dim _Uc As New UcHomeCALSAVOTaxRate
            FormHome.AddUC(_Uc, "Tax Rate CALSAVO")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub
End Class
