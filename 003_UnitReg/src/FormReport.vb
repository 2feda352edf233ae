''' <summary>
''' Shows report user controls as tabs in XtcReport, one tab per title, with a home tab added when
''' the form loads. AddUC reuses a tab whose text matches the title and otherwise creates and
''' selects a new page; the close button removes any page except ReportHome after a Yes answer.
''' </summary>
Public Class FormReport
    Public Sub AddUC(ByVal U As Object, Title As String)
        Try
            Dim BoolNewTab As Boolean = False
            ' Matching uses the visible Text, so a second control given the same title is never
            ' added and its tab is just reselected.
            For i = 0 To XtcReport.TabPages.Count - 1
                If XtcReport.TabPages.Item(i).Text = Title Then
                    BoolNewTab = True
                    XtcReport.SelectedTabPage = XtcReport.TabPages.Item(i)
                    Exit For
                End If
            Next
            If BoolNewTab = False Then
                Dim Tab As New DevExpress.XtraTab.XtraTabPage
                Tab.Text = Title
                XtcReport.TabPages.Add(Tab)
                Tab.Controls.Add(U)
                ' U must be an XtraUserControl, or the cast throws and HandledException receives
                ' it.
                CType(U, DevExpress.XtraEditors.XtraUserControl).Dock = DockStyle.Fill
                XtcReport.SelectedTabPage = Tab
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub AddHomeUC()
        Try
            Dim UcFormReportHome As New UcReportMain
            Dim TabHome As New DevExpress.XtraTab.XtraTabPage
            TabHome.Text = "Report Home"
            ' The close handler checks this Name, not the Text, to keep the home tab open.
            TabHome.Name = "ReportHome"
            XtcReport.TabPages.Add(TabHome)
            TabHome.Controls.Add(UcFormReportHome)
            UcFormReportHome.Dock = DockStyle.Fill
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub FormHome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHomeUC()
    End Sub

    Private Sub XtcReport_CloseButtonClick(sender As Object, e As EventArgs) Handles XtcReport.CloseButtonClick
        Try
            If DirectCast(sender, DevExpress.XtraTab.XtraTabControl).SelectedTabPage.Name <> "ReportHome" Then

                If DevExpress.XtraEditors.XtraMessageBox.Show("Confirm to close this Tab?", "Close Tab", MessageBoxButtons.YesNo, MessageBoxIcon.Question) =
                         Windows.Forms.DialogResult.Yes Then
                    Dim ClosedPage As DevExpress.XtraTab.XtraTabPage = DirectCast(sender, DevExpress.XtraTab.XtraTabControl).SelectedTabPage
                    XtcReport.TabPages.Remove(ClosedPage)
                    ' Dispose also releases the hosted user control, since disposing a control
                    ' disposes its children.
                    ClosedPage.Dispose()
                End If
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub
End Class
