' Lists agent group codes and descriptions in a grid filtered by the search box, and lets the user
' add, edit, delete or export them to Excel. Every handler that may change data ends by calling
' LoadGrid, which re-queries and rebinds, so the grid shows what is currently stored. Edit and
' double-click open the same dialog with the focused row's code passed through setCode, while New
' opens it with no code. Delete refuses any group code that still has fund trailer rows. Each
' handler except Load sends exceptions through the "PresentationPolicy" exception policy and
' rethrows only when that policy asks for it.
Imports CalteNia

Public Class UcHomeCALSAVOAgentGroup

    Private Sub LoadGrid()
        Try
            Dim Dt As New DataTable
            ' The grid is unbound first, so if the query throws, the grid is left empty rather
            ' than showing the previous results.
            GridControl1.DataSource = Nothing
            ' The first argument is a pipe-separated column list and the third filters by the
            ' search text, so the same call serves the initial load, refresh and search.
            Dt = URServices.UtilitiesService.GetALLColDT("qAgentGroupCode|Description", "AgentGroupCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            GridControl1.DataSource = Dt
        Catch ex As Exception
            ' HandleException returns True when the policy requires a rethrow; a bare Throw keeps
            ' the original stack trace.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            ' The count is taken from the view, so an empty search result also blocks the export.
            If (GridView1.DataRowCount = 0) Then
                MessageBox.Show("No data to export", "No data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim browse As New SaveFileDialog
            browse.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ' The dialog result is ignored; a cancelled dialog leaves FileName empty, so the check
            ' below also acts as the cancel test.
            browse.ShowDialog()

            If browse.FileName <> "" Then
                GridControl1.ExportToXls(browse.FileName)

            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            ' A negative handle means no data row is focused, and the button then does nothing.
            If GridView1.FocusedRowHandle > -1 Then
                Dim strCode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qAgentGroupCode")
                If MessageBox.Show("Confirm Delete " & strCode & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                    Dim Dt As New RS_AgentService.dsAgent.AgentFundTrailerCalsavoDataTable
                    ' The in-use check runs only after the user confirms, so a confirmed delete
                    ' can still be refused here.
                    Dt = URServices.AgentService.GetFundTrailerByAgentGrpCode(strCode)
                    ' Any fund trailer row with this group code blocks the delete.
                    If Dt.Rows.Count > 0 Then
                        MessageBox.Show("Agent Group Code is in use in the system", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    Dim dtAgentGroup As New RS_AgentService.dsAgent.AgentGroupCalsavoDataTable

                    dtAgentGroup = URServices.AgentService.GetAgentGroupByAgentGrpCode(strCode)

                    ' Rows are only marked deleted here; nothing reaches storage until the whole
                    ' table is passed to UpdateAgentGroupCalsavo below. If the lookup returns no rows,
                    ' that call has nothing to delete.
                    For Each dRow As RS_AgentService.dsAgent.AgentGroupCalsavoRow In dtAgentGroup
                        Try
                            dRow.Delete()
                        Catch ex As Exception

                        End Try
                    Next
                    URServices.AgentService.UpdateAgentGroupCalsavo(dtAgentGroup)
                    ' Re-querying removes the deleted group from the grid.
                    LoadGrid()
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            ' No code is passed, so the form opens for a new record.
            Dim display As New FormCALSAVOAgentGroup
            display.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            ' The grid is reloaded whether the user saved or cancelled.
            display.Dispose()
            LoadGrid()

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim display As New FormCALSAVOAgentGroup
                Dim strCode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qAgentGroupCode")
                ' The code must be set before ShowDialog so the form has it before it is
                ' displayed.
                display.setCode(strCode)
                display.ShowDialog()
                display.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the Edit button logic, so a change to one should be made to both.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim display As New FormCALSAVOAgentGroup
                Dim strCode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qAgentGroupCode")
                display.setCode(strCode)
                display.ShowDialog()
                display.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        Try
            ' Chr(13) is the Enter key, so pressing Enter in the search box acts like Search.
            If e.KeyChar = Chr(13) Then
                LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub UCHomeCALSAVOAgentGroup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' There is no Try block here, so an exception that LoadGrid's policy rethrows leaves the
        ' Load event.
        LoadGrid()
    End Sub

End Class
