' Lets a user change their own password in a dialog. The caller sets the user ID with Set_UserID
' before showing the form, and reads Get_Status afterwards. The constructor blocks saving when
' server authentication is in use. Saving validates the new password, changes it against the old
' one through SettingService, and then records a hashed history entry.
Imports CalteNia.RS_SettingService.dsCISecurity
Imports CalteNia.URServices

Public Class FormHomeChangePassword
    Dim m_UserID As String
    ''' <summary>
    ''' Starts False in the constructor and is set True only after the change and the history write
    ''' both succeed, so any other way of closing reports failure.
    ''' </summary>
    Dim m_bSuceess As Boolean
    Public Sub Set_UserID(UserID As String)
        m_UserID = UserID
    End Sub
    Public Function Get_Status() As Boolean
        Return m_bSuceess
    End Function
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_bSuceess = False


        ' In this mode the save button stays disabled and the warning label stays visible, so no
        ' change can be attempted from this form.
        If CalteNia.URServices.UtilitiesService.UseFendarenServerAuthentication() = True Then
            BtnSave.Enabled = False
            lbWarnUseFendarenServerAuth.Text = "Authentication mode from OnePortFolio detected, please login to OnePortFolio to change password."
            lbWarnUseFendarenServerAuth.ForeColor = Color.Red
        Else
            BtnSave.Enabled = True
            lbWarnUseFendarenServerAuth.Visible = False
            lbWarnUseFendarenServerAuth.Text = ""

        End If

    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' AndAlso skips the password validator when the data validator fails.
            If dvpData.Validate AndAlso dvpPassword.Validate Then
                Dim dtData As New _UserRestrictedPasswordDataTable
                dtData = SettingService.GetRSTPasswordByName(TxtNewPw1.Text)
                ' Any matching row means the new password is on the restricted list.
                If dtData.Rows.Count > 0 Then
                    MessageBox.Show("This password is restricted, Please re-type another password", "Restricted Passwords", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    Dim passwordMessage As String = ValidatePassword(m_UserID, TxtNewPw1.Text)

                    ' Any casing of "Success" passes; any other text is shown to the user as the
                    ' reason for rejecting the password.
                    If passwordMessage.Equals("Success", StringComparison.OrdinalIgnoreCase) Then
                        ' Password is valid and matches the requirements.
                        If SettingService.User_ChangePassword(m_UserID, TxtOldPw.Text, TxtNewPw1.Text) Then
                            Dim DtDataLog As New _UserPasswordHstDataTable
                            Dim DrDataLog As _UserPasswordHstRow = DtDataLog.New_UserPasswordHstRow
                            DrDataLog.U_ID = m_UserID
                            ' The history row keeps the hashed password computed with the user ID,
                            ' not the typed text.
                            DrDataLog.Password = SettingService.HashPassword(TxtNewPw1.Text, m_UserID)
                            DrDataLog.KeyInDate = UtilitiesService.G_dtSysNow
                            DtDataLog.Rows.Add(DrDataLog)

                            SettingService.Update_UserPasswordHst(DtDataLog)
                            m_bSuceess = True

                            MessageBox.Show("Password changed successfully!", "Password Changed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Me.Close()
                        Else
                            MessageBox.Show("Invalid Current Password", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Else
                        ' Password validation failed, and passwordMessage contains the error message.
                        MessageBox.Show(passwordMessage, "Done", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If

            End If
        Catch ex As Exception
            ' The exception is rethrown only when the PresentationPolicy handler asks for it;
            ' otherwise the click ends quietly.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
