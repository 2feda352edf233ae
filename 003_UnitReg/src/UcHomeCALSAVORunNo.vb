' Lists running-number prefix records from the aaAAARunningNoPrefCalsavo table in a grid, and lets
' the user search, export, add, edit and delete them. Each action ends by calling LoadGrid, which
' rebinds the grid using the search box text, so the grid shows the changes after every dialog or
' delete. New and edit both use the modal FormCALSAVORunNo. Edit passes the focused row's qPrefix
' to the form through setCode before showing it. The qPrefix column is the row key for both edit
' and delete.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class UcHomeCALSAVORunNo


    Private Sub LoadGrid()
        Try

            Dim dt As New DataTable

            ' Unbinding first means the grid shows no rows, rather than stale ones, if the fetch
            ' below throws.
            Grid_Data.DataSource = Nothing
            ' Passes the pipe-separated column list qPrefix and PrcModDesc, the table name and the
            ' current search text, and leaves the last three arguments as Nothing.
            dt = URServices.UtilitiesService.GetALLColDT("qPrefix|PrcModDesc", "aaAAARunningNoPrefCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = dt
        Catch ex As Exception
            ' HandleException returns True when the PresentationPolicy asks for the exception to
            ' be rethrown, so Throw runs only in that case.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub


    Private Sub BtnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles BtnRefresh.Click

        Try

            LoadGrid()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As System.Object, e As System.EventArgs) Handles BtnExcel.Click

        Try

            Dim sfd As New SaveFileDialog
            sfd.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            sfd.ShowDialog()
            ' A cancelled dialog leaves FileName empty, so nothing is exported.
            If Not (sfd.FileName = "") Then
                Grid_Data.ExportToXls(sfd.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub


    Private Sub BtnDelete_Click(sender As System.Object, e As System.EventArgs) Handles BtnDelete.Click

        Try
            ' A handle of -1 or lower means no data row is focused, so the click does nothing.
            If GridView1.FocusedRowHandle > -1 Then
                Dim Pref As String = CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle)("qPrefix"))
                Dim result As Integer = MessageBox.Show("Confirm Delete " & Pref & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    ' Deletes by qPrefix, the same key read from the focused row, then reloads so
                    ' the removed row disappears from the grid.
                    URServices.UtilitiesService.DeleteTableRow("aaAAARunningNoPrefCalsavo", "qPrefix", Pref, "")
                    LoadGrid()
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As System.Object, e As System.EventArgs) Handles BtnNew.Click

        Try
            Dim NewForm As New FormCALSAVORunNo

            NewForm.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            ' The reload then picks up any record it saved.
            NewForm.Dispose()
            LoadGrid()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As System.Object, e As System.EventArgs) Handles BtnEdit.Click

        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim EditForm As New FormCALSAVORunNo
                Dim Code As String = CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle)("qPrefix"))
                ' setCode must run before ShowDialog so the form opens on the chosen prefix.
                EditForm.setCode(Code)
                EditForm.ShowDialog()
                EditForm.Dispose()
                LoadGrid()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow as BtnEdit_Click, started by double-clicking a row.
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As System.EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then

                Dim EditForm As New FormCALSAVORunNo
                Dim Code As String = CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle)("qPrefix"))
                EditForm.setCode(Code)
                EditForm.ShowDialog()
                EditForm.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

 
    Private Sub BtnSearch_Click(sender As System.Object, e As System.EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSearch.KeyPress
        ' Pressing Enter in the search box runs the same reload as BtnSearch.
        If e.KeyChar = Chr(Keys.Enter) Then
            LoadGrid()
        End If
    End Sub

    Private Sub UcHomeCALSAVORunNo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Fills the grid once when the control first loads.
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
