' Stand-in for Microsoft.Practices.EnterpriseLibrary.ExceptionHandling (Enterprise Library's
' Exception Handling Application Block). Written from the program's callers: HandleException runs
' the handlers that the program's App.config lists for the named policy and says whether the caller
' should rethrow.
Imports System.Configuration
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.Configuration

Namespace Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

    ''' <summary>What happens after a policy's handlers have run.</summary>
    Public Enum PostHandlingAction
        None
        NotifyRethrow
        ThrowNewException
    End Enum

    ''' <summary>A handler a policy runs; built from configuration through a NameValueCollection constructor.</summary>
    Public Interface IExceptionHandler
        Function HandleException(ByVal exception As Exception, ByVal handlingInstanceId As Guid) As Exception
    End Interface

    Public NotInheritable Class ExceptionPolicy

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Runs the handlers of policyName in turn (each gets what the one before returned) and
        ''' returns True when the caller should rethrow the original exception. With
        ''' ThrowNewException the last handler's exception is thrown here.
        ''' </summary>
        Public Shared Function HandleException(ByVal exceptionToHandle As Exception, ByVal policyName As String) As Boolean
            If exceptionToHandle Is Nothing Then Throw New ArgumentNullException("exceptionToHandle")
            Dim settings As ExceptionHandlingSettings = ExceptionHandlingSettings.GetSettings()
            If settings Is Nothing Then
                Throw New ConfigurationErrorsException("The configuration section 'exceptionHandling' was not found in the application configuration file.")
            End If
            Dim policy As ExceptionPolicyData = settings.Policies.Get(policyName)
            If policy Is Nothing Then
                Throw New ConfigurationErrorsException("The exception policy '" & policyName & "' is not configured.")
            End If

            Dim handlingInstanceId As Guid = Guid.NewGuid()
            Dim current As Exception = exceptionToHandle
            For Each handlerData As CustomHandlerData In policy.Handlers
                Dim handler As IExceptionHandler = handlerData.CreateHandler()
                current = handler.HandleException(current, handlingInstanceId)
            Next

            Select Case policy.PostHandlingAction
                Case PostHandlingAction.NotifyRethrow
                    Return True
                Case PostHandlingAction.ThrowNewException
                    Throw If(current, exceptionToHandle)
                Case Else
                    Return False
            End Select
        End Function

    End Class

End Namespace
