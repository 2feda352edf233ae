' Handles exceptions routed through Enterprise Library exception handling and turns them into user
' dialogs. A message security exception shows the error and its inner details, then reopens the
' login form, and the application exits unless the login result is 1. An exception that carries
' one of three session messages and has no inner exception tells the user to log in again, sets
' the forced-logout flag and exits. Any other exception goes to a DevExpress message box, and
' every path returns the same exception it received. A companion text formatter writes the
' exception type's full name and leaves out stack traces.
Imports System.Text
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.Configuration
Imports Microsoft.Practices.EnterpriseLibrary.Common.Configuration

<ConfigurationElementType(GetType(CustomHandlerData))>
Public Class AppMessageExceptionHandler
    Implements Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.IExceptionHandler

    ''' <summary>
    '''     Initializes a new instance of the <see cref="AppMessageExceptionHandler" /> class.
    ''' </summary>
    Public Sub New(ignore As Specialized.NameValueCollection)
    End Sub

    ''' <summary>
    ''' Handles the exception.
    ''' </summary>
    ''' <param name="e">Object containing exception to handle.</param>
    ''' <param name="correlationID">Current correlation id.</param>
    ''' <returns>Exception to handle</returns>
    Public Function HandleException(e As Exception, correlationID As Guid) As Exception _
     Implements Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.IExceptionHandler.HandleException
        ' This is an exact type comparison, so a subclass of MessageSecurityException does not
        ' take this branch.
        If e.[GetType]() Is GetType(System.ServiceModel.Security.MessageSecurityException) Then
            MessageBox.Show(ExceptionToStringMsg(e), "Application Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)

            Dim fl As FormLogin = New FormLogin
            fl.ShowDialog()
            ' Any login result other than 1 ends the application.
            If fl.Result <> 1 Then
                Application.Exit()
            End If
            Return (e)
        ElseIf e.Message = "session missing" OrElse e.Message = "session was kicked out" OrElse e.Message = "session expired" Then
            If e.InnerException Is Nothing Then
                MessageBox.Show("Session expired. Please login again.", "Session expired", MessageBoxButtons.OK, MessageBoxIcon.Information)
                g_bForceLogOut = True
                Application.Exit()
                Return (e)
            End If
        End If

        If ShowThreadExceptionDialog(e) = MsgBoxResult.Abort Then Application.Exit()
        Return (e)
    End Function

    Private Function ShowThreadExceptionDialog(e As Exception) As MsgBoxResult
        ' Errors raised while showing the box are ignored.
        On Error Resume Next
        DevExpress.XtraEditors.XtraMessageBox.Show(e.Message, "Application Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
    End Function

    Private Sub FilterMsg(ByRef r_ShowMsg As Object)
        InStr(r_ShowMsg, ":line")
    End Sub

    ''' <summary>
    ''' With no inner exception only the message line is built. With an empty message only the
    ''' inner-exception block appears.
    ''' </summary>
    Private Function ExceptionToStringMsg(ByVal ex As Exception) As String
        Dim sb As New StringBuilder()

        If Not String.IsNullOrEmpty(ex.Message) Then
            sb.Append("ErrorMsg : " & ex.Message)
        End If

        If ex.InnerException IsNot Nothing Then
            Dim exInner As Exception = ex.InnerException
            sb.AppendLine("InnerException: ")
            sb.AppendLine("Exception Type : " & exInner.[GetType]().Name)
            sb.AppendLine("Source : " & exInner.Source)
            sb.AppendLine("Message : " & exInner.Message)
            sb.AppendLine("Stack Trace : ")
            sb.AppendLine(exInner.StackTrace)
        End If
        Return sb.ToString()
    End Function
End Class

Public Class AppTextExceptionFormatter
    Inherits Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.TextExceptionFormatter
    Public Sub New(writer As IO.TextWriter, exception As Exception, handlingInstanceID As Guid)
        MyBase.New(writer, exception, handlingInstanceID)
    End Sub
    ''' <summary>
    ''' This override has an empty body, so formatted output carries no stack trace.
    ''' </summary>
    Protected Overrides Sub WriteStackTrace(stackTrace As String)

    End Sub

    Protected Overrides Sub WriteExceptionType(exceptionType As Type)
        MyBase.Indent()
        MyBase.Writer.WriteLine("Type : {0}", exceptionType.FullName)
    End Sub
End Class
