' Runs the login dialog: it collects a service address, a timeout and credentials, saves the
' connection settings, and asks the remote security service to authenticate the user. The click
' handler stores the outcome code in Result and, on success or an expired password, loads the
' matching user row into LogonUser before closing. The caller should read both fields after the
' form closes. Every other outcome shows a message and leaves the form open for another attempt.
' Ctrl+S in the username box makes the service address and timeout fields visible.
Imports System.Net
Imports DevExpress.XtraEditors
Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports ValmeLor._Enum
Imports ValmeLor.AppSecurity

Public Class FormLogin
    ''' <summary>
    ''' Outcome code from the security service, compared against AuthenticationResult values; it is
    ''' set on every attempt, including failed ones.
    ''' </summary>
    Public Result As Integer
    ''' <summary>
    ''' Stays Nothing unless authentication returned Success or Password_Expired and the user lookup
    ''' found at least one row.
    ''' </summary>
    Public LogonUser As RS_SettingService.dsCISecurity._UsersRow
    Private resizeTimer As New System.Timers.Timer

    ''' <summary>
    ''' Reported as the client version to the service and shown in the title bar unless a debugger
    ''' is attached.
    ''' </summary>
    Dim currentVersion As String = "5.2026.0626.2300"

    Private Sub BtnLogin_Click(sender As Object, e As EventArgs) Handles BtnLogin.Click
        Try
            ' If the validation provider rejects the inputs, nothing is saved and no call is made.
            If dvpData.Validate Then
                ' Settings are persisted before authenticating, so a changed address or timeout is
                ' kept even when the login then fails.
                My.Settings.BaseWebServiceAddress = TxtWebService.Text
                My.Settings.ServiceTimeout = TxtServiceTimeOut.Text
                My.Settings.Save()
                URServices.BaseWebServiceAddress = My.Settings.BaseWebServiceAddress
                URServices.ServiceTimeout = My.Settings.ServiceTimeout
                ' Runs after the address and timeout are copied, so the service endpoints are
                ' rebuilt from the new values.
                URServices.InitWebServiceAddress()

                Dim encusername As String = SecurityManager.BuildAuthenticationString(TxtUsername.Text, TxtPassword.Text)
                Dim strDetail As String = ""
                Dim Version As String
                ' With a debugger attached, the literal DEBUG is sent as the version instead of
                ' currentVersion.
                If Not System.Diagnostics.Debugger.IsAttached Then
                    Version = currentVersion
                Else
                    Version = "DEBUG"
                End If
                ' Domain mode uses a separate call that also passes the SSO setting. Both calls
                ' send the last address in the host's resolved address list and the machine name,
                ' and fill strDetail.
                If My.Settings.DomainAuthentication Then
                    Result = URServices.SecurityService.AuthenticationByDomain(encusername, Dns.GetHostEntry(Dns.GetHostName).AddressList.Last.ToString(), System.Environment.MachineName, strDetail, My.Settings.SSO, Version)
                Else
                    Result = URServices.SecurityService.Authentication(encusername, Dns.GetHostEntry(Dns.GetHostName).AddressList.Last.ToString(), System.Environment.MachineName, strDetail, Version)
                End If
                Select Case Result
                    Case AuthenticationResult.Success
                        ' Gives the service wrappers the user's credentials before the user
                        ' lookup. The lookup uses the trimmed username, so stray spaces do not
                        ' prevent a match.
                        URServices.SetServicesUserPass(TxtUsername.Text, TxtPassword.Text)
                        Dim dtUsers As New RS_SettingService.dsCISecurity._UsersDataTable
                        dtUsers = URServices.SettingService.GetUserByID(Trim(TxtUsername.Text))
                        If dtUsers.Count > 0 Then
                            LogonUser = dtUsers(0)
                        End If
                        Me.Close()
                    Case AuthenticationResult.Connection_To_Database_Failed
                        MessageBox.Show("Error! Connecting with User Authentication Server (Database)" & vbCrLf & strDetail, "Connection Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Case AuthenticationResult.Inactive_User
                        MessageBox.Show("Your User is Inactive" & vbCrLf & "Please contact System Administrator", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Case AuthenticationResult.Lock_User
                        MessageBox.Show("Your User has been locked down" & vbCrLf & "Because of several time of entering wrong password" & vbCrLf & "Please contact System Administrator", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Case AuthenticationResult.Username_Password_Wrong
                        MessageBox.Show("Error! Username or Password is Wrong", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Case AuthenticationResult.User_Validaty_Period_Finished
                        MessageBox.Show("Error! Your User Validity Time Period Finished" & vbCrLf & "Please contact System Administrator", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Case AuthenticationResult.Software_Not_Activate
                        MessageBox.Show("Error! The software is not activate, Please first activate the software", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Case AuthenticationResult.Not_Allow_Version
                        MessageBox.Show("Error! You should update the software to the new version", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' An expired password still counts as a logon: the user row is loaded and the
                    ' form closes. The caller tells this apart from success only through Result.
                    Case AuthenticationResult.Password_Expired
                        URServices.SetServicesUserPass(TxtUsername.Text, TxtPassword.Text)
                        Dim dtUsers As New RS_SettingService.dsCISecurity._UsersDataTable
                        dtUsers = URServices.SettingService.GetUserByID(Trim(TxtUsername.Text))
                        If dtUsers.Count > 0 Then
                            LogonUser = dtUsers(0)
                        End If
                        MessageBox.Show("Password Expired. Press OK Change Your Password", "Password Expired", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Me.Close()
                    Case AuthenticationResult.User_Locked_Inactive
                        MessageBox.Show("User Locked - Inactive More Than Allowed Days" & vbCrLf & "Please Contact Administrator to Unlock", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Case AuthenticationResult.User_Marked_Inactive
                        MessageBox.Show("User Marked as Dormant, Please Contact Administrator to Unlock", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Case AuthenticationResult.User_Suspended
                        MessageBox.Show("User Suspended, Please Contact Administrator to Unlock", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Select
            End If
        Catch ex As Exception
            ' The exception policy decides what happens to the error; the exception is rethrown
            ' only when the policy says so.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub FormLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TxtWebService.Text = My.Settings.BaseWebServiceAddress
        TxtServiceTimeOut.Text = My.Settings.ServiceTimeout

        If Not System.Diagnostics.Debugger.IsAttached Then
            Text += " - " & currentVersion
        Else
            Text += " - " & "Debug Mode"
        End If
    End Sub

    Private Sub TxtUsername_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtUsername.KeyDown
        ' And is evaluated after the comparison here, so the test needs both the Control key and
        ' S.
        If e.Control And e.KeyCode = Keys.S Then
            resizeTimer.Interval = 5
            resizeTimer.Enabled = True
            TxtWebService.Visible = True
            lblWebServices.Visible = True
            TxtServiceTimeOut.Visible = True
            lblTimeout.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The designer-generated controls must exist before the Load handler reads and writes their
    ''' text.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
