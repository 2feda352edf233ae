' A user control that lists account categories in a grid, filtered by the search box, and lets the
' user add, edit, delete and export them. Every action ends by calling LoadGrid, which fetches the
' AccountCAT and Description columns again through the utilities service, so the grid shows what
' was saved once a dialog closes or a delete is sent. Edit and delete use the AccountCAT cell of
' the focused row as their key. Each handler passes exceptions to the "PresentationPolicy"
' exception policy and rethrows only when that policy asks for it.
Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Public Class UCHomeCALSAVOAccountCAT

#Region "1. Variable Declaration"
#End Region

#Region "2. Page Function"
    Private Sub LoadGrid()
        Try
            Dim dt As New DataTable
            ' Unbinding first means that if the fetch below throws, the grid is left empty rather
            ' than showing the rows from the previous search.
            Grid_Data.DataSource = Nothing

            ' The column list is pipe-separated, and the current search box text is passed as the
            ' filter, so Refresh, Search and Enter all keep the active filter.
            dt = URServices.UtilitiesService.GetALLColDT("AccountCAT|Description", "AccountCATCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = dt

        Catch ex As Exception
            ' HandleException returns True when the policy calls for rethrowing, and a bare Throw
            ' keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
#End Region

#Region "3. Button Function"
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim fs As New SaveFileDialog
            fs.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ' The dialog result is ignored. Cancelling leaves FileName empty, and the check below
            ' then skips the export.
            fs.ShowDialog()
            If fs.FileName <> "" Then
                Grid_Data.ExportToXls(fs.FileName)
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Dim bals As RS_AccountService.dsAccount.AccountCATCalsavoDataTable
        Dim bal As RS_AccountService.dsAccount.AccountCATCalsavoRow
        Try
            Dim strCode As String
            ' A negative handle means no data row is focused, so nothing is deleted.
            If GridView1.FocusedRowHandle > -1 Then
                strCode = GridView1.GetFocusedRowCellValue("AccountCAT")
                If MessageBox.Show("Confirm Delete " + strCode + "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    bals = New RS_AccountService.dsAccount.AccountCATCalsavoDataTable
                    ' Every row returned for the code is marked Deleted, and then the whole table
                    ' goes to UpdateAccountCat in one call. Rows must be marked before that call,
                    ' or nothing is removed.
                    bals = URServices.AccountingService.GetAccountCatbyAccountCat(strCode)
                    For Each bal In bals
                        bal.Delete()
                    Next
                    URServices.AccountingService.UpdateAccountCat(bals)
                    Call LoadGrid()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Dim form As FormCALSAVOAccountCAT
        Try
            form = New FormCALSAVOAccountCAT
            ' ShowDialog blocks until the form closes, so the reload below picks up whatever the
            ' form saved.
            form.ShowDialog()
            form.Dispose()
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Dim form As FormCALSAVOAccountCAT
        Try
            ' Same guard as the delete handler: with no focused row there is no code to edit.
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            form = New FormCALSAVOAccountCAT
            Dim strCode As String
            strCode = GridView1.GetFocusedRowCellValue("AccountCAT")
            ' The code must be set before ShowDialog so the form opens on that category. BtnNew
            ' shows the same form without calling setCode.
            form.setCode(strCode)
            form.ShowDialog()
            form.Dispose()
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking a row follows the same path as the Edit button.
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Dim form As FormCALSAVOAccountCAT
        Try
            If GridView1.FocusedRowHandle > -1 Then
                form = New FormCALSAVOAccountCAT
                Dim strCode As String
                strCode = GridView1.GetFocusedRowCellValue("AccountCAT")
                form.setCode(strCode)
                form.ShowDialog()
                form.Dispose()
                Call LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        Try
            ' Chr(13) is the Enter key, so pressing Enter in the search box runs the search.
            If e.KeyChar = Chr(13) Then
                Call LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region

#Region "4. Control"
    Private Sub UCHomeCALSAVOAccountCAT_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Fills the grid once when the control loads, using whatever text is already in the
            ' search box.
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
#End Region

End Class
