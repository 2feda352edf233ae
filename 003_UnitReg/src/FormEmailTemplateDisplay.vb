Public Class FormEmailTemplateDisplay

    Sub New(htmlText As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        WebBrowser1.DocumentText = htmlText

    End Sub

End Class
