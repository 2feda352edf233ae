' Shows the switch group list from the accounting service in a grid, and lets the user refresh it,
' export it to an Excel file, or open FormCALSAVOSwitchGroup to add or edit an entry. LoadGrid is
' the only path that fills the grid: it runs on load, on refresh and after each editor dialog
' closes. Editing passes the focused row's qSwitchGroup value to the form through setCode. Each
' handler sends exceptions to the "PresentationPolicy" policy and rethrows only when that policy
' asks.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Imports CalteNia.RS_AccountService

Public Class UCHomeCALSAVOSwitchGroup 
    Private Sub LoadGrid()
        Try
            ' Clearing first means an empty result leaves the grid unbound rather than still
            ' showing the previous rows.
            Grid_Data.DataSource = Nothing
            Dim dt As New dsAccount.SwitchGroupCalsavoDataTable
            ' The newly constructed table is discarded and replaced by the table the service
            ' returns.
            dt = URServices.AccountingService.GetSwitchGroup
            If dt.Rows.Count > 0 Then
                Grid_Data.DataSource = dt
                GridView1.BestFitColumns()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim slg As New SaveFileDialog
            slg.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            slg.ShowDialog()
            ' Cancelling leaves FileName empty, so nothing is exported; the ShowDialog result
            ' itself is not checked.
            If slg.FileName <> "" Then
                Grid_Data.ExportToXls(slg.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            Using frm As New FormCALSAVOSwitchGroup
                frm.ShowDialog()
            End Using
            ' The grid reloads however the dialog was closed.
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            ' A handle of -1 means no data row is focused, so nothing opens.
            If GridView1.FocusedRowHandle > -1 Then
                Using frm As New FormCALSAVOSwitchGroup
                    Dim spCode As String = CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle)("qSwitchGroup"))
                    ' The code is set before ShowDialog, so the form has it when shown.
                    frm.setCode(spCode)
                    frm.ShowDialog()
                End Using
                Call LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Using frm As New FormCALSAVOSwitchGroup
                    ' Same flow as the Edit button.
                    Dim spCode As String = CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle)("qSwitchGroup"))
                    frm.setCode(spCode)
                    frm.ShowDialog()
                End Using
                Call LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub UcHomeCALSAVOFund_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Exceptions are handled inside LoadGrid.
        Call LoadGrid()
    End Sub
End Class
