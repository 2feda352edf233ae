' Shows bank account records in a grid and lets the user search, export, add, edit and delete
' them. Each action that changes data ends by calling LoadGrid, which refetches the whole table
' using the current search text, so the grid always matches the store after a change. Adding and
' editing both open FormCALSAVOBankAccount as a modal dialog; editing first passes it the focused
' row's qBankAccount value. Each handler sends exceptions to the "PresentationPolicy" handling
' policy instead of letting them escape.
Imports CalteNia

Public Class UcHomeCALSAVOBankAccount
    ''' <summary>
    ''' Reloads from scratch every time rather than patching rows. The search box text is read here,
    ''' so Refresh, Search and Enter all apply whatever filter is currently typed.
    ''' </summary>
    Private Sub LoadGrid()
        Try
            Dim DT = New DataTable
            ' Unbinding first means that if the fetch below throws, the grid is left empty rather
            ' than showing rows from the previous query.
            Grid_Data.DataSource = Nothing

            DT = URServices.UtilitiesService.GetALLColDT("qBankAccount|bank", "BankAccountCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)

            Grid_Data.DataSource = DT

        Catch ex As Exception
            ' HandleException returns True only when the policy asks for the exception to be
            ' rethrown. A bare Throw then rethrows it with its original stack trace.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub BtnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles BtnRefresh.Click
        Try
            Call LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub BtnExcel_Click(sender As System.Object, e As System.EventArgs) Handles BtnExcel.Click
        Try
            Dim DirDialog As New SaveFileDialog
            DirDialog.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ' The dialog result is not checked. A cancelled dialog leaves FileName empty, and the
            ' test below relies on that to skip the export.
            DirDialog.ShowDialog()

            If DirDialog.FileName <> "" Then
                Grid_Data.ExportToXls(DirDialog.FileName)
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub BtnDelete_Click(sender As System.Object, e As System.EventArgs) Handles BtnDelete.Click
        Try
            ' A negative handle means no data row is focused, for example when the grid is empty,
            ' so nothing happens.
            If GridView1.FocusedRowHandle > -1 Then
                Dim Ok As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qBankAccount")
                If MessageBox.Show("Confirm Delete " & Ok & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' The key comes from the focused row's qBankAccount column, the same value
                    ' shown in the confirmation prompt.
                    URServices.UtilitiesService.DeleteTableRow("BankAccountCalsavo", "qBankAccount", Ok, "")
                    Call LoadGrid()
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub BtnNew_Click(sender As System.Object, e As System.EventArgs) Handles BtnNew.Click
        Try
            Dim frm As New FormCALSAVOBankAccount
            frm.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here
            ' before the grid is refreshed.
            frm.Dispose()
            Call LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub BtnEdit_Click(sender As System.Object, e As System.EventArgs) Handles BtnEdit.Click
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim frm As New FormCALSAVOBankAccount
                Dim code As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qBankAccount")
                ' The code is set before ShowDialog, so the form already has it while it loads.
                frm.setCode(code)
                frm.ShowDialog()
                frm.Dispose()
                Call LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub Grid_Data_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim frm As New FormCALSAVOBankAccount
                Dim code As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qBankAccount")
                frm.setCode(code)
                frm.ShowDialog()
                frm.Dispose()
                Call LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            Call LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        Try
            ' Chr(13) is the Enter key, so pressing Enter in the search box acts like clicking
            ' Search.
            If e.KeyChar = Chr(13) Then
                Call LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub UcHomeCALSAVOBankAccount_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Fills the grid once when the control loads, using whatever is in the search box at that
        ' point.
        Call LoadGrid()
    End Sub
End Class
