' Builds the home screen and fills its header labels from the global sequence view. The
' constructor runs InitializeComponent before RefreshMain so the labels exist, and RefreshMain can
' be called again to reload them.
Imports CalteNia
Imports System.Transactions
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class UcHomeMain
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        RefreshMain()

    End Sub

    Public Sub RefreshMain()

        Dim vdtSeq As RS_UtilitiesService.dsCommonCalsavo.v_GlobalSequenceDataTable
        vdtSeq = New RS_UtilitiesService.dsCommonCalsavo.v_GlobalSequenceDataTable
        vdtSeq = URServices.UtilitiesService.GetGlobalSequenceView
        ' With several rows the labels keep the last row's values, and with none they keep their
        ' previous text.
        For Each vdr As RS_UtilitiesService.dsCommonCalsavo.v_GlobalSequenceRow In vdtSeq
            lblCompanyName.Text = vdr.Description
            lblBusinessDate.Text = vdr.BizDate
            lblEODLock.Text = vdr.EODLock
            lblSeqDesc.Text = vdr.Description1
            lblSequence.Text = vdr.CurrSequence
        Next

    End Sub

End Class
