Imports CalteNia

Public Class FormCrystalReportWebViewer
    Sub New(sRptID As String, PostData As Byte())
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.WindowState = FormWindowState.Maximized
        NavigateToDxWeb(sRptID, PostData)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Async Sub NavigateToDxWeb(sRptID As String, postData() As Byte)
        ' Calculate Password Hash and Send Initial Authentication Request
        Dim sUrl0 As String = URServices.UtilitiesService.GetCompanySetting("WebUrlCrystalReportWebViewer")

        Dim sPassword As String = SecurityManager.CurrentUser.qUserID & DateTime.Now.ToString("yyyyMMdd")
        Dim pwd As String = URServices.SettingService.HashPassword(sPassword, sPassword)
        pwd = SecurityManager.CurrentUser.qUserID & ";" & pwd
        Dim s As String = "authorization: Bearer " & pwd
        WebBrowser1.Navigate(New Uri(sUrl0 & sRptID), "", postData, s)
    End Sub

End Class
