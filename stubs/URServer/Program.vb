' Stand-in for the application server (URServer, not in this tree) that the client reaches through
' URServices. Usage: mono URServer.exe BASE DATAFOLDER, e.g.
'   mono URServer.exe http://127.0.0.1:8733/URServer ./data
' It stops on Enter or on SIGTERM/SIGINT.
Imports System.Threading
Imports Mono.Unix
Imports Mono.Unix.Native

Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: mono URServer.exe BASE DATAFOLDER   (e.g. http://127.0.0.1:8733/URServer ./data)")
            Return 2
        End If
        Store.Open(args(1))
        Dim host As New StandInHost(args(0))
        host.Open()
        Console.WriteLine("URServer listening at " & args(0) & " (data in " & IO.Path.GetFullPath(args(1)) & "). Enter or SIGTERM stops it.")

        Dim stopped As New ManualResetEvent(False)
        Dim reader As New Thread(Sub()
                                     ' No input (stdin closed) leaves only the signals to stop it.
                                     If Console.In.ReadLine() IsNot Nothing Then stopped.Set()
                                 End Sub) With {.IsBackground = True}
        reader.Start()
        Dim signals As UnixSignal() = {New UnixSignal(Signum.SIGTERM), New UnixSignal(Signum.SIGINT)}
        Dim watcher As New Thread(Sub()
                                      UnixSignal.WaitAny(signals)
                                      stopped.Set()
                                  End Sub) With {.IsBackground = True}
        watcher.Start()
        stopped.WaitOne()

        Try
            host.Close(TimeSpan.FromSeconds(5))
        Catch ex As Exception
            host.Abort()
        End Try
        Store.Close()
        Console.WriteLine("URServer stopped.")
        Return 0
    End Function

End Module
