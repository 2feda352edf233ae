' Stand-in for Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.TextExceptionFormatter
' (Enterprise Library's plain-text exception report). Written from its caller
' (AppTextExceptionFormatter): Format writes a heading, then each exception of the chain (type,
' message, source, stack trace), indenting inner exceptions one tab per level; the Write* steps can
' be overridden.
Imports System.IO

Namespace Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

    Public Class TextExceptionFormatter

        Private ReadOnly _writer As TextWriter
        Private ReadOnly _exception As Exception
        Private ReadOnly _handlingInstanceId As Guid
        Private _innerDepth As Integer

        Public Sub New(ByVal writer As TextWriter, ByVal exception As Exception, ByVal handlingInstanceId As Guid)
            If writer Is Nothing Then Throw New ArgumentNullException("writer")
            If exception Is Nothing Then Throw New ArgumentNullException("exception")
            _writer = writer
            _exception = exception
            _handlingInstanceId = handlingInstanceId
        End Sub

        Public ReadOnly Property Writer As TextWriter
            Get
                Return _writer
            End Get
        End Property

        Public ReadOnly Property Exception As Exception
            Get
                Return _exception
            End Get
        End Property

        Public ReadOnly Property HandlingInstanceId As Guid
            Get
                Return _handlingInstanceId
            End Get
        End Property

        ''' <summary>
        ''' Unlike Enterprise Library's formatter, this stub writes no help link, none of the
        ''' exception's other properties or fields, and no additional information such as machine
        ''' name, app domain or thread identity. Each exception gives only its type, message, source
        ''' and stack trace.
        ''' </summary>
        Public Overridable Sub Format()
            WriteDescription()
            _writer.WriteLine("HandlingInstanceID: {0}", _handlingInstanceId)
            WriteDateTime(DateTime.UtcNow)
            _innerDepth = 0
            Dim ex As Exception = _exception
            Do While ex IsNot Nothing
                If _innerDepth > 0 Then
                    Indent()
                    _writer.WriteLine("Inner Exception")
                    Indent()
                    _writer.WriteLine("---------------")
                End If
                WriteExceptionType(ex.GetType())
                WriteMessage(ex.Message)
                WriteSource(ex.Source)
                WriteStackTrace(ex.StackTrace)
                ex = ex.InnerException
                _innerDepth += 1
            Loop
            _innerDepth = 0
        End Sub

        Protected Overridable Sub WriteDescription()
            _writer.WriteLine("An exception of type '{0}' occurred and was caught.", _exception.GetType().FullName)
            _writer.WriteLine(New String("-"c, 60))
        End Sub

        Protected Overridable Sub WriteDateTime(ByVal utcNow As DateTime)
            _writer.WriteLine(utcNow.ToLocalTime().ToString("G", System.Globalization.CultureInfo.InvariantCulture))
        End Sub

        ''' <summary>Writes one tab for each level of inner exception being written.</summary>
        Protected Overridable Sub Indent()
            For i As Integer = 1 To _innerDepth
                _writer.Write(vbTab)
            Next
        End Sub

        Protected Overridable Sub WriteExceptionType(ByVal exceptionType As Type)
            Indent()
            _writer.WriteLine("Type : {0}", exceptionType.AssemblyQualifiedName)
        End Sub

        Protected Overridable Sub WriteMessage(ByVal message As String)
            Indent()
            _writer.WriteLine("Message : {0}", message)
        End Sub

        Protected Overridable Sub WriteSource(ByVal source As String)
            Indent()
            _writer.WriteLine("Source : {0}", source)
        End Sub

        Protected Overridable Sub WriteStackTrace(ByVal stackTrace As String)
            Indent()
            _writer.Write("Stack Trace : ")
            If String.IsNullOrEmpty(stackTrace) Then
                _writer.WriteLine("The stack trace is unavailable.")
            Else
                _writer.WriteLine(stackTrace)
            End If
        End Sub

    End Class

End Namespace
