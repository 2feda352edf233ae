' Test harness: starts the program as its own start does (My.Application's startup handler with
' FormLogin, then the main window), against the server stand-in that tests/run.sh starts.
Imports System.Collections.ObjectModel
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices

Public Module TheProgram
    Public ReadOnly ServerBase As String = If(Environment.GetEnvironmentVariable("URSERVER_BASE"), "http://127.0.0.1:8733/URServer")
    Public Const AdminUser As String = "admin"
    Public Const AdminPassword As String = "admin123"
    Private mainWindow As UnitReg.FormUnitRegMain
    Private mainGeneration As Integer

    ''' <summary>Types the user and password into FormLogin, as a user would, and clicks Login.</summary>
    Public Sub TypeLogin(ByVal f As UnitReg.FormLogin, ByVal user As String, ByVal password As String)
        f.TxtWebService.Text = ServerBase
        f.TxtServiceTimeOut.Text = "1"
        f.TxtUsername.Text = user
        f.TxtPassword.Text = password
        f.BtnLogin.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the program's startup handler (sign-in through FormLogin, globals) and opens the main
    ''' window; Nothing when the start ended the program. Call inside Ui.Run.
    ''' </summary>
    Public Function Start(ByVal user As String, ByVal password As String) As UnitReg.FormUnitRegMain
        Ui.WhenModal(Sub(f) TypeLogin(CType(f, UnitReg.FormLogin), user, password))
        Dim app As Object = Activator.CreateInstance(GetType(UnitReg.FormLogin).Assembly.GetType("UnitReg.My.MyApplication"), True)
        Dim e As New StartupEventArgs(New ReadOnlyCollection(Of String)(New String() {}))
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        app.GetType().GetMethod("MyApplication_Startup", flags).Invoke(app, New Object() {app, e})
        If e.Cancel Then Return Nothing
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form As UnitReg.FormUnitRegMain = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app, Nothing), UnitReg.FormUnitRegMain)
        form.Show()
        Return form
    End Function

    ''' <summary>The main window of the administrator's session, started once for all tests.</summary>
    Public Function Main() As UnitReg.FormUnitRegMain
        If mainWindow Is Nothing OrElse mainWindow.IsDisposed OrElse mainGeneration <> Ui.Generation Then
            mainWindow = Start(AdminUser, AdminPassword)
            mainGeneration = Ui.Generation
        End If
        Return mainWindow
    End Function

    ''' <summary>Clicks a ribbon item of the main window and returns the screen that it opened.</summary>
    Public Function Open(Of T As Control)(ByVal item As DevExpress.XtraBars.BarItem) As T
        item.PerformClick()
        For Each child As Form In Main().MdiChildren
            Dim screen As T = Ui.Find(Of T)(child)
            If screen IsNot Nothing Then Return screen
        Next
        Throw New InvalidOperationException(item.Caption & " opened no " & GetType(T).Name)
    End Function
End Module
