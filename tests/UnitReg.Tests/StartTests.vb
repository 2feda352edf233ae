Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub SeededUserSignsInAndTheMainWindowOpensWithHomeAndReport()
        Ui.Run(Sub()
                   ' TheProgram.Main signs the administrator in through the startup handler, or
                   ' reuses the window it already opened.
                   Dim main As UnitReg.FormUnitRegMain = TheProgram.Main()
                   Assert.NotNull(main)
                   Assert.Equal(TheProgram.AdminUser, CalteNia.SecurityManager.CurrentUser.qUserID)
                   Assert.Contains(main.MdiChildren, Function(f) TypeOf f Is UnitReg.FormHome)
                   Assert.Contains(main.MdiChildren, Function(f) TypeOf f Is UnitReg.FormReport)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedWithTheProgramsMessage()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim f As New UnitReg.FormLogin
                   f.Show()
                   ' The wrong password keeps the form open and shows the program's refusal text.
                   TheProgram.TypeLogin(f, TheProgram.AdminUser, "wrong")
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Username or Password is Wrong"))
                   Assert.True(f.Visible)
                   f.Close()
               End Sub)
    End Sub
End Class
