Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

''' <summary>
''' One account at a glance: its details, what it holds in each fund now and its unit transactions.
''' Choosing an account (or Refresh) loads all three.
''' </summary>
Public Class UcClientView

    Private Shared Function V(ByVal o As Object) As String
        Return If(o Is Nothing OrElse IsDBNull(o), "", o.ToString)
    End Function

    Private Sub UcClientView_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            QuickCMBLoad("ACCOUNTSDF", CmbAccountCode, "", Nothing, Nothing, Nothing, Nothing, 0, 0, False)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub LoadAccount()
        Try
            Dim acc As String = V(CmbAccountCode.EditValue)
            ' A failed or empty choice leaves the screen blank rather than showing the last account.
            For Each t As DevExpress.XtraEditors.TextEdit In {TxtAccountName, TxtClient, TxtAgent, TxtStatus}
                t.Text = ""
            Next
            gcHoldings.DataSource = Nothing
            gcTransactions.DataSource = Nothing
            If acc = "" Then Exit Sub
            For Each r As DataRow In URServices.AccountingService.GetAccountbyAccountCode(acc).Rows
                TxtAccountName.Text = V(r("AccountName"))
                TxtClient.Text = V(r("qClientCode"))
                TxtAgent.Text = V(r("qAgentCode"))
                TxtStatus.Text = V(r("Status"))
            Next
            ' "%%" takes every fund and agent of the account.
            gcHoldings.DataSource = URServices.AccountingService.GetTodayAccountbyFundHolding(acc, "%%", "%%")
            gcTransactions.DataSource = URServices.TransactionService.GetDetailsByFundAccountAgent(acc, "%%", "%%")
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbAccountCode_EditValueChanged(sender As Object, e As EventArgs) Handles CmbAccountCode.EditValueChanged
        LoadAccount()
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        LoadAccount()
    End Sub

End Class
