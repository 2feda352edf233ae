' Lists agent commission categories in a grid and lets the user search, export, add, edit and
' delete them. Every path that can change the data ends by calling LoadGrid, so the grid always
' reflects the latest service state. Loading happens on control load, on Refresh, on Search, and
' when Enter is pressed in the search box. Add and edit share one modal form; edit first hands it
' the selected row's key. Errors go to the "PresentationPolicy" exception policy, and are rethrown
' only when that policy asks for it.
Imports ValmeLor
Imports CalteNia.URServices
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.ComponentModel.DataAnnotations
Public Class UcHomeCALSAVOAgentCommisionCategory
    Private Sub LoadGrid()
        Try
            Dim dt As New DataTable
            ' Clearing the binding first means that if the fetch below throws, the grid shows
            ' nothing rather than stale rows.
            Grid_Data.DataSource = Nothing
            ' The current search box text is passed as the filter, so an empty box gives the
            ' unfiltered result of the service call.
            dt = UtilitiesService.GetALLColDT("qAgentComCategory|Description", "AgentComCategoryCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = dt
        Catch ex As Exception
            ' HandleException returns True when the policy wants the exception propagated; a bare
            ' Throw then rethrows it with its original stack trace.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        LoadGrid()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim oFile As New SaveFileDialog
            oFile.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ' The dialog result is not checked. A cancelled new dialog leaves FileName empty, so
            ' the check below skips the export.
            oFile.ShowDialog()
            If oFile.FileName <> "" Then
                Grid_Data.ExportToXls(oFile.FileName)
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            ' Negative row handles, such as when no data row is focused, make the button do
            ' nothing.
            If GridView1.FocusedRowHandle > -1 Then
                Dim vCode As String
                vCode = CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qAgentComCategory")) 'is your primary key column
                ' Only a Yes answer deletes. The grid is then reloaded so the removed row
                ' disappears.
                If MessageBox.Show("Confirm Delete " & vCode & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    AgentService.DeleteAgentCommCategory(vCode)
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
        Dim frm As New FormCALSAVOAgentCommissionCategory
        frm.ShowDialog()
        ' ShowDialog does not dispose the form on close, so it is disposed here. The grid reloads
        ' whatever the dialog's outcome.
        frm.Dispose()
        LoadGrid()
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim frm As New FormCALSAVOAgentCommissionCategory
                Dim vCode As String
                vCode = CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qAgentComCategory"))
                ' The key is set before the form is shown, so the form receives it before it
                ' becomes visible.
                frm.setCode(vCode)
                frm.ShowDialog()
                frm.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking the grid does the same as the Edit button, acting on the focused row.
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim frm As New FormCALSAVOAgentCommissionCategory
                Dim vCode As String
                vCode = CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qAgentComCategory"))
                frm.setCode(vCode)
                frm.ShowDialog()
                frm.Dispose()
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
            ' Chr(13) is the Enter key, so pressing Enter runs the search without clicking the
            ' button.
            If e.KeyChar = Chr(13) Then
                LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub UcHomeCALSAVOAgentCommisionCategory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The grid starts filled using whatever text the search box holds when the control
            ' loads.
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
