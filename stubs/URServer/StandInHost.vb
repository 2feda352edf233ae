' Stand-in for the application server (URServer, not in this tree): hosts the nine services at
' BASE/XxxService.svc. The contracts are CalteNia's own client contracts, so names, namespaces,
' actions, message classes and fault contracts are the client's; each operation is answered by a
' handler (Handlers.vb) instead of a service class implementing the interface.
Imports System.Collections.ObjectModel
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports Microsoft.ServiceModel.Samples

''' <summary>The object WCF creates per call; the handlers do the work.</summary>
Public Class ServiceInstance
End Class

Public Class StandInHost
    Inherits ServiceHostBase

    Private ReadOnly _contracts As New Dictionary(Of String, ContractDescription)

    Public Sub New(ByVal baseAddress As String)
        ' The client's services and their contracts (as URServices builds its clients).
        Dim services As New Dictionary(Of String, Type) From {
            {"AccountService", GetType(CalteNia.RS_AccountService.IAccountService)},
            {"AgentService", GetType(CalteNia.RS_AgentService.IAgentService)},
            {"UtilitiesService", GetType(CalteNia.RS_UtilitiesService.IUtilitiesService)},
            {"TransactionService", GetType(CalteNia.RS_TransactionService.ITransactionService)},
            {"GeneralService", GetType(CalteNia.RS_GeneralService.IGeneralService)},
            {"ProcessingService", GetType(CalteNia.RS_ProcessingService.IProcessingService)},
            {"ReportingService", GetType(CalteNia.RS_ReportingService.IReportingService)},
            {"SecurityService", GetType(CalteNia.RS_SecurityService.ISecurityService)},
            {"SettingService", GetType(CalteNia.RS_SettingService.ISettingService)}}
        For Each pair In services
            Dim cd As ContractDescription = ContractDescription.GetContract(pair.Value)
            For Each op As OperationDescription In cd.Operations
                op.Behaviors.Add(New HandlerBehavior(pair.Key))
            Next
            _contracts.Add(pair.Key, cd)
        Next
        InitializeDescription(New UriSchemeKeyedCollection())
        For Each pair In _contracts
            ' Under Mono the client sends SecurityService over BasicHttpBinding and the others over
            ' gzip(binary) on HTTP, with a 64 MiB message limit (URServices.InitWebServiceAddress).
            Dim binding As Binding = If(pair.Key = "SecurityService", SecurityBinding(), ServicesBinding())
            AddServiceEndpoint(New ServiceEndpoint(pair.Value, binding, New EndpointAddress(baseAddress.TrimEnd("/"c) & "/" & pair.Key & ".svc")))
        Next
    End Sub

    Protected Overrides Function CreateDescription(ByRef implementedContracts As IDictionary(Of String, ContractDescription)) As ServiceDescription
        Dim sd As New ServiceDescription() With {.ServiceType = GetType(ServiceInstance), .Name = "URServer", .Namespace = "http://tempuri.org/"}
        sd.Behaviors.Add(New ServiceBehaviorAttribute With {.InstanceContextMode = InstanceContextMode.PerCall, .ConcurrencyMode = ConcurrencyMode.Multiple})
        implementedContracts = New Dictionary(Of String, ContractDescription)
        For Each cd As ContractDescription In _contracts.Values
            implementedContracts(cd.ConfigurationName) = cd
        Next
        Return sd
    End Function

    Private Shared Function ServicesBinding() As Binding
        Dim binary As New BinaryMessageEncodingBindingElement()
        SetMaxQuotas(binary.ReaderQuotas)
        Dim transport As New HttpTransportBindingElement() With {.MaxReceivedMessageSize = 67108864, .MaxBufferSize = 67108864}
        Return New CustomBinding(New GZipMessageEncodingBindingElement(binary), transport)
    End Function

    Private Shared Function SecurityBinding() As Binding
        Dim basic As New BasicHttpBinding() With {.MaxReceivedMessageSize = 67108864, .MaxBufferSize = 67108864}
        SetMaxQuotas(basic.ReaderQuotas)
        Return basic
    End Function

    Private Shared Sub SetMaxQuotas(ByVal q As System.Xml.XmlDictionaryReaderQuotas)
        q.MaxStringContentLength = Integer.MaxValue
        q.MaxArrayLength = Integer.MaxValue
        q.MaxBytesPerRead = Integer.MaxValue
        q.MaxNameTableCharCount = Integer.MaxValue
    End Sub

End Class

''' <summary>Puts the handler invoker and the fault-writing formatter on an operation.</summary>
Public Class HandlerBehavior
    Implements IOperationBehavior

    Private ReadOnly _service As String

    Public Sub New(ByVal service As String)
        _service = service
    End Sub

    Public Sub ApplyDispatchBehavior(ByVal operationDescription As OperationDescription, ByVal dispatchOperation As DispatchOperation) Implements IOperationBehavior.ApplyDispatchBehavior
        dispatchOperation.Invoker = New HandlerInvoker(_service, operationDescription)
        dispatchOperation.Formatter = New FaultFormatter(dispatchOperation.Formatter, operationDescription)
    End Sub

    Public Sub AddBindingParameters(ByVal operationDescription As OperationDescription, ByVal bindingParameters As BindingParameterCollection) Implements IOperationBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyClientBehavior(ByVal operationDescription As OperationDescription, ByVal clientOperation As ClientOperation) Implements IOperationBehavior.ApplyClientBehavior
    End Sub

    Public Sub Validate(ByVal operationDescription As OperationDescription) Implements IOperationBehavior.Validate
    End Sub
