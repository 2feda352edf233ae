Public Class FormHome

    Public Sub AddUC(U As Object, Title As String)
        Try
            Dim tabFound As Boolean = False

            ' Check if the tab already exists
            For i As Integer = 0 To XtcHome.TabPages.Count - 1
                ' Tabs are matched by their text, so the title is the key. A repeat title selects
                ' the open tab and U is never added.
                If XtcHome.TabPages(i).Text = Title Then
                    tabFound = True
                    XtcHome.SelectedTabPage = XtcHome.TabPages(i)
                    Exit For
                End If
            Next

            If Not tabFound Then
                ' Create a new tab
                Dim tp As New DevExpress.XtraTab.XtraTabPage
                tp.Text = Title

                ' Add the new tab to the XtraTabControl
                XtcHome.TabPages.Add(tp)

                ' Add the UserControl to the new tab
                tp.Controls.Add(U)
                ' U must be an XtraUserControl. Otherwise this cast throws after the page is
                ' already added, and HandledException receives the error.
                CType(U, DevExpress.XtraEditors.XtraUserControl).Dock = DockStyle.Fill

                ' Select the newly added tab
                XtcHome.SelectedTabPage = tp


            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub
    Private Sub AddHomeUC()
        Try
            Dim UccHomeMain As New UcHomeMain
            Dim tp As New DevExpress.XtraTab.XtraTabPage
            tp.Text = "Unit Registry Home"
            ' The close handler checks this Name, so both must match.
            tp.Name = "UnitRegHome"
            XtcHome.TabPages.Add(tp)
            tp.Controls.Add(UccHomeMain)
            UccHomeMain.Dock = DockStyle.Fill
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub FormHome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AddHomeUC()
    End Sub


    Private Sub XtcHome_CloseButtonClick(sender As Object, e As EventArgs) Handles XtcHome.CloseButtonClick
        Try
            ' Only the home page carries this Name, so it can never be closed. The handler acts on
            ' the page whose close button was clicked.
            Dim page As DevExpress.XtraTab.XtraTabPage = CType(CType(e, DevExpress.XtraTab.ViewInfo.ClosePageButtonEventArgs).Page, DevExpress.XtraTab.XtraTabPage)
            If page.Name = "UnitRegHome" Then Exit Sub
            Dim res As Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Confirm to close this Tab?", "Close Tab", Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If res = Windows.Forms.DialogResult.Yes Then
                XtcHome.TabPages.Remove(page)
                page.Dispose()
            End If
            Return
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub MyTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles XtcHome.SelectedPageChanged
        ' Selecting a newly added tab also fires this.
        UpdateDashBoard()
    End Sub

End Class
