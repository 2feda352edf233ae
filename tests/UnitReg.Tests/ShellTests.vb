Imports Xunit

' The shell of the program: sign-in, tabs, change password, logout, the exception policy.
Public Class ShellTests
    <Fact>
    Public Sub BlankUserNameIsRefusedBeforeAnySignIn()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim f As New UnitReg.FormLogin
                   f.Show()
                   TheProgram.TypeLogin(f, "", TheProgram.AdminPassword)
                   Assert.True(f.Visible)
                   Assert.Empty(Ui.Messages)
                   Assert.NotEqual("", f.dvpData.GetError(f.TxtUsername))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AScreenOpensInOneTabThatClosesAfterConfirmation()
        Ui.Run(Sub()
                   Dim main As UnitReg.FormUnitRegMain = TheProgram.Main()
                   Dim home As UnitReg.FormHome = main.MdiChildren.OfType(Of UnitReg.FormHome)().Single()
                   ' Counts the tabs titled "Switch Group", so a second click that only reselects
                   ' the tab keeps the count at 1.
                   Dim tabs As Func(Of Integer) = Function() home.XtcHome.TabPages.Cast(Of TabPage)().Count(Function(p) p.Text = "Switch Group")
                   main.BBISwitchGroup.PerformClick()
                   main.BBISwitchGroup.PerformClick()
                   Assert.Equal(1, tabs())
                   Ui.Reset()
                   Ui.Answer(DialogResult.Yes)
                   ' Closing the selected tab must ask for confirmation before it is removed.
                   Ui.ClickCloseButton(home.XtcHome, home.XtcHome.SelectedIndex)
                   Assert.Contains("Confirm to close this Tab?", Ui.Messages)
                   Assert.Equal(0, tabs())
                   ' The close button of a tab that is not the selected one closes that tab.
                   main.BBISwitchGroup.PerformClick()
                   ' Opening Currency after Switch Group leaves Currency as the selected tab, so
                   ' the close below targets a tab that is not selected.
                   main.BBICurrency.PerformClick()
                   Ui.Answer(DialogResult.Yes)
                   Ui.ClickCloseButton(home.XtcHome, home.XtcHome.TabPages.Cast(Of TabPage)().ToList().FindIndex(Function(p) p.Text = "Switch Group"))
                   Assert.Equal(0, tabs())
                   ' Closing the other tab leaves the selection on Currency.
                   Assert.Equal("Currency CALSAVO", home.XtcHome.SelectedTabPage.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChangedPasswordIsTheOneTheNextSignInNeeds()
        ' The Finally below restores AdminPassword through the service even if an assert fails,
        ' because other tests sign in with it.
        Const NewPassword As String = "Changed789"
        Try
            Ui.Run(Sub()
                       Dim main As UnitReg.FormUnitRegMain = TheProgram.Main()
                       Ui.Reset()
                       Ui.WhenModal(Sub(f)
                                        Dim cp As UnitReg.FormHomeChangePassword = CType(f, UnitReg.FormHomeChangePassword)
                                        cp.TxtOldPw.Text = TheProgram.AdminPassword
                                        cp.TxtNewPw1.Text = NewPassword
                                        cp.TxtNewPw2.Text = NewPassword
                                        cp.BtnSave.PerformClick()
                                    End Sub)
                       main.BBIChangePassword.PerformClick()
                       Assert.Contains("Password changed successfully!", Ui.Messages)
                       Dim login As New UnitReg.FormLogin
                       login.Show()
                       TheProgram.TypeLogin(login, TheProgram.AdminUser, TheProgram.AdminPassword)
                       ' The old password is refused, so the login form stays visible.
                       Assert.True(login.Visible)
                       TheProgram.TypeLogin(login, TheProgram.AdminUser, NewPassword)
                       Assert.Equal(ValmeLor._Enum.AuthenticationResult.Success, CType(login.Result, ValmeLor._Enum.AuthenticationResult))
                   End Sub)
        Finally
            CalteNia.URServices.SettingService.User_ChangePassword(TheProgram.AdminUser, NewPassword, TheProgram.AdminPassword)
        End Try
    End Sub

    <Fact>
    Public Sub LogoutRecordsTheClosedSessionAndEndsTheProgram()
        Ui.Run(Sub()
                   Dim main As UnitReg.FormUnitRegMain = TheProgram.Main()
                   Ui.Reset()
                   Ui.Answer(DialogResult.Yes)
                   main.BBILogout.PerformClick()
                   Assert.Contains("Confirm Logout?", Ui.Messages)
               End Sub)
        ' Checked outside Ui.Run, after the logout has been confirmed inside it.
        Assert.True(Ui.ProgramEnded(30000))
        ' Ordering by qLogID DESC puts the newest log row first, which must be the administrator's
        ' SessionClosed row.
        Dim log As DataTable = CalteNia.URServices.UtilitiesService.RunSQL("SELECT UserID, Result FROM UserAuthenticationLog ORDER BY qLogID DESC", "").Tables(0)
        Assert.Equal("SessionClosed", log.Rows(0)("Result"))
        Assert.Equal(TheProgram.AdminUser, log.Rows(0)("UserID"))
    End Sub

    <Fact>
    Public Sub ThePresentationPolicyShowsTheErrorThroughTheProgramsHandler()
        Ui.Run(Sub()
                   Ui.Reset()
                   ' The policy handles the exception itself, so HandleException returns False,
                   ' meaning no rethrow, and the text shows as a message.
                   Dim rethrow As Boolean = Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(New InvalidOperationException("Fund code F1 is in use"), "PresentationPolicy")
                   Assert.False(rethrow)
                   Assert.Contains("Fund code F1 is in use", Ui.Messages)
               End Sub)
    End Sub
End Class
