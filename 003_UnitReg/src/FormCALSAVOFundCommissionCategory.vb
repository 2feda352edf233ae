' A window for creating or editing a record identified by a code and holding a description. The
' caller sets the code through setCode before the form loads, and that choice fixes the mode: an
' empty code means create, and any other code means edit. On save, both modes stamp the rows with
' the current time and user, then pass the table to UpdateFundComCategory in one call.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Imports CalteNia.RS_AccountService.dsAccount
Imports CalteNia.URServices

Public Class FormCALSAVOFundCommissionCategory
    ''' <summary>
    ''' This is empty in create mode. It is only read at load and at save, so setting it after the
    ''' form opens does not refresh the fields.
    ''' </summary>
    Private m_Code As String = ""

    Public Sub setCode(v_sCode As String)
        m_Code = v_sCode
    End Sub
    Private Sub FormCALSAVOCurrency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                ' The code box is locked because the code is the lookup key for the later save.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code

                Dim dt As FundComCategoryCalsavoDataTable = New FundComCategoryCalsavoDataTable()
                dt = AccountingService.GetFundCommCatbyFundComCat(m_Code)
                ' If several rows come back, the last row's description is shown. If none come
                ' back, the description box stays blank.
                For Each dr As FundComCategoryCalsavoRow In dt
                    TxtDesc.Text = dr.Description
                Next
            End If

        Catch ex As Exception
            ' The error is rethrown only when the policy asks for it; otherwise it is dropped and
            ' the form stays open.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' If validation fails, nothing is saved and the form stays open.
            If dvpData.Validate Then
                Dim dt As FundComCategoryCalsavoDataTable = New FundComCategoryCalsavoDataTable()
                Dim dr As FundComCategoryCalsavoRow

                If m_Code = "" Then
                    dt = AccountingService.GetFundCommCatbyFundComCat(TxtCode.Text)
                    ' A code is refused when the lookup returns any row.
                    If dt.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    Else
                        ' The new row is added to the empty lookup result, so the update receives
                        ' just this one row.
                        dr = dt.NewFundComCategoryCalsavoRow()
                        dr.qFundComCategory = TxtCode.Text
                        dr.Description = TxtDesc.Text
                        dr.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                        dr.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                        dt.Rows.Add(dr)
                    End If
                Else
                    ' The rows are fetched again here, and each returned row gets the same
                    ' description and stamp.
                    dt = AccountingService.GetFundCommCatbyFundComCat(m_Code)

                    For Each dr In dt
                        dr.Description = TxtDesc.Text
                        dr.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                        dr.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    Next
                End If

                AccountingService.UpdateFundComCategory(dt)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes only if the update and the message finish without an exception.
                Me.Close()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
