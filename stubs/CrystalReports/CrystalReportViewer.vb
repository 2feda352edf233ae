' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (Crystal Reports' WinForms
' viewer). Written from its callers: it shows the report given as ReportSource as text (the
' template filled in, its parameters, logon and data) in a read-only text box.
Imports System.Drawing
Imports System.Windows.Forms

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _page As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9.0F), .Name = "txtPage"}
        Private _reportSource As Object

        Public Sub New()
            Controls.Add(_page)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property ShowGroupTreeButton As Boolean = True

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(value As Object)
                _reportSource = value
                ShowFirstPage()
            End Set
        End Property

        Public Sub ShowFirstPage()
            Dim report As CrystalReports.Engine.ReportDocument = TryCast(_reportSource, CrystalReports.Engine.ReportDocument)
            _page.Text = If(report Is Nothing, "", String.Join(Environment.NewLine, report.RenderLines()))
            _page.SelectionStart = 0
        End Sub
    End Class

End Namespace
