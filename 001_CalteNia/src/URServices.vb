' Builds and holds one shared WCF client per remote service, all pointing at the same base
' address. InitWebServiceAddress must run first. It reads BaseWebServiceAddress and
' ServiceTimeout, assembles one custom binding (on Mono, a cut-down one), and creates eight
' clients that share it. AddBehaviour then gives those eight the shared credentials object and a
' header behavior. The security client gets a plain basic HTTP binding instead.
' SetServicesUserPass runs afterwards to write the login into every client except the security
' one.
Imports System.IdentityModel.Selectors
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Threading
Imports Microsoft.ServiceModel.Samples

Public Class URServices
    Public Shared BaseWebServiceAddress As String

    ''' <summary>
    ''' Read as minutes: it sets every open, send, receive and close timeout and the
    ''' message-security clock skew, so 5 gives 00:05:00 for each.
    ''' </summary>
    Public Shared ServiceTimeout As UInteger
    ''' <summary>
    ''' Each client field is replaced with a new instance on every InitWebServiceAddress call and
    ''' stays Nothing until the first one.
    ''' </summary>
    Public Shared AccountingService As RS_AccountService.AccountServiceClient
    Public Shared AgentService As RS_AgentService.AgentServiceClient
    Public Shared UtilitiesService As RS_UtilitiesService.UtilitiesServiceClient
    Public Shared TransactionService As RS_TransactionService.TransactionServiceClient
    Public Shared GeneralService As RS_GeneralService.GeneralServiceClient
    Public Shared ProcessService As RS_ProcessingService.ProcessingServiceClient
    Public Shared SecurityService As RS_SecurityService.SecurityServiceClient
    Public Shared SettingService As RS_SettingService.SettingServiceClient
    Public Shared ReportingService As RS_ReportingService.ReportingServiceClient

    ''' <summary>
    ''' A single instance added to every endpoint that goes through AddBehaviour; its certificate
    ''' settings are filled in during InitWebServiceAddress.
    ''' </summary>
    Private Shared credentials As ClientCredentials = New ClientCredentials

    Public Shared BaseQueryString As String = ""

    Private Shared _HttpsEnabled As Boolean = False

    Private Shared Function ValidateRemoteCertificate(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal sslPolicyErrors As SslPolicyErrors) As Boolean
        ' Returns True only when the SSL policy check found no problem, so it accepts exactly what
        ' the default check would.
        Return sslPolicyErrors = SslPolicyErrors.None
    End Function

    Public Shared Sub InitWebServiceAddress()
        Try

            If BaseWebServiceAddress.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
                _HttpsEnabled = True
                ' ServicePointManager is process-wide, so this callback governs every HTTP request
                ' in the process and stays installed if a later call switches to plain HTTP.
                ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateRemoteCertificate

            Else
                _HttpsEnabled = False
            End If


            ' Elements are added in stack order: transaction flow, security, encoding, transport;
            ' WCF needs the transport last and the encoder next to it, so any new element belongs
            ' before the compression step.
            Dim serviceBinding As New CustomBinding()

            ' Mono's WCF can build neither TransactionFlowBindingElement with the default protocol
            ' ("Mono does not support DTC") nor secure-conversation channels ("channel type
            ' IRequestSessionChannel is not supported"), so those two elements are added only when
            ' not running on Mono.
            Dim onMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
            Dim transactionFlowBindingElement As New TransactionFlowBindingElement()
            If Not onMono Then serviceBinding.Elements.Add(transactionFlowBindingElement)

            ' Username-over-SSL security acts as the bootstrap that the secure-conversation
            ' element below wraps.
            Dim WSS11SasSLbinding As SymmetricSecurityBindingElement = SecurityBindingElement.CreateUserNameForSslBindingElement()

            WSS11SasSLbinding.MessageSecurityVersion = MessageSecurityVersion.WSSecurity11WSTrustFebruary2005WSSecureConversationFebruary2005WSSecurityPolicy11BasicSecurityProfile10

            ' The cast relies on CreateSecureConversationBindingElement returning a symmetric
            ' element.
            Dim customSecure As SymmetricSecurityBindingElement = CType(SecurityBindingElement.CreateSecureConversationBindingElement(WSS11SasSLbinding), SymmetricSecurityBindingElement)
            ' CInt throws OverflowException for a ServiceTimeout above Integer.MaxValue, which the
            ' catch below passes on.
            customSecure.LocalClientSettings.MaxClockSkew = New TimeSpan(0, CInt(ServiceTimeout), 0)
            customSecure.LocalServiceSettings.MaxClockSkew = New TimeSpan(0, CInt(ServiceTimeout), 0)


            customSecure.MessageSecurityVersion = MessageSecurityVersion.WSSecurity11WSTrustFebruary2005WSSecureConversationFebruary2005WSSecurityPolicy11BasicSecurityProfile10

            If Not onMono Then serviceBinding.Elements.Add(customSecure)

            'Set service calls timeout
            serviceBinding.CloseTimeout = TimeSpan.FromMinutes(ServiceTimeout)
            serviceBinding.SendTimeout = TimeSpan.FromMinutes(ServiceTimeout)
            serviceBinding.OpenTimeout = TimeSpan.FromMinutes(ServiceTimeout)
            serviceBinding.ReceiveTimeout = TimeSpan.FromMinutes(ServiceTimeout)

            'Compression
            Dim gz As New GZipMessageEncodingBindingElement(New BinaryMessageEncodingBindingElement())
            serviceBinding.Elements.Add(gz)  'Compression

            ' Only the security client uses this binding; the other eight use serviceBinding.
            Dim basicHttpbinding As HttpBindingBase
            Dim httpTransportBindingElement As New HttpTransportBindingElement()

            ' Lets check SSL
            If _HttpsEnabled Then
                basicHttpbinding = New BasicHttpsBinding()
                ' HttpsTransportBindingElement derives from HttpTransportBindingElement, so the
                ' same variable holds either; the plain one built above is dropped here.
                httpTransportBindingElement = New HttpsTransportBindingElement()
            Else
                basicHttpbinding = New BasicHttpBinding()
            End If

            ' 67108864 bytes is 64 × 1024 × 1024, i.e. 64 MiB; the basic binding gets the same
            ' limit below.
            httpTransportBindingElement.MaxReceivedMessageSize = 67108864

            ' Added last so it is the bottom of the stack.
            serviceBinding.Elements.Add(httpTransportBindingElement)

            basicHttpbinding.MaxReceivedMessageSize = 67108864

            'Set service calls timeout
            basicHttpbinding.CloseTimeout = TimeSpan.FromMinutes(ServiceTimeout)
            basicHttpbinding.SendTimeout = TimeSpan.FromMinutes(ServiceTimeout)
            basicHttpbinding.OpenTimeout = TimeSpan.FromMinutes(ServiceTimeout)
            basicHttpbinding.ReceiveTimeout = TimeSpan.FromMinutes(ServiceTimeout)

            ' Custom mode hands server certificates to the validator set on the next line; this
            ' must happen before AddBehaviour attaches the credentials to the endpoints.
            credentials.ServiceCertificate.Authentication.CertificateValidationMode = System.ServiceModel.Security.X509CertificateValidationMode.Custom
            credentials.ServiceCertificate.Authentication.CustomCertificateValidator = New MyX509Validator()

            ' Each secured client pairs the shared binding with the address base + "/<Name>.svc"
            ' and the same fixed DNS identity, which message security compares with the server
            ' certificate.
            AccountingService = New RS_AccountService.AccountServiceClient(serviceBinding, New EndpointAddress(New Uri(BaseWebServiceAddress + "/AccountService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(AccountingService.Endpoint)


            AgentService = New RS_AgentService.AgentServiceClient(serviceBinding, New EndpointAddress(New Uri(BaseWebServiceAddress + "/AgentService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(AgentService.Endpoint)


            UtilitiesService = New RS_UtilitiesService.UtilitiesServiceClient(serviceBinding, New EndpointAddress(New Uri(BaseWebServiceAddress + "/UtilitiesService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(UtilitiesService.Endpoint)


            TransactionService = New RS_TransactionService.TransactionServiceClient(serviceBinding, New EndpointAddress(New Uri(BaseWebServiceAddress + "/TransactionService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(TransactionService.Endpoint)


            GeneralService = New RS_GeneralService.GeneralServiceClient(serviceBinding, New EndpointAddress(New Uri(BaseWebServiceAddress + "/GeneralService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(GeneralService.Endpoint)


            ProcessService = New RS_ProcessingService.ProcessingServiceClient(serviceBinding, New EndpointAddress(New Uri(BaseWebServiceAddress + "/ProcessingService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(ProcessService.Endpoint)

            ReportingService = New RS_ReportingService.ReportingServiceClient(serviceBinding, New EndpointAddress(New Uri(BaseWebServiceAddress + "/ReportingService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(ReportingService.Endpoint)

            ' Built from a string address with no explicit identity and not passed to
            ' AddBehaviour, so it carries neither the shared credentials nor the header behavior.
            SecurityService = New RS_SecurityService.SecurityServiceClient(basicHttpbinding, New EndpointAddress(BaseWebServiceAddress + "/SecurityService.svc"))


            SettingService = New RS_SettingService.SettingServiceClient(serviceBinding, New EndpointAddress(New Uri(BaseWebServiceAddress + "/SettingService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(SettingService.Endpoint)

            ' On Mono all nine endpoints, including the security one, get the behavior that clears
            ' the synchronization context.
            If onMono Then
                For Each ep As ServiceEndpoint In {AccountingService.Endpoint, AgentService.Endpoint, UtilitiesService.Endpoint, TransactionService.Endpoint, GeneralService.Endpoint, ProcessService.Endpoint, ReportingService.Endpoint, SecurityService.Endpoint, SettingService.Endpoint}
                    ep.Behaviors.Add(New NoSynchronizationContextBehavior)
                Next
            End If

        Catch ex As Exception

            ' Rethrows with the stack intact; clients created before the failure remain in their
            ' fields.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Under Mono a call made on the UI thread can wait for ever: the HTTP client hands a step of
    ''' its work to the thread's SynchronizationContext, which the waiting call itself blocks. Each
    ''' call therefore runs without one; the reply puts it back (after a fault the next control
    ''' created installs it again).
    ''' </summary>
    Private Class NoSynchronizationContextBehavior
        Implements IEndpointBehavior, IClientMessageInspector

        ''' <summary>
        ''' The same instance serves as inspector for every call; it keeps no fields, because the
        ''' saved context travels as correlation state.
        ''' </summary>
        Public Sub ApplyClientBehavior(endpoint As ServiceEndpoint, clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
            clientRuntime.MessageInspectors.Add(Me)
        End Sub

        ''' <summary>
        ''' The returned value, possibly Nothing, is what WCF passes back to AfterReceiveReply for
        ''' this call.
        ''' </summary>
        Public Function BeforeSendRequest(ByRef request As Message, channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
            Dim context As SynchronizationContext = SynchronizationContext.Current
            SynchronizationContext.SetSynchronizationContext(Nothing)
            Return context
        End Function

        Public Sub AfterReceiveReply(ByRef reply As Message, correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
            ' A Nothing correlation state restores Nothing, leaving a thread that had no context
            ' without one.
            SynchronizationContext.SetSynchronizationContext(CType(correlationState, SynchronizationContext))
        End Sub

        ''' <summary>
        ''' This and the next two methods are empty because the behavior acts only on the client
        ''' runtime.
        ''' </summary>
        Public Sub AddBindingParameters(endpoint As ServiceEndpoint, bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
        End Sub

        Public Sub ApplyDispatchBehavior(endpoint As ServiceEndpoint, endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
        End Sub

        Public Sub Validate(endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
        End Sub
    End Class

    ''' <summary>
    ''' Removes one existing behavior by trying index 1, then 0. With two or more entries the second
    ''' one goes; with exactly one, that one goes. Out-of-range errors are swallowed, so with none
    ''' nothing is removed.
    ''' </summary>
    Private Shared Sub AddBehaviour(ByRef EP As ServiceEndpoint)
        ' HttpHeaderService by default insert header into wsHttpbinding object binding
        Try
            EP.Behaviors.RemoveAt(1)
        Catch ex As Exception

            Try
                EP.Behaviors.RemoveAt(0)
            Catch ex2 As Exception

                Try
                    EP.Behaviors.RemoveAt(2)
                Catch ex3 As Exception

                End Try

            End Try

        End Try

        ' Behaviors is keyed by type, so this Add throws if a ClientCredentials is still present.
        ' The same credentials instance goes on every endpoint, so its validator settings apply to
        ' all of them.
        EP.Behaviors.Add(credentials)
        EP.Behaviors.Add(New HeaderBehaviorExtension)

    End Sub

    ''' <summary>
    ''' Requires InitWebServiceAddress to have run, or the first line throws NullReferenceException.
    ''' Sets the username and password on all clients except SecurityService, which is left
    ''' untouched.
    ''' </summary>
    Public Shared Sub SetServicesUserPass(ByVal User As String, ByVal Pass As String)
        AccountingService.ClientCredentials.UserName.UserName = User
        AccountingService.ClientCredentials.UserName.Password = Pass

        AgentService.ClientCredentials.UserName.UserName = User
        AgentService.ClientCredentials.UserName.Password = Pass


        UtilitiesService.ClientCredentials.UserName.UserName = User
        UtilitiesService.ClientCredentials.UserName.Password = Pass


        TransactionService.ClientCredentials.UserName.UserName = User
        TransactionService.ClientCredentials.UserName.Password = Pass


        GeneralService.ClientCredentials.UserName.UserName = User
        GeneralService.ClientCredentials.UserName.Password = Pass



        ProcessService.ClientCredentials.UserName.UserName = User
        ProcessService.ClientCredentials.UserName.Password = Pass

        ReportingService.ClientCredentials.UserName.UserName = User
        ReportingService.ClientCredentials.UserName.Password = Pass

        SettingService.ClientCredentials.UserName.UserName = User
        SettingService.ClientCredentials.UserName.Password = Pass

    End Sub

End Class
