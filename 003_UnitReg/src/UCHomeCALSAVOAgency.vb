' A user control that lists AgencyCalsavo records in a grid and lets the user search, refresh,
' export, add, edit and delete them. LoadGrid is the single path that fills the grid, using the
' search box text as its filter, and every action that can change data calls it afterwards. Edit
' and delete take the qAgencyCode of the focused row as the record key. Exceptions are passed to
' the "PresentationPolicy" exception handling policy and rethrown only when that policy asks for
' it.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Public Class UCHomeCALSAVOAgency

    ''' <summary>
    ''' Refills the grid from the AgencyCalsavo table, filtered by whatever is in the search box.
    ''' </summary>
    Private Sub LoadGrid()
        Try
            Dim dt As New DataTable
            ' Unbinding first means a failed fetch leaves an empty grid rather than showing old
            ' rows.
            Grid_Data.DataSource = Nothing
            ' The pipe-separated string names the two columns to return, and the current search
            ' text goes in as the filter.
            dt = CalteNia.URServices.UtilitiesService.GetALLColDT("qAgencyCode|AgencyName", "AgencyCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = dt
        Catch ex As Exception
            ' HandleException returns True when the policy wants the exception rethrown, and a
            ' bare Throw keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim ofd As New SaveFileDialog()
            ofd.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ' The dialog result is ignored, so cancelling works only because a fresh dialog's
            ' FileName stays empty when cancelled.
            ofd.ShowDialog()

            If ofd.FileName <> "" Then
                Grid_Data.ExportToXls(ofd.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            ' Negative handles are not data rows, so nothing happens when no data row is focused.
            If GridView1.FocusedRowHandle > -1 Then
                Dim qcode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qAgencyCode")
                If MessageBox.Show("Confirm Delete " & qcode & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' The row is deleted by its qAgencyCode key, and the grid is reloaded only
                    ' after the user confirms.
                    CalteNia.URServices.UtilitiesService.DeleteTableRow("AgencyCalsavo", "qAgencyCode", qcode, "")
                    LoadGrid()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            ' No code is set on this form, so it opens for a new record, and the grid reloads
            ' whether or not anything was saved.
            With New FormCALSAVOAgency
                .ShowDialog()
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here.
                .Dispose()
            End With
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            If GridView1.FocusedRowHandle > -1 Then
                With New FormCALSAVOAgency
                    Dim code As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qAgencyCode")
                    ' setCode must run before ShowDialog so that the form opens the chosen record.
                    .setCode(code)
                    .ShowDialog()
                    .Dispose()
                End With
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the edit button, so any change to one should be made to the other.
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                With New FormCALSAVOAgency
                    Dim code As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qAgencyCode")
                    .setCode(code)
                    .ShowDialog()
                    .Dispose()
                End With
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        Try
            ' Enter is ChrW(13), so pressing Enter in the search box runs the same search as the
            ' button.
            If e.KeyChar = ChrW(Keys.Enter) Then
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    Private Sub UCHomeCALSAVOAgency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This handler has no Try because LoadGrid handles its own exceptions.
        LoadGrid()
    End Sub
End Class
