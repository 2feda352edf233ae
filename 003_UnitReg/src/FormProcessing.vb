''' <summary>
''' The wait form FormReportEmailDetails shows through SplashScreenManager while it runs the report
''' for every listed client (written from that caller): a caption and a marquee progress bar.
''' </summary>
Public Class FormProcessing
    Inherits DevExpress.XtraSplashScreen.WaitForm

    Public Sub New()
        Text = "Processing"
        FormBorderStyle = FormBorderStyle.FixedDialog
        ClientSize = New Size(260, 70)
        Controls.Add(New ProgressBar With {.Style = ProgressBarStyle.Marquee, .Dock = DockStyle.Bottom})
        Controls.Add(New Label With {.Text = "Processing, please wait...", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
    End Sub
End Class
