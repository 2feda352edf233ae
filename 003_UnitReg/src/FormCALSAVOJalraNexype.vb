' Adds or edits one JalraNexype record (code and description) and saves it through the accounting
' service. Calling setCode with a nonempty code before the form loads switches it to edit mode:
' Load locks the code box and shows the stored description. Save fills the description, system
' time and current user into one new row or into the rows fetched for that code, then sends the
' table to UpdateJalraNexype.
Imports DevExpress.XtraEditors
Imports CalteNia

Public Class FormCALSAVOJalraNexype
    ''' <summary>
    ''' Stays empty in add mode; both handlers branch on it.
    ''' </summary>
    Dim m_Code As String = ""

    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Nothing is saved and the form stays open unless dvpData validation passes.
            If dvpData.Validate Then
                Dim dtJalraNexype As New RS_AccountService.dsAccount.JalraNexypeDataTable


                If m_Code = "" Then
                    Dim dr As RS_AccountService.dsAccount.JalraNexypeRow = dtJalraNexype.NewJalraNexypeRow

                    dr.qJalraNexype = TxtCode.Text
                    dr.Description = TxtDesc.Text
                    dr.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                    dr.LastKeyInBy = SecurityManager.CurrentUser.qUserID

                    dtJalraNexype.Rows.Add(dr)

                Else
                    ' Edit mode keeps the stored code and ignores TxtCode; if no row matches, an
                    ' empty table is sent.
                    dtJalraNexype = URServices.AccountingService.GetJalraNexypebyJalraNexype(m_Code)
                    For Each drJalraNexype As RS_AccountService.dsAccount.JalraNexypeRow In dtJalraNexype
                        drJalraNexype.Description = TxtDesc.Text
                        drJalraNexype.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                        drJalraNexype.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    Next
                End If


                URServices.AccountingService.UpdateJalraNexype(dtJalraNexype)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.Close()
            End If

        Catch ex As Exception
            ' The exception is rethrown only when PresentationPolicy asks for it; otherwise it
            ' ends here.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    Private Sub FormCALSAVOBenchMark_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If m_Code <> "" Then
                TxtCode.Enabled = False
                TxtCode.Text = m_Code

                Dim dtJalraNexype As New RS_AccountService.dsAccount.JalraNexypeDataTable
                dtJalraNexype = URServices.AccountingService.GetJalraNexypebyJalraNexype(m_Code)
                For Each dr As RS_AccountService.dsAccount.JalraNexypeRow In dtJalraNexype
                    ' If several rows match, the last row's description is the one shown.
                    TxtDesc.Text = dr.Description
                Next

            End If


        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
