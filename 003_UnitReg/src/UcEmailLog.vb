Imports CalteNia

''' <summary>
''' Email Activity Log (FormReport): the mails sent for reports (GeneralService.Email_GetLog) by sent
''' date, account, report type and status ("ALL" takes every one); Refresh Status asks the server to
''' settle the pending ones (Email_RefreshEmailStatus); Excel export.
''' </summary>
Public Class UcEmailLog

    Private Sub LoadGrid()
        Try
            Grid_Data.DataSource = Nothing
            Grid_Data.DataSource = URServices.GeneralService.Email_GetLog(DtStart.DateTime.Date, DtEnd.DateTime.Date, TxtAccount.Text, TxtReportType.Text, CmbStatus.Text)
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub UcEmailLog_Load(sender As Object, e As EventArgs) Handles Me.Load
        DtStart.DateTime = g_dtBizDate.AddMonths(-1)
        DtEnd.DateTime = Date.Today
        LoadGrid()
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        LoadGrid()
    End Sub

    Private Sub BtnRefreshStatus_Click(sender As Object, e As EventArgs) Handles BtnRefreshStatus.Click
        Try
            URServices.GeneralService.Email_RefreshEmailStatus(TxtAccount.Text, TxtReportType.Text, DtStart.DateTime.Date, DtEnd.DateTime.Date)
            LoadGrid()
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim dlgSave As New SaveFileDialog
            dlgSave.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            dlgSave.ShowDialog()
            If dlgSave.FileName <> "" Then
                Grid_Data.ExportToXls(dlgSave.FileName)
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub
End Class
