Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Configuration
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

''' <summary>
''' Endpoint behavior that URServices adds to every client but SecurityService: each outgoing
''' request carries the signed-in user in an HTTP header, by which the server finds the user's
''' session.
''' </summary>
Public Class HeaderBehaviorExtension
    Inherits BehaviorExtensionElement
    Implements IEndpointBehavior

    ''' <summary>
    ''' Key of the HTTP header set on each outgoing request while a user is signed in. Changing this
    ''' value changes the header key on every such request.
    ''' </summary>
    Public Const UserHeaderName As String = "UserID"

    ''' <summary>
    ''' Returns this same class, so configuration both reads the element and, through
    ''' CreateBehavior, gets a new behavior instance of that type.
    ''' </summary>
    Public Overrides ReadOnly Property BehaviorType As Type
        Get
            Return GetType(HeaderBehaviorExtension)
        End Get
    End Property

    Protected Overrides Function CreateBehavior() As Object
        Return New HeaderBehaviorExtension
    End Function

    ''' <summary>
    ''' This is the only hook here with an effect: it adds one inspector per client runtime. The
    ''' binding, dispatch and validation methods below are empty, so on a service endpoint this
    ''' behavior does nothing.
    ''' </summary>
    Public Sub ApplyClientBehavior(endpoint As ServiceEndpoint, clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
        clientRuntime.MessageInspectors.Add(New HeaderMessageInspector)
    End Sub

    Public Sub AddBindingParameters(endpoint As ServiceEndpoint, bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyDispatchBehavior(endpoint As ServiceEndpoint, endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
    End Sub

    Public Sub Validate(endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
    End Sub

    Private Class HeaderMessageInspector
        Implements IClientMessageInspector

        Public Function BeforeSendRequest(ByRef request As Message, channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
            ' Without a signed-in user the request goes out with no header. Nothing is also the
            ' correlation state that AfterReceiveReply then receives.
            If SecurityManager.CurrentUser Is Nothing Then Return Nothing
            Dim http As HttpRequestMessageProperty
            ' Reuses the HTTP property when one is already attached, so headers set earlier are
            ' kept. Otherwise a new property is attached.
            If request.Properties.ContainsKey(HttpRequestMessageProperty.Name) Then
                http = CType(request.Properties(HttpRequestMessageProperty.Name), HttpRequestMessageProperty)
            Else
                http = New HttpRequestMessageProperty
                request.Properties.Add(HttpRequestMessageProperty.Name, http)
            End If
            ' Indexer assignment replaces an existing UserID value rather than adding a second
            ' one.
            http.Headers(UserHeaderName) = SecurityManager.CurrentUser.qUserID
            Return Nothing
        End Function

        ''' <summary>
        ''' Replies are not inspected.
        ''' </summary>
        Public Sub AfterReceiveReply(ByRef reply As Message, correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
        End Sub
    End Class
End Class
