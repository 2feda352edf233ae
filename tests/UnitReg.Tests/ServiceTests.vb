Imports CalteNia
Imports Xunit

' The client library against the server stand-in: clients, sign-in, the user, the globals.
Public Class ServiceTests
    ''' <summary>
    ''' The timeout of 1 matches what TypeLogin types into FormLogin. InitWebServiceAddress is
    ''' called only after both the address and the timeout are set.
    ''' </summary>
    Private Shared Sub Connect(ByVal base As String)
        URServices.BaseWebServiceAddress = base
        URServices.ServiceTimeout = 1
        URServices.InitWebServiceAddress()
    End Sub

    Private Shared Function SignIn(ByVal user As String, ByVal password As String) As Integer
        ' The result comes back as an Integer, which the callers cast to AuthenticationResult. The
        ' loopback address and this machine's name are sent as the client.
        Return URServices.SecurityService.Authentication(SecurityManager.BuildAuthenticationString(user, password), "127.0.0.1", Environment.MachineName, "", "test")
    End Function

    <Fact>
    Public Sub SignInChecksThePasswordAndTheUserIsRead()
        Connect(TheProgram.ServerBase)
        Assert.Equal(ValmeLor._Enum.AuthenticationResult.Success, CType(SignIn(TheProgram.AdminUser, TheProgram.AdminPassword), ValmeLor._Enum.AuthenticationResult))
        Assert.Equal(ValmeLor._Enum.AuthenticationResult.Username_Password_Wrong, CType(SignIn(TheProgram.AdminUser, "not-the-password"), ValmeLor._Enum.AuthenticationResult))
        Assert.Equal(TheProgram.AdminUser, URServices.SettingService.GetUserByID(TheProgram.AdminUser)(0).qUserID)
    End Sub

    <Fact>
    Public Sub AnUpdatedGlobalSurvivesARestartOfTheServer()
        ' A server of its own, so stopping and starting it leaves the shared server at
        ' TheProgram.ServerBase untouched.
        Using server As New PrivateServer(8741)
            Try
                Connect(server.Base)
                Dim globals = URServices.UtilitiesService.GlobalData()
                ' Adding 7 makes the expected value differ from whatever was stored, so the read
                ' after the restart cannot pass by chance.
                globals(0).CurrSequence += 7
                Dim expected As Integer = globals(0).CurrSequence
                URServices.UtilitiesService.UpdateGlobalCalsavo(globals)
                server.Stop()
                server.Start()
                Assert.Equal(expected, URServices.UtilitiesService.GlobalData()(0).CurrSequence)
            Finally
                ' Reconnects to the shared server so that later tests do not talk to the stopped
                ' private one.
                Connect(TheProgram.ServerBase)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PasswordPolicyFollowsTheStoredSetting()
        Connect(TheProgram.ServerBase)
        Dim settings = URServices.SettingService.GetSettingBySettingType("SECURITY")
        Dim minLength = settings.First(Function(r) r.S_Name = "PasswordMinLength")
        Dim before As String = minLength.S_Value
        minLength.S_Value = "9"
        URServices.SettingService.UpdateSetting(settings)
        Try
            ' "Short678" has 8 characters, one under the minimum of 9, while "Long56789" has
            ' exactly 9.
            Assert.NotEqual("Success", ValmeLor.AppSecurity.ValidatePassword(TheProgram.AdminUser, "Short678"))
            Assert.Equal("Success", ValmeLor.AppSecurity.ValidatePassword(TheProgram.AdminUser, "Long56789"))
        Finally
            ' AcceptChanges first marks the row unchanged, so setting S_Value back makes it
            ' modified again and UpdateSetting sends the restore.
            settings.AcceptChanges()
            minLength.S_Value = before
            URServices.SettingService.UpdateSetting(settings)
        End Try
    End Sub
End Class
