Imports CalteNia

''' <summary>
''' Landing tab of FormReport ("Report Home"): read-only, shows the company, the business date
''' and the last month-end closing date. Reports open in their own tabs from the Report page.
''' </summary>
Partial Public Class UcReportMain
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        RefreshMain()
    End Sub

    Public Sub RefreshMain()
        For Each vdr As RS_UtilitiesService.dsCommonCalsavo.v_GlobalSequenceRow In URServices.UtilitiesService.GetGlobalSequenceView
            lblCompanyName.Text = vdr.Description
        Next
        lblBusinessDate.Text = g_dtBizDate.ToString("dd-MMM-yyyy")
        lblCloseDate.Text = URServices.UtilitiesService.GetLastMthCloseDate(g_dtBizDate).ToString("dd-MMM-yyyy")
    End Sub

End Class
