Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports ValmeLor._Enum

Namespace My
    ' The following events are available for MyApplication:
    ' Startup: Raised when the application starts, before the startup form is created.
    ' Shutdown: Raised after all application forms are closed.
    Partial Friend Class MyApplication

        ''' <summary>
        ''' Sign-in comes before the main window: FormLogin closes on Success or Password_Expired
        ''' only, and any other Result (the window closed by the user) ends the program here. An
        ''' expired password has to be changed first, as the login's message says.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Try
                Dim fl As New FormLogin
                fl.ShowDialog()
                If fl.Result <> AuthenticationResult.Success AndAlso fl.Result <> AuthenticationResult.Password_Expired Then
                    e.Cancel = True
                    Return
                End If
                CalteNia.SecurityManager.CurrentUser = fl.LogonUser

                If fl.Result = AuthenticationResult.Password_Expired Then
                    Dim fc As New FormHomeChangePassword
                    fc.Set_UserID(fl.LogonUser.qUserID)
                    fc.ShowDialog()
                    If Not fc.Get_Status Then
                        e.Cancel = True
                        Return
                    End If
                End If

                ' Company, business date, month closing day and sequences from the server.
                UpdateGlobalVariable()
            Catch ex As Exception
                e.Cancel = True
                If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
            End Try
        End Sub

    End Class
End Namespace
