' Shows agent-group and fund trailer-rate records in a grid and lets the user search, export, add,
' edit and delete them. LoadGrid is the only routine that fills the grid, and it runs on load, on
' Refresh or Search, on Enter in the search box, and after every add, edit or delete. New opens
' FormCALSAVOAgentFundTrailer empty, while Edit and double-click first pass it the focused row's
' agent group and fund codes through setCode. Delete looks up the records by those two codes and
' sends them back to the agent service marked as deleted. Except on load, each handler passes
' exceptions to the "PresentationPolicy" policy and rethrows only when the policy asks for it.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class UcHomeCALSAVOAgentFundTrailer

    Private Sub LoadGrid()
        Try
            Dim dt As New DataTable

            GridControl1.DataSource = Nothing
            ' Asks for six pipe-separated columns of AgentFundTrailerCalsavo and passes the search
            ' box text as the filter. The qAgentGroupCode and qFundCode names must match the cell
            ' names read in the delete and edit handlers.
            dt = CalteNia.URServices.UtilitiesService.GetALLColDT("qAgentGroupCode|qFundCode|TrailerRate1|TrailerRate2|KeyInBy|KeyInDate", "AgentFundTrailerCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)

            GridControl1.DataSource = dt
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        Try
            LoadGrid()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
        Try
            ' DataRowCount counts only the rows the view shows, so a search with no matches also
            ' blocks the export.
            If GridView1.DataRowCount = 0 Then
                MessageBox.Show("No data to export", "No data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim saveFileDialog1 As New SaveFileDialog()
            saveFileDialog1.Filter = "Excel SpreadSheet (*.xls)|*.xls"

            ' The dialog result is not checked; a cancelled dialog leaves FileName empty, and the
            ' test below then skips the export.
            saveFileDialog1.ShowDialog()
            If saveFileDialog1.FileName <> "" Then
                GridControl1.ExportToXls(saveFileDialog1.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        Try
            ' Only a handle of zero or more is a data row; otherwise the click does nothing.
            If GridView1.FocusedRowHandle > -1 Then
                Dim code As String = CStr(GridView1.GetFocusedRowCellValue("qAgentGroupCode"))
                Dim calsavoCode As String = CStr(GridView1.GetFocusedRowCellValue("qFundCode"))
                If MessageBox.Show("Confirm Delete " + code + " and " + calsavoCode + " ?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                    Exit Sub
                Else
                    Dim ds As New CalteNia.RS_AgentService.dsAgent.AgentFundTrailerCalsavoDataTable
                    Dim r As CalteNia.RS_AgentService.dsAgent.AgentFundTrailerCalsavoRow


                    ' Both codes together pick the records, so only rows matching the focused pair
                    ' are fetched.
                    ds = CalteNia.URServices.AgentService.GetFundTrailerByAgentGrpCodeNFundCode(code, calsavoCode)

                    ' Delete marks each row as deleted instead of removing it, so the loop can go
                    ' on and the update below sends the deletions.
                    For Each r In ds
                        r.Delete()
                    Next

                    CalteNia.URServices.AgentService.UpdateAgentFundTrailerCalsavo(ds)
                    LoadGrid()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNew.Click
        Try
            ' The dialog is modal, so LoadGrid runs only after it closes and picks up anything it
            ' saved.
            Dim formCalsavoAgentFundTrailer As New FormCALSAVOAgentFundTrailer
            formCalsavoAgentFundTrailer.ShowDialog()
            formCalsavoAgentFundTrailer.Dispose()
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEdit.Click
        Try
            ' Without a focused data row there is no record to edit.
            If GridView1.FocusedRowHandle < 0 Then Exit Sub

            Dim formCalsavoAgentFundTrailer As New FormCALSAVOAgentFundTrailer
            Dim code As String = GridView1.GetFocusedRowCellValue("qAgentGroupCode")
            Dim calsavoCode As String = GridView1.GetFocusedRowCellValue("qFundCode")

            ' The codes must be set before ShowDialog so the form opens on the chosen record.
            formCalsavoAgentFundTrailer.setCode(code, calsavoCode)

            formCalsavoAgentFundTrailer.ShowDialog()
            formCalsavoAgentFundTrailer.Dispose()
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then

                Dim formCalsavoAgentFundTrailer As New FormCALSAVOAgentFundTrailer
                ' Same flow as Edit, started by double-clicking a row.
                Dim code As String = GridView1.GetFocusedRowCellValue("qAgentGroupCode")
                Dim calsavoCode As String = GridView1.GetFocusedRowCellValue("qFundCode")

                formCalsavoAgentFundTrailer.setCode(code, calsavoCode)

                formCalsavoAgentFundTrailer.ShowDialog()
                formCalsavoAgentFundTrailer.Dispose()
                LoadGrid()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSearch.KeyPress
        Try
            ' ChrW(13) is the Enter key, so pressing Enter runs the search like the Search button.
            If e.KeyChar = ChrW(13) Then
                LoadGrid()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub UCHomeCALSAVOAgentFundTrailer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' No Try is needed here because LoadGrid handles its own exceptions.
        LoadGrid()
    End Sub

End Class