End Class

''' <summary>A fault to send instead of the reply (see FaultFormatter).</summary>
Public Class FaultReply
    Public Detail As Object
    Public Reason As String
    Public Action As String
End Class

''' <summary>
''' Calls the handler of the operation. A failed rule or error becomes the operation's ServiceFault
''' (the client catches FaultException(Of ServiceFault)).
''' </summary>
Public Class HandlerInvoker
    Implements IOperationInvoker

    Private ReadOnly _service As String
    Private ReadOnly _op As OperationDescription

    Public Sub New(ByVal service As String, ByVal op As OperationDescription)
        _service = service
        _op = op
    End Sub

    Public ReadOnly Property IsSynchronous As Boolean Implements IOperationInvoker.IsSynchronous
        Get
            Return True
        End Get
    End Property

    Public Function AllocateInputs() As Object() Implements IOperationInvoker.AllocateInputs
        Return New Object(_op.SyncMethod.GetParameters().Count(Function(p) Not p.IsOut) - 1) {}
    End Function

    Public Function Invoke(ByVal instance As Object, ByVal inputs() As Object, ByRef outputs() As Object) As Object Implements IOperationInvoker.Invoke
        Dim c As New OpCall(_service, _op.SyncMethod, inputs)
        Try
            Dim result As Object = Handlers.Run(c)
            outputs = c.Outputs()
            Return c.Reply(result)
        Catch ex As Exception
            Dim err As Exception = If(TypeOf ex Is TargetInvocationException AndAlso ex.InnerException IsNot Nothing, ex.InnerException, ex)
            If Not TypeOf err Is RuleException Then Console.Error.WriteLine("URServer: " & _service & "." & _op.Name & ": " & err.ToString())
            outputs = c.Outputs()
            If _op.Faults.Count = 0 Then Throw New FaultException(err.Message)
            Dim detail As Object = Activator.CreateInstance(_op.Faults(0).DetailType)
            CallByName(detail, "MessageText", CallType.Set, err.Message)
            If Not TypeOf err Is RuleException Then CallByName(detail, "StackTraceText", CallType.Set, err.StackTrace)
            Return New FaultReply With {.Detail = detail, .Reason = err.Message, .Action = _op.Faults(0).Action}
        End Try
    End Function

    Public Function InvokeBegin(ByVal instance As Object, ByVal inputs() As Object, ByVal callback As AsyncCallback, ByVal state As Object) As IAsyncResult Implements IOperationInvoker.InvokeBegin
        Throw New NotSupportedException()
    End Function

    Public Function InvokeEnd(ByVal instance As Object, ByRef outputs() As Object, ByVal result As IAsyncResult) As Object Implements IOperationInvoker.InvokeEnd
        Throw New NotSupportedException()
    End Function
End Class

''' <summary>
''' Writes the reply as WCF does (on a connection it then closes), except for a FaultReply, which goes out as a fault whose detail is
''' the ServiceFault in the form Mono's client reads it back (DataContractSerializer of the type).
''' </summary>
Public Class FaultFormatter
    Implements IDispatchMessageFormatter

    Private ReadOnly _inner As IDispatchMessageFormatter
    Private ReadOnly _op As OperationDescription

    Public Sub New(ByVal inner As IDispatchMessageFormatter, ByVal op As OperationDescription)
        _inner = inner
        _op = op
    End Sub

    Public Sub DeserializeRequest(ByVal message As Message, ByVal parameters() As Object) Implements IDispatchMessageFormatter.DeserializeRequest
        _inner.DeserializeRequest(message, parameters)
    End Sub

    Public Function SerializeReply(ByVal messageVersion As MessageVersion, ByVal parameters() As Object, ByVal result As Object) As Message Implements IDispatchMessageFormatter.SerializeReply
        Dim fault As FaultReply = TryCast(result, FaultReply)
        Dim reply As Message
        If fault Is Nothing Then
            reply = _inner.SerializeReply(messageVersion, parameters, result)
        Else
            Dim mf As MessageFault = MessageFault.CreateFault(FaultCode.CreateSenderFaultCode(Nothing), New FaultReason(fault.Reason),
                                                             fault.Detail, New DataContractSerializer(fault.Detail.GetType()))
            reply = Message.CreateMessage(messageVersion, mf, fault.Action)
        End If
        ' Each reply closes its connection: Mono's listener drops idle kept-alive connections after
        ' 15 s, and a request the client sends on one as it drops is never answered.
        Dim http As New HttpResponseMessageProperty()
        http.Headers(Net.HttpResponseHeader.Connection) = "close"
        reply.Properties(HttpResponseMessageProperty.Name) = http
        Return reply
    End Function
End Class
