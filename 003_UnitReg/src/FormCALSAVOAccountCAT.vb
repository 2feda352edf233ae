''' <summary>
''' Form for creating or editing one account category record, selected by the code passed to setCode
''' before the form loads. In edit mode, Load fetches the category by that code, locks the code box
''' and fills in the description and the two flags. Save validates the input, then either adds a new
''' row after confirming the typed code is not already present, or rewrites the rows fetched for the
''' stored code. It stamps the current time and user, sends the table to UpdateAccountCat and closes
''' the form.
''' </summary>
Public Class FormCALSAVOAccountCAT

    ''' <summary>
    ''' An empty string means create mode and any other value means edit mode, in both Load and
    ''' Save.
    ''' </summary>
    Dim m_Code As String = ""
    Public Sub setCode(v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' If validation fails, nothing is saved and the form stays open.
            If dvpData.Validate Then
                If m_Code = "" Then


                    Dim AccountCatData As New CalteNia.RS_AccountService.dsAccount.AccountCATCalsavoDataTable
                    ' The lookup result replaces the newly constructed table, and any returned row
                    ' means the code is already taken.
                    AccountCatData = CalteNia.URServices.AccountingService.GetAccountCatbyAccountCat(TxtCode.Text)

                    If AccountCatData.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    Else
                        Dim nAccountCATR As CalteNia.RS_AccountService.dsAccount.AccountCATCalsavoRow
                        ' The new row is built from the empty lookup table, so the same table
                        ' carries it into UpdateAccountCat.
                        nAccountCATR = AccountCatData.NewAccountCATCalsavoRow

                        nAccountCATR.AccountCAT = TxtCode.Text
                        nAccountCATR.Description = TxtDesc.Text
                        ' A checked box is stored as 1 and an unchecked box as 0; Load shows 0 as
                        ' unchecked and any other value as checked.
                        nAccountCATR.Corporate = IIf(ChkCorporate.Checked = True, 1, 0)
                        nAccountCATR.DistWTHTaxFlag = IIf(ChkDistWTHTaxFlag.Checked = True, 1, 0)
                        nAccountCATR.LastKeyInDate = CalteNia.URServices.UtilitiesService.G_dtSysNow
                        nAccountCATR.LastKeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID

                        AccountCatData.Rows.Add(nAccountCATR)
                        CalteNia.URServices.AccountingService.UpdateAccountCat(AccountCatData)
                        MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                Else
                    Dim AccountCatData As New CalteNia.RS_AccountService.dsAccount.AccountCATCalsavoDataTable
                    AccountCatData = CalteNia.URServices.AccountingService.GetAccountCatbyAccountCat(m_Code)

                    ' If the stored code returns no rows, the loop does nothing and
                    ' UpdateAccountCat receives an empty table.
                    For Each row In AccountCatData

                        row.Description = TxtDesc.Text
                        row.Corporate = IIf(ChkCorporate.Checked = True, 1, 0)
                        row.DistWTHTaxFlag = IIf(ChkDistWTHTaxFlag.Checked = True, 1, 0)
                        row.LastKeyInDate = CalteNia.URServices.UtilitiesService.G_dtSysNow
                        row.LastKeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID

                    Next
                    CalteNia.URServices.AccountingService.UpdateAccountCat(AccountCatData)
                    MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                ' The form is reached and closed only after a save; the duplicate case exits
                ' earlier and an exception skips this line.
                Me.Close()
            End If
        Catch ex As Exception
            ' When the policy returns True, the original exception is rethrown; otherwise it is
            ' swallowed and the form stays open.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub FormCALSAVOAccountCAT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                TxtCode.Enabled = False
                TxtCode.Text = m_Code

                Dim AccountCatData As New CalteNia.RS_AccountService.dsAccount.AccountCATCalsavoDataTable
                AccountCatData = CalteNia.URServices.AccountingService.GetAccountCatbyAccountCat(m_Code)

                ' If several rows come back, the controls end up showing the last row's values.
                For Each R In AccountCatData
                    TxtDesc.Text = R.Description
                    ChkCorporate.Checked = IIf(R.Corporate = 0, False, True)
                    ChkDistWTHTaxFlag.Checked = IIf(R.DistWTHTaxFlag = 0, False, True)
                Next
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
