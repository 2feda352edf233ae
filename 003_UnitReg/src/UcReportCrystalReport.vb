' Lists the Crystal Report entries the current user may open, and opens whichever one is
' double-clicked. On load, permissions are refreshed before the grid is filled. A double-click
' branches on a company setting: if it is set to anything other than empty or "0", the parameters
' gathered in a dialog are serialized to JSON bytes and passed to a web viewer form. Otherwise a
' preview control is hosted in a new maximized form. Tab helpers add one page per title, reusing a
' page that already exists, and close pages after the user confirms.
Imports System.Text
Imports CrystalDecisions.CrystalReports.Engine
Imports Newtonsoft.Json
Imports CalteNia

Public Class UcReportCrystalReport
    Private Sub LoadTreeGrid()
        Try
            Dim dt As New DataTable
            ' The grid is cleared first, so if the query throws, it shows no rows instead of stale
            ' ones.
            Grid_ReportTree.DataSource = Nothing
            ' The rows are limited to the current user's ID and the "Crystal Report" category.
            dt = URServices.GeneralService.RoleReportPermission_GetByUser(SecurityManager.CurrentUser.qUserID, "Crystal Report")
            Grid_ReportTree.DataSource = dt
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub UcReportCrystalReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The refresh runs before LoadTreeGrid so that the grid query sees the refreshed
            ' permissions.
            URServices.SettingService.RoleReportPermission_RefreshPermission("")
            LoadTreeGrid()
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub Grid_ReportTree_DoubleClick(sender As Object, e As EventArgs) Handles Grid_ReportTree.DoubleClick
        Try
            ' A negative row handle means no data row is focused, so nothing opens.
            If GridView.FocusedRowHandle > -1 Then
                Dim RepID As String
                Dim RepName As String
                RepID = GridView.GetDataRow(GridView.FocusedRowHandle)("qRepID")
                RepName = GridView.GetDataRow(GridView.FocusedRowHandle)("RepDesc")

                Dim CRWebViewer = URServices.UtilitiesService.GetCompanySetting("WebUrlCrystalReportWebViewer")
                If Not String.IsNullOrEmpty(CRWebViewer) AndAlso Not CRWebViewer.Equals("0") Then
                    Dim crFormParam = New FormParameter
                    Dim oRep As ReportDocument
                    crFormParam.GetParamCrystalReport(RepID, oRep)
                    crFormParam.ShowDialog()
                    Dim param As Object() = crFormParam.GetParamObj
                    Dim paramDictionaries = New Dictionary(Of String, String)
                    ' Each returned parameter must be a BaseEdit. Its Name becomes the key and its
                    ' EditValue the value. A duplicate Name makes Add throw, and the handler below
                    ' catches it.
                    For Each ocontrol As DevExpress.XtraEditors.BaseEdit In param
                        paramDictionaries.Add(ocontrol.Name, ocontrol.EditValue)
                    Next
                    ' Cancel is checked only after the dictionary is built, so a cancelled dialog
                    ' still opens nothing.
                    If crFormParam.DialogResult = DialogResult.Cancel Then
                        Return
                    End If

                    ' For example, a control named X holding 5 is serialized as {"X":"5"}, then
                    ' encoded as UTF-8 bytes for the web viewer.
                    Dim mJson As String = JsonConvert.SerializeObject(paramDictionaries)
                    Dim byteData As Byte() = New UTF8Encoding().GetBytes(mJson)

                    Dim CrystalReportWebViewer = New FormCrystalReportWebViewer(RepID, byteData)
                    CrystalReportWebViewer.Show()
                Else
                    Dim CrystalReportViewer = New UCRRReportPreview
                    CrystalReportViewer.Dock = DockStyle.Fill
                    CrystalReportViewer.SetRptID = RepID
                    CrystalReportViewer.SetRptDesc = RepName
                    ' If SetParameter returns False, the method returns before any form is
                    ' created.
                    If Not CrystalReportViewer.SetParameter(Nothing, Nothing) Then Return
                    Dim frm = New Form
                    frm.Controls.Add(CrystalReportViewer)
                    frm.WindowState = FormWindowState.Maximized
                    frm.Show()
                End If
            End If

        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub AddUC(U As Object, Title As String)
        Try
            Dim bIsNew As Boolean = False
            ' bIsNew is set when a tab with the same title already exists. That tab is selected
            ' instead of a duplicate being added.
            For i As Integer = 0 To XtcReport.TabPages.Count - 1
                If XtcReport.TabPages(i).Text = Title Then
                    bIsNew = True
                    XtcReport.SelectedTabPage = XtcReport.TabPages(i)
                    Exit For
                End If
            Next

            If Not bIsNew Then
                Dim xtp As New DevExpress.XtraTab.XtraTabPage
                xtp.Text = Title
                XtcReport.TabPages.Add(xtp)
                xtp.Controls.Add(U)
                CType(U, DevExpress.XtraEditors.XtraUserControl).Dock = DockStyle.Fill
                XtcReport.SelectedTabPage = xtp
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub XtcReport_CloseButtonClick(sender As Object, e As EventArgs) Handles XtcReport.CloseButtonClick
        Try
            If MessageBox.Show("Confirm to close this Tab?", "Close Tab", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' The page removed is the tab control's currently selected page.
                Dim ClosedPage As DevExpress.XtraTab.XtraTabPage = CType(sender, DevExpress.XtraTab.XtraTabControl).SelectedTabPage
                XtcReport.TabPages.Remove(ClosedPage)
                ' Disposing the page after removal also releases the control it hosts.
                ClosedPage.Dispose()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub
End Class
