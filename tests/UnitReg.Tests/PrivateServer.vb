' Test helper: a server stand-in of the test's own (own port, own data folder), for a test that
' restarts the server. URSERVER_EXE names URServer.exe (tests/run.sh sets it).
Imports System.Diagnostics
Imports System.IO

Public Class PrivateServer
    Implements IDisposable

    Public ReadOnly Base As String
    Private ReadOnly _data As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private _process As Process

    Public Sub New(ByVal port As Integer)
        Base = "http://127.0.0.1:" & port & "/URServer"
        Directory.CreateDirectory(_data)
        Start()
    End Sub

    Public Sub Start()
        Dim info As New ProcessStartInfo("mono", """" & Environment.GetEnvironmentVariable("URSERVER_EXE") & """ " & Base & " """ & _data & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        _process = Process.Start(info)
        While Not _process.StandardOutput.ReadLine().Contains("listening")
        End While
    End Sub

    ''' <summary>Enter stops the server, as on its console.</summary>
    Public Sub [Stop]()
        _process.StandardInput.WriteLine()
        _process.WaitForExit(30000)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not _process.HasExited Then [Stop]()
        Directory.Delete(_data, True)
    End Sub
End Class
