' Fills a DevExpress grid from a search query and drives add, edit, duplicate and delete actions
' off the focused row. LoadGrid is the one place the grid is filled: it passes TxtSearch.Text as
' the filter to UtilitiesService.GetALLColDT. Every row action reads the qAccountCode cell of the
' focused row in GridView1 and passes that code on to FormCALSAVOAccount or AccountingService.
' Each Try block sends its exceptions to the "PresentationPolicy" exception policy.
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraEditors
Imports CalteNia

''' <summary>
''' Lists account CALSAVO records and opens FormCALSAVOAccount to add, edit or duplicate them. Every action
''' that may change data reloads the grid afterwards.
''' </summary>
Public Class UcHomeCALSAVOAccount

    ''' <summary>
    ''' DataSource is cleared before the query, so if the fetch throws, the grid is left empty
    ''' rather than showing stale rows.
    ''' </summary>
    Private Sub LoadGrid()
        Try
            Dim dt As DataTable = New DataTable

            Grid_Data.DataSource = Nothing

            ' Columns are requested as one pipe-separated list. The qAccountCode column must stay
            ' in it, because the edit, delete and duplicate handlers read that column from the
            ' focused row.
            dt = URServices.UtilitiesService.GetALLColDT("qAccountCode|AccountName|qCompanyID|OriAccCode", _
                                                         "AccountCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = dt

        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow. Only then is the
            ' exception raised again, with its original stack.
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
            Dim saveFileDialog As New Windows.Forms.SaveFileDialog()
            saveFileDialog.Filter = "Excel SpreadSheet (*.xls)|*.xls"

            ' The dialog result is not checked. A cancelled new dialog leaves FileName empty, so
            ' the test below skips the export.
            saveFileDialog.ShowDialog()

            Dim FilelPath As String = saveFileDialog.FileName

            If FilelPath <> "" Then
                Grid_Data.ExportToXls(FilelPath)
            End If

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Fetches every AccountCalsavo row for the focused code and marks each one deleted. It then
    ''' hands the whole table to UpdateAccountCalsavo before reloading. If the lookup returns no
    ''' rows, nothing is marked, but the update call is still made.
    ''' </summary>
    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            Dim code As String
            Dim trx As RS_AccountService.dsAccount.AccountCalsavoDataTable

            ' A negative row handle means no data row is focused, so the delete is skipped and no
            ' prompt appears.
            If GridView1.FocusedRowHandle > -1 Then
                code = CStr(GridView1.GetFocusedRowCellValue("qAccountCode"))

                If MessageBox.Show("Confirm Delete " & code & "?", "Delete", _
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    trx = New RS_AccountService.dsAccount.AccountCalsavoDataTable

                    trx = URServices.AccountingService.GetAccountbyAccountCode(code)

                    ' Delete on fetched, unchanged rows only flags them as deleted rather than
                    ' removing them, so enumerating the table while deleting stays valid.
                    For Each row As RS_AccountService.dsAccount.AccountCalsavoRow In trx
                        row.Delete()
                    Next

                    URServices.AccountingService.UpdateAccountCalsavo(trx)
                    LoadGrid()
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The form is opened without setCode or setMode. It is disposed explicitly because a form
    ''' shown with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            Dim newFrm As New FormCALSAVOAccount

            newFrm.ShowDialog()
            newFrm.Dispose()
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' setCode runs before ShowDialog, so the code is already in place when the modal form opens.
    ''' </summary>
    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            Dim newFrm As New FormCALSAVOAccount
            Dim code As String = CStr(GridView1.GetFocusedRowCellValue("qAccountCode"))
            newFrm.setCode(code)
            newFrm.ShowDialog()
            newFrm.Dispose()
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Double-click does the same as Edit. Its guard is written as &gt; -1, which is equivalent to
    ''' the &lt; 0 exit used in BtnEdit_Click.
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim newFrm As New FormCALSAVOAccount
                Dim code As String = CStr(GridView1.GetFocusedRowCellValue("qAccountCode"))
                newFrm.setCode(code)
                newFrm.ShowDialog()
                newFrm.Dispose()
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

    ''' <summary>
    ''' Enter in the search box reloads just as the Search button does. This handler has no Try of
    ''' its own, so it relies on LoadGrid's policy handling.
    ''' </summary>
    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            LoadGrid()
        End If
    End Sub

    Private Sub UcHomeCALSAVOAccount_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadGrid()
    End Sub

    ''' <summary>
    ''' Same flow as Edit, except that setMode("Dup") is also called before the form is shown.
    ''' </summary>
    Private Sub BtnDuplicate_Click(sender As Object, e As EventArgs) Handles BtnDuplicate.Click
        Try
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            Dim newFrm As New FormCALSAVOAccount
            Dim code As String = CStr(GridView1.GetFocusedRowCellValue("qAccountCode"))
            newFrm.setCode(code)
            newFrm.setMode("Dup")
            newFrm.ShowDialog()
            newFrm.Dispose()
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
