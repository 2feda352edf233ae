' Defines the client-side WCF contract for a remote service as request-reply operations, each
' taking one request object and returning one response object. A proxy or channel built over the
' interface turns each call into a SOAP message whose Action header is the string in that
' operation's attribute, and the service routes the message by that string. Every operation here
' uses XmlSerializer for its messages and declares the same ServiceFault detail, so a single
' handler for FaultException(Of ServiceFault) covers server-reported errors from any call. The
' contract sets no session mode, shares no state between operations and requires no call order.
Namespace RS_ReportingService
    
    ''' <summary>
    ''' ConfigurationName is the key that an endpoint's contract attribute in the application
    ''' configuration must name. It is RS_ReportingService.IAccountService, without the CalteNia
    ''' prefix that the CLR full name carries, so copying the type's full name into configuration
    ''' would not match. The GeneratedCode attribute marks the interface as tool-produced, so code
    ''' analysis treats it as generated code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_ReportingService.IAccountService")>  _
    Public Interface IAccountService
        
        ''' <summary>
        ''' Each Action is the contract namespace, the contract name and the operation name joined
        ''' by slashes, and ReplyAction is the same string with Response appended. Here a call goes
        ''' out ending in IAccountService/GetAccountbyAccountCode, and the reply must carry that
        ''' same string plus Response. Because the strings are explicit, renaming the method keeps
        ''' the wire contract, while editing a string breaks dispatch on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountbyAccountCode", ReplyAction:="http://tempuri.org/IAccountService/GetAccountbyAccountCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountbyAccountCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountbyAccountCode(ByVal request As CalteNia.RS_ReportingService.GetAccountbyAccountCodeRequest) As CalteNia.RS_ReportingService.GetAccountbyAccountCodeResponse
        
        ''' <summary>
        ''' The fault's Action is the operation name followed by ServiceFault and then Fault, and
        ''' its detail element is named ServiceFault in the URServer data-contract namespace. When a
        ''' returned fault's detail matches that name and namespace, the client raises
        ''' FaultException(Of ServiceFault). A detail that does not match arrives as an untyped
        ''' FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountCalsavoList", ReplyAction:="http://tempuri.org/IAccountService/GetAccountCalsavoListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountCalsavoListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountCalsavoList(ByVal request As CalteNia.RS_ReportingService.GetAccountCalsavoListRequest) As CalteNia.RS_ReportingService.GetAccountCalsavoListResponse
        
        ''' <summary>
        ''' SupportFaults:=True makes XmlSerializer handle the ServiceFault detail as well as the
        ''' request and response, so all three follow the same XML attributes and rules. Left False,
        ''' the fault detail alone would go through DataContractSerializer and follow data-contract
        ''' rules instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetClientViewbyAccountTop1orderbyServiceDate", ReplyAction:="http://tempuri.org/IAccountService/GetClientViewbyAccountTop1orderbyServiceDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetClientViewbyAccountTop1orderbyServiceDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientViewbyAccountTop1orderbyServiceDate(ByVal request As CalteNia.RS_ReportingService.GetClientViewbyAccountTop1orderbyServiceDateRequest) As CalteNia.RS_ReportingService.GetClientViewbyAccountTop1orderbyServiceDateResponse
        
        ''' <summary>
        ''' OperationContract leaves IsOneWay at its default of False and the method returns a
        ''' value, so the caller blocks until the reply or a fault arrives. A timeout or transport
        ''' failure comes back as an exception, never as a response object. No asynchronous variant
        ''' of this or any other operation is declared here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetTodayAccountbyFundHolding", ReplyAction:="http://tempuri.org/IAccountService/GetTodayAccountbyFundHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetTodayAccountbyFundHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTodayAccountbyFundHolding(ByVal request As CalteNia.RS_ReportingService.GetTodayAccountbyFundHoldingRequest) As CalteNia.RS_ReportingService.GetTodayAccountbyFundHoldingResponse
        
        ''' <summary>
        ''' The request class carries the whole input of the call, so a new input belongs as a
        ''' member of GetAccountBeneficialbyAccountClientRequest. Adding a second parameter to this
        ''' method would change the message shape the client produces on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountClient", ReplyAction:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountClientResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountClientServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountBeneficialbyAccountClient(ByVal request As CalteNia.RS_ReportingService.GetAccountBeneficialbyAccountClientRequest) As CalteNia.RS_ReportingService.GetAccountBeneficialbyAccountClientResponse
        
        ''' <summary>
        ''' Style and Use are not set on XmlSerializerFormat, so they keep their defaults of
        ''' Document and Literal. The SOAP body holds the request's XML exactly as XmlSerializer
        ''' writes it, with no SOAP encoding, and the response body is read back under the same
        ''' rules.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountBeneficialFlag", ReplyAction:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountBeneficialFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountBeneficialFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountBeneficialbyAccountBeneficialFlag(ByVal request As CalteNia.RS_ReportingService.GetAccountBeneficialbyAccountBeneficialFlagRequest) As CalteNia.RS_ReportingService.GetAccountBeneficialbyAccountBeneficialFlagResponse
        
        ''' <summary>
        ''' Request and response types are named with the CalteNia.RS_ReportingService prefix
        ''' although the interface sits in Namespace RS_ReportingService, which means the project's
        ''' root namespace is CalteNia. Moving the file to a project with another root namespace
        ''' would leave these full names unresolved.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountCatbyAccountCat", ReplyAction:="http://tempuri.org/IAccountService/GetAccountCatbyAccountCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountCatbyAccountCatServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountCatbyAccountCat(ByVal request As CalteNia.RS_ReportingService.GetAccountCatbyAccountCatRequest) As CalteNia.RS_ReportingService.GetAccountCatbyAccountCatResponse
        
        ''' <summary>
        ''' "Calsavo" and "calsavo" appear in different cases across action names. Each action is copied
        ''' exactly as the server publishes it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetBankAccountsdfbyBankAcc", ReplyAction:="http://tempuri.org/IAccountService/GetBankAccountsdfbyBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetBankAccountsdfbyBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccountsdfbyBankAcc(ByVal request As CalteNia.RS_ReportingService.GetBankAccountsdfbyBankAccRequest) As CalteNia.RS_ReportingService.GetBankAccountsdfbyBankAccResponse
        
        ''' <summary>
        ''' Actions live under the contract namespace, while the fault detail uses the URServer
        ''' data-contract namespace. The first identifies the operation and the second qualifies the
        ''' XML element of the detail, so changing either one affects a different part of message
        ''' matching.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetClientSdfbyClientCode", ReplyAction:="http://tempuri.org/IAccountService/GetClientSdfbyClientCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetClientSdfbyClientCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientSdfbyClientCode(ByVal request As CalteNia.RS_ReportingService.GetClientSdfbyClientCodeRequest) As CalteNia.RS_ReportingService.GetClientSdfbyClientCodeResponse
        
        ''' <summary>
        ''' Action comparison is exact and case-sensitive, so GetJalraNexypebyJalraNexype must be
        ''' spelled identically in the Action, the ReplyAction and the fault action. The method name
        ''' itself could differ without effect, because the explicit strings take precedence over
        ''' it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetJalraNexypebyJalraNexype", ReplyAction:="http://tempuri.org/IAccountService/GetJalraNexypebyJalraNexypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetJalraNexypebyJalraNexypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetJalraNexypebyJalraNexype(ByVal request As CalteNia.RS_ReportingService.GetJalraNexypebyJalraNexypeRequest) As CalteNia.RS_ReportingService.GetJalraNexypebyJalraNexypeResponse
        
        ''' <summary>
        ''' GetFundSdfbyFundCode and GetFundCalsavo are distinct operations, each with its own request
        ''' type, so one request cannot be sent to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundSdfbyFundCode", ReplyAction:="http://tempuri.org/IAccountService/GetFundSdfbyFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundSdfbyFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundSdfbyFundCode(ByVal request As CalteNia.RS_ReportingService.GetFundSdfbyFundCodeRequest) As CalteNia.RS_ReportingService.GetFundSdfbyFundCodeResponse
        
        ''' <summary>
        ''' The request object is the only input, so whatever selects the data travels inside
        ''' GetFundCalsavoRequest. XmlSerializer writes only public read/write properties and public
        ''' fields, so any member meant to reach the service must be public and writable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundCalsavo", ReplyAction:="http://tempuri.org/IAccountService/GetFundCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCalsavo(ByVal request As CalteNia.RS_ReportingService.GetFundCalsavoRequest) As CalteNia.RS_ReportingService.GetFundCalsavoResponse
        
        ''' <summary>
        ''' Like every operation in this contract, it has a request class and a response class named
        ''' after it. The pairing exists only in these declarations, so a renamed class must also be
        ''' renamed in the Function signature, or the interface no longer compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundClassSdfbyFundClass", ReplyAction:="http://tempuri.org/IAccountService/GetFundClassSdfbyFundClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundClassSdfbyFundClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundClassSdfbyFundClass(ByVal request As CalteNia.RS_ReportingService.GetFundClassSdfbyFundClassRequest) As CalteNia.RS_ReportingService.GetFundClassSdfbyFundClassResponse
        
        ''' <summary>
        ''' A ServiceFault reported by the service is a normal reply at the protocol level, so after
        ''' catching FaultException(Of ServiceFault) from this call the same proxy can be used
        ''' again. A CommunicationException or timeout instead leaves the channel faulted, and it
        ''' must be aborted and recreated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundStructurebyFundStructure", ReplyAction:="http://tempuri.org/IAccountService/GetFundStructurebyFundStructureResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundStructurebyFundStructureServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundStructurebyFundStructure(ByVal request As CalteNia.RS_ReportingService.GetFundStructurebyFundStructureRequest) As CalteNia.RS_ReportingService.GetFundStructurebyFundStructureResponse
        
        ''' <summary>
        ''' The Get…by… naming appears throughout, but the contract itself fixes nothing about how
        ''' results are selected. Only the request and response classes define what is sent and what
        ''' comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundTypebyFundType", ReplyAction:="http://tempuri.org/IAccountService/GetFundTypebyFundTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundTypebyFundTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundTypebyFundType(ByVal request As CalteNia.RS_ReportingService.GetFundTypebyFundTypeRequest) As CalteNia.RS_ReportingService.GetFundTypebyFundTypeResponse
        
        ''' <summary>
        ''' Method name and action both read GetFundCommCatbyFundComCat, with Comm and Com in
        ''' different halves. The action has to stay spelled exactly so, since the service matches
        ''' the whole string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundCommCatbyFundComCat", ReplyAction:="http://tempuri.org/IAccountService/GetFundCommCatbyFundComCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundCommCatbyFundComCatServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCommCatbyFundComCat(ByVal request As CalteNia.RS_ReportingService.GetFundCommCatbyFundComCatRequest) As CalteNia.RS_ReportingService.GetFundCommCatbyFundComCatResponse
        
        ''' <summary>
        ''' Each operation has its own fault Action, so a message inspector or log can tell from the
        ''' action header alone which call a ServiceFault came from, even though every operation
        ''' shares the same detail type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetTrailerComTypebyType", ReplyAction:="http://tempuri.org/IAccountService/GetTrailerComTypebyTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetTrailerComTypebyTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrailerComTypebyType(ByVal request As CalteNia.RS_ReportingService.GetTrailerComTypebyTypeRequest) As CalteNia.RS_ReportingService.GetTrailerComTypebyTypeResponse
        
        ''' <summary>
        ''' The underscore in Getv_ is part of the operation name and appears unchanged in the
        ''' Action, the ReplyAction and the fault action. It is legal in both VB identifiers and
        ''' URIs, so no escaping takes place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/Getv_AccountbyFundHstbyHistoryDate", ReplyAction:="http://tempuri.org/IAccountService/Getv_AccountbyFundHstbyHistoryDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/Getv_AccountbyFundHstbyHistoryDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Getv_AccountbyFundHstbyHistoryDate(ByVal request As CalteNia.RS_ReportingService.Getv_AccountbyFundHstbyHistoryDateRequest) As CalteNia.RS_ReportingService.Getv_AccountbyFundHstbyHistoryDateResponse
        
        ''' <summary>
        ''' The contract sets no ProtectionLevel and no session requirement, so security and
        ''' sessions are decided entirely by the binding configured for the endpoint that names this
        ''' contract's ConfigurationName.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/Getv_AccountClient", ReplyAction:="http://tempuri.org/IAccountService/Getv_AccountClientResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/Getv_AccountClientServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Getv_AccountClient(ByVal request As CalteNia.RS_ReportingService.Getv_AccountClientRequest) As CalteNia.RS_ReportingService.Getv_AccountClientResponse
        
        ''' <summary>
        ''' Any class implementing this interface must match each Function signature exactly. A
        ''' change to an operation's name, request type or response type here therefore has to be
        ''' made in every implementation too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetClientbyClientCodeAutoEmail", ReplyAction:="http://tempuri.org/IAccountService/GetClientbyClientCodeAutoEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/GetClientbyClientCodeAutoEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientbyClientCodeAutoEmail(ByVal request As CalteNia.RS_ReportingService.GetClientbyClientCodeAutoEmailRequest) As CalteNia.RS_ReportingService.GetClientbyClientCodeAutoEmailResponse
        
        ''' <summary>
        ''' Update operations use the same request-reply form as the reads. The caller gets an
        ''' UpdateClientViewResponse back and learns of a server-reported failure only through the
        ''' ServiceFault fault or an exception, not through a missing return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateClientView", ReplyAction:="http://tempuri.org/IAccountService/UpdateClientViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateClientViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateClientView(ByVal request As CalteNia.RS_ReportingService.UpdateClientViewRequest) As CalteNia.RS_ReportingService.UpdateClientViewResponse
        
        ''' <summary>
        ''' The attributes carry no transaction flow or other idempotency setting. A retry after a
        ''' timeout can therefore repeat the update if the first request had already reached the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateAccountCalsavo", ReplyAction:="http://tempuri.org/IAccountService/UpdateAccountCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateAccountCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAccountCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdateAccountCalsavoRequest) As CalteNia.RS_ReportingService.UpdateAccountCalsavoResponse
        
        ''' <summary>
        ''' Reads and updates share one ServiceFault detail type, so a caller cannot tell from the
        ''' fault's type which kind of failure occurred. Only the members of ServiceFault can carry
        ''' such a distinction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateAccountBeneficial", ReplyAction:="http://tempuri.org/IAccountService/UpdateAccountBeneficialResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateAccountBeneficialServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAccountBeneficial(ByVal request As CalteNia.RS_ReportingService.UpdateAccountBeneficialRequest) As CalteNia.RS_ReportingService.UpdateAccountBeneficialResponse
        
        ''' <summary>
        ''' XmlSerializerFormat is declared on each operation rather than once on the interface. A
        ''' single operation could be switched to another serializer by editing only its own
        ''' attributes; this one and all the others currently agree.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateAccountCat", ReplyAction:="http://tempuri.org/IAccountService/UpdateAccountCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateAccountCatServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAccountCat(ByVal request As CalteNia.RS_ReportingService.UpdateAccountCatRequest) As CalteNia.RS_ReportingService.UpdateAccountCatResponse
        
        ''' <summary>
        ''' FaultContract names ServiceFault by GetType, and the Name and Namespace given here must
        ''' agree with how that type serializes. Renaming the class does not change the
        ''' Name:="ServiceFault" the client looks for in the fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateBankAccountCalsavo", ReplyAction:="http://tempuri.org/IAccountService/UpdateBankAccountCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateBankAccountCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBankAccountCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdateBankAccountCalsavoRequest) As CalteNia.RS_ReportingService.UpdateBankAccountCalsavoResponse
        
        ''' <summary>
        ''' Request and response objects are serialized and sent by value. Changes the service makes
        ''' to its copy never flow back into the request instance the caller passed; results arrive
        ''' only in the returned response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateClientCalsavo", ReplyAction:="http://tempuri.org/IAccountService/UpdateClientCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateClientCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateClientCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdateClientCalsavoRequest) As CalteNia.RS_ReportingService.UpdateClientCalsavoResponse
        
        ''' <summary>
        ''' Each call blocks until its reply, and the contract declares no ordering between an
        ''' update and a later read. A caller that needs to see its own write must wait for this
        ''' reply before issuing the read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateJalraNexype", ReplyAction:="http://tempuri.org/IAccountService/UpdateJalraNexypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateJalraNexypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateJalraNexype(ByVal request As CalteNia.RS_ReportingService.UpdateJalraNexypeRequest) As CalteNia.RS_ReportingService.UpdateJalraNexypeResponse
        
        ''' <summary>
        ''' Operation names here pair with reads such as GetFundCalsavo, but each update has its own
        ''' request type. A response obtained from a read cannot be sent back as an update without
        ''' first being copied into an UpdateFundCalsavoRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundCalsavo", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdateFundCalsavoRequest) As CalteNia.RS_ReportingService.UpdateFundCalsavoResponse
        
        ''' <summary>
        ''' IsOneWay stays False even for writes, so the reply confirms that the service produced an
        ''' UpdateFundTypeResponse for this request. A one-way operation could declare no fault
        ''' contract, so both that confirmation and the ServiceFault would be lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundType", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundType(ByVal request As CalteNia.RS_ReportingService.UpdateFundTypeRequest) As CalteNia.RS_ReportingService.UpdateFundTypeResponse
        
        ''' <summary>
        ''' Because the request goes through XmlSerializer, a member left Nothing is omitted from
        ''' the XML unless the request class marks it nillable. The service then sees that member as
        ''' absent rather than explicitly empty.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundClass", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundClass(ByVal request As CalteNia.RS_ReportingService.UpdateFundClassRequest) As CalteNia.RS_ReportingService.UpdateFundClassResponse
        
        ''' <summary>
        ''' The matching read is GetFundCommCatbyFundComCat, while this write is named
        ''' UpdateFundComCategory. The contract links the two only through the caller's choice, so
        ''' code that reads and then writes must name both explicitly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundComCategory", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundComCategoryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundComCategoryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundComCategory(ByVal request As CalteNia.RS_ReportingService.UpdateFundComCategoryRequest) As CalteNia.RS_ReportingService.UpdateFundComCategoryResponse
        
        ''' <summary>
        ''' A new operation needs the full attribute block: OperationContract with both actions,
        ''' FaultContract with its own fault action, and XmlSerializerFormat with SupportFaults.
        ''' Leaving any of these out changes how that single call is sent or how its errors arrive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundStructure", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundStructureResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundStructureServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundStructure(ByVal request As CalteNia.RS_ReportingService.UpdateFundStructureRequest) As CalteNia.RS_ReportingService.UpdateFundStructureResponse
        
        ''' <summary>
        ''' Removing or reordering operations has no effect on the wire, because each call is
        ''' matched by its Action string and not by its position in the interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateTrailerComType", ReplyAction:="http://tempuri.org/IAccountService/UpdateTrailerComTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateTrailerComTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTrailerComType(ByVal request As CalteNia.RS_ReportingService.UpdateTrailerComTypeRequest) As CalteNia.RS_ReportingService.UpdateTrailerComTypeResponse
        
    End Interface
    
End Namespace
