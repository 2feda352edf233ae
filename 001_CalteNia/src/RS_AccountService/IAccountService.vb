Option Strict On
Option Explicit On


Namespace RS_AccountService
    
    ''' <summary>
    ''' Client-side contract for the account service. ConfigurationName must equal the contract
    ''' attribute of an endpoint element in the application configuration; otherwise creating a
    ''' client or channel for this interface fails because no matching endpoint is found. This file
    ''' is marked as tool-produced, so edits made here by hand are lost when the reference is
    ''' regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_AccountService.IAccountService")>  _
    Public Interface IAccountService
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountbyAccountCode", ReplyAction:="http://tempuri.org/IAccountService/GetAccountbyAccountCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountbyAccountCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountbyAccountCode(ByVal request As CalteNia.RS_AccountService.GetAccountbyAccountCodeRequest) As CalteNia.RS_AccountService.GetAccountbyAccountCodeResponse
        
        ''' <summary>
        ''' The fault detail is read only when its element name "ServiceFault" and the namespace
        ''' given here match what the server sends. When they do, the error surfaces as
        ''' FaultException(Of ServiceFault) with the data in Detail. When they don't, the same error
        ''' arrives as a plain FaultException with no typed detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountbyOriAccountCode", ReplyAction:="http://tempuri.org/IAccountService/GetAccountbyOriAccountCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountbyOriAccountCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountbyOriAccountCode(ByVal request As CalteNia.RS_AccountService.GetAccountbyOriAccountCodeRequest) As CalteNia.RS_AccountService.GetAccountbyOriAccountCodeResponse
        
        ''' <summary>
        ''' XmlSerializerFormat means the request and response wrappers are written and read by
        ''' XmlSerializer, not DataContractSerializer. Their XML shape therefore comes from their
        ''' public members and Xml* attributes. Renaming a member on a wrapper changes the wire
        ''' format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountCalsavoList", ReplyAction:="http://tempuri.org/IAccountService/GetAccountCalsavoListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountCalsavoListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountCalsavoList(ByVal request As CalteNia.RS_AccountService.GetAccountCalsavoListRequest) As CalteNia.RS_AccountService.GetAccountCalsavoListResponse
        
        ''' <summary>
        ''' The fault Action literal is split over two lines only to keep them short. The &amp;
        ''' joins "ServiceFau" and "ltFault" with nothing between them, giving
        ''' "...ServiceDateServiceFaultFault". Adding a space or breaking inside the quotes would
        ''' silently change the Action text, so the joined string must stay exactly equal to the
        ''' server's value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetClientViewbyAccountTop1orderbyServiceDate", ReplyAction:="http://tempuri.org/IAccountService/GetClientViewbyAccountTop1orderbyServiceDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetClientViewbyAccountTop1orderbyServiceDateServiceFau"& _
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientViewbyAccountTop1orderbyServiceDate(ByVal request As CalteNia.RS_AccountService.GetClientViewbyAccountTop1orderbyServiceDateRequest) As CalteNia.RS_AccountService.GetClientViewbyAccountTop1orderbyServiceDateResponse
        
        ''' <summary>
        ''' SupportFaults:=True makes the ServiceFault detail go through XmlSerializer as well.
        ''' Without it, the detail would be read with DataContractSerializer and could fail to match
        ''' the fault declared above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetTodayAccountbyFundHolding", ReplyAction:="http://tempuri.org/IAccountService/GetTodayAccountbyFundHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetTodayAccountbyFundHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTodayAccountbyFundHolding(ByVal request As CalteNia.RS_AccountService.GetTodayAccountbyFundHoldingRequest) As CalteNia.RS_AccountService.GetTodayAccountbyFundHoldingResponse
        
        ''' <summary>
        ''' Only the synchronous form is declared. Each call blocks the calling thread until the
        ''' reply arrives or the binding's send timeout expires, so calling it on the UI thread
        ''' freezes the window for that whole time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountClient", ReplyAction:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountClientResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountClientServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountBeneficialbyAccountClient(ByVal request As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientRequest) As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientResponse
        
        ''' <summary>
        ''' This fault Action is also split, into "...ServiceFaul" and "tFault". Joined, it follows
        ''' the same suffix rule as the unsplit operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountBeneficialFlag", ReplyAction:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountBeneficialFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountBeneficialFlagServiceFaul"& _
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountBeneficialbyAccountBeneficialFlag(ByVal request As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountBeneficialFlagRequest) As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountBeneficialFlagResponse
        
        ''' <summary>
        ''' Here the reply Action and the fault Action are both split across lines. Reading them
        ''' back gives "...ClientBeneficialFlagResponse" and
        ''' "...ClientBeneficialFlagServiceFaultFault". Any edit must keep each joined string
        ''' character for character, because the line breaks are not part of the value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountClientBeneficialFlag", ReplyAction:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountClientBeneficialFlag"& _
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountBeneficialbyAccountClientBeneficialFlagSe"& _
            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountBeneficialbyAccountClientBeneficialFlag(ByVal request As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientBeneficialFlagRequest) As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientBeneficialFlagResponse
        
        ''' <summary>
        ''' A network failure or timeout is raised as CommunicationException or TimeoutException,
        ''' not as the declared fault. Callers that catch only FaultException(Of ServiceFault) let
        ''' those errors through.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetAccountCatbyAccountCat", ReplyAction:="http://tempuri.org/IAccountService/GetAccountCatbyAccountCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetAccountCatbyAccountCatServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountCatbyAccountCat(ByVal request As CalteNia.RS_AccountService.GetAccountCatbyAccountCatRequest) As CalteNia.RS_AccountService.GetAccountCatbyAccountCatResponse
        
        ''' <summary>
        ''' After a failure that is not a fault, such as a timeout or a dropped connection, the
        ''' client channel can be left in the Faulted state. Further calls on that instance then
        ''' fail until a new client is created.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetBankAccountsdfbyBankAcc", ReplyAction:="http://tempuri.org/IAccountService/GetBankAccountsdfbyBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetBankAccountsdfbyBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccountsdfbyBankAcc(ByVal request As CalteNia.RS_AccountService.GetBankAccountsdfbyBankAccRequest) As CalteNia.RS_AccountService.GetBankAccountsdfbyBankAccResponse
        
        ''' <summary>
        ''' The server picks the operation to run from the incoming Action string alone, not from
        ''' the wrapper's contents. WCF refuses a contract in which two operations share the same
        ''' Action. So when an attribute block is copied to add an operation, all three strings must
        ''' be changed, not only the method name and wrapper types. Otherwise the client fails when
        ''' its contract is built, before any message is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetClientSdfbyICNo", ReplyAction:="http://tempuri.org/IAccountService/GetClientSdfbyICNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetClientSdfbyICNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientSdfbyICNo(ByVal request As CalteNia.RS_AccountService.GetClientSdfbyICNoRequest) As CalteNia.RS_AccountService.GetClientSdfbyICNoResponse
        
        ''' <summary>
        ''' GetClientSdfbyICNo, GetClientSdfbyClientName and GetClientSdfbyClientCode each declare
        ''' their own response wrapper type. Code written against one result type therefore cannot
        ''' take another without being changed, because Option Strict On allows no implicit
        ''' conversion between unrelated classes. Whether the three wrappers carry the same members
        ''' is set by their own declarations, not by this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetClientSdfbyClientName", ReplyAction:="http://tempuri.org/IAccountService/GetClientSdfbyClientNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetClientSdfbyClientNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientSdfbyClientName(ByVal request As CalteNia.RS_AccountService.GetClientSdfbyClientNameRequest) As CalteNia.RS_AccountService.GetClientSdfbyClientNameResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetClientSdfbyClientCode", ReplyAction:="http://tempuri.org/IAccountService/GetClientSdfbyClientCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetClientSdfbyClientCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientSdfbyClientCode(ByVal request As CalteNia.RS_AccountService.GetClientSdfbyClientCodeRequest) As CalteNia.RS_AccountService.GetClientSdfbyClientCodeResponse
        
        ''' <summary>
        ''' The Get and Update operations come in pairs over the same entities. For example,
        ''' GetJalraNexypebyJalraNexype pairs with UpdateJalraNexype. Each pair uses its own request
        ''' and response wrapper types, not shared ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetJalraNexypebyJalraNexype", ReplyAction:="http://tempuri.org/IAccountService/GetJalraNexypebyJalraNexypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetJalraNexypebyJalraNexypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetJalraNexypebyJalraNexype(ByVal request As CalteNia.RS_AccountService.GetJalraNexypebyJalraNexypeRequest) As CalteNia.RS_AccountService.GetJalraNexypebyJalraNexypeResponse
        
        ''' <summary>
        ''' GetType(ServiceFault) names the type without qualification, so it resolves to a
        ''' ServiceFault declared in this same namespace. The wrapper types are written fully
        ''' qualified as CalteNia.RS_AccountService. Visual Basic puts the project's root namespace
        ''' in front of the Namespace block, so the two spellings name the same namespace only while
        ''' the root namespace is CalteNia. If the root namespace changes, every qualified reference
        ''' here stops compiling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundSdfbyFundCode", ReplyAction:="http://tempuri.org/IAccountService/GetFundSdfbyFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundSdfbyFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundSdfbyFundCode(ByVal request As CalteNia.RS_AccountService.GetFundSdfbyFundCodeRequest) As CalteNia.RS_AccountService.GetFundSdfbyFundCodeResponse
        
        ''' <summary>
        ''' GetFundCalsavo and GetFundCalsavoByCOID differ only in their request wrapper. The contract does
        ''' not make either one a subset of the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundCalsavo", ReplyAction:="http://tempuri.org/IAccountService/GetFundCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCalsavo(ByVal request As CalteNia.RS_AccountService.GetFundCalsavoRequest) As CalteNia.RS_AccountService.GetFundCalsavoResponse
        
        ''' <summary>
        ''' Action matching is an exact string comparison that respects case. This operation is
        ''' spelled with a capital "By" in "ByCOID", while most others use a lowercase "by". A
        ''' hand-written Action, endpoint filter or server entry has to copy the casing exactly.
        ''' Otherwise the server does not recognise the call and answers with a fault that is not
        ''' the declared ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundCalsavoByCOID", ReplyAction:="http://tempuri.org/IAccountService/GetFundCalsavoByCOIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundCalsavoByCOIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCalsavoByCOID(ByVal request As CalteNia.RS_AccountService.GetFundCalsavoByCOIDRequest) As CalteNia.RS_AccountService.GetFundCalsavoByCOIDResponse
        
        ''' <summary>
        ''' Each operation takes exactly one request object and returns exactly one response object.
        ''' Adding a member to a wrapper therefore leaves this signature unchanged, though it does
        ''' change what goes over the wire. The interface itself only needs editing when an
        ''' operation is added, removed or renamed, or when its wrapper types are replaced.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundClassSdfbyFundClass", ReplyAction:="http://tempuri.org/IAccountService/GetFundClassSdfbyFundClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundClassSdfbyFundClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundClassSdfbyFundClass(ByVal request As CalteNia.RS_AccountService.GetFundClassSdfbyFundClassRequest) As CalteNia.RS_AccountService.GetFundClassSdfbyFundClassResponse
        
        ''' <summary>
        ''' GetFundGrpSdfbyFundGrpCode and GetFundGrpAssignSdfbyFundGrpCode both end in
        ''' "byFundGrpCode", but they have separate Actions and separate request and response types.
        ''' The server tells them apart only by Action. A caller that wants both results sends two
        ''' requests and fills each request wrapper on its own, because filling one leaves the other
        ''' untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundGrpSdfbyFundGrpCode", ReplyAction:="http://tempuri.org/IAccountService/GetFundGrpSdfbyFundGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundGrpSdfbyFundGrpCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGrpSdfbyFundGrpCode(ByVal request As CalteNia.RS_AccountService.GetFundGrpSdfbyFundGrpCodeRequest) As CalteNia.RS_AccountService.GetFundGrpSdfbyFundGrpCodeResponse
        
        ''' <summary>
        ''' This request goes out on its own and shares no channel state with the call above, apart
        ''' from the client instance it may be made through. If that client instance was left
        ''' Faulted by an earlier failure, this call fails as well, whatever its own request
        ''' contains.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundGrpAssignSdfbyFundGrpCode", ReplyAction:="http://tempuri.org/IAccountService/GetFundGrpAssignSdfbyFundGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundGrpAssignSdfbyFundGrpCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGrpAssignSdfbyFundGrpCode(ByVal request As CalteNia.RS_AccountService.GetFundGrpAssignSdfbyFundGrpCodeRequest) As CalteNia.RS_AccountService.GetFundGrpAssignSdfbyFundGrpCodeResponse
        
        ''' <summary>
        ''' A client calls these methods through a channel built from this interface, for example
        ''' with ClientBase(Of IAccountService) or ChannelFactory(Of IAccountService). The runtime
        ''' reads all of these attributes when it builds the contract for that client. A bad
        ''' attribute on any one operation, such as a duplicate Action, therefore shows up when the
        ''' client is created or opened, not when the faulty operation is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundStructurebyFundStructure", ReplyAction:="http://tempuri.org/IAccountService/GetFundStructurebyFundStructureResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundStructurebyFundStructureServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundStructurebyFundStructure(ByVal request As CalteNia.RS_AccountService.GetFundStructurebyFundStructureRequest) As CalteNia.RS_AccountService.GetFundStructurebyFundStructureResponse
        
        ''' <summary>
        ''' XmlSerializer builds serialization code for the wrapper types when they are first used.
        ''' The first call through a new client can take noticeably longer than the calls after it,
        ''' which matters when a short send timeout is set on the binding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundTypebyFundType", ReplyAction:="http://tempuri.org/IAccountService/GetFundTypebyFundTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundTypebyFundTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundTypebyFundType(ByVal request As CalteNia.RS_AccountService.GetFundTypebyFundTypeRequest) As CalteNia.RS_AccountService.GetFundTypebyFundTypeResponse
        
        ''' <summary>
        ''' The method name contains both "CommCat" and "ComCat", and the Action repeats that
        ''' spelling exactly. The matching update operation is named UpdateFundComCategory. A text
        ''' search or rename has to use each name as it stands, because the Action strings are fixed
        ''' and are not derived from a common root.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetFundCommCatbyFundComCat", ReplyAction:="http://tempuri.org/IAccountService/GetFundCommCatbyFundComCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetFundCommCatbyFundComCatServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCommCatbyFundComCat(ByVal request As CalteNia.RS_AccountService.GetFundCommCatbyFundComCatRequest) As CalteNia.RS_AccountService.GetFundCommCatbyFundComCatResponse
        
        ''' <summary>
        ''' The update for this entity is UpdateTrailerComType. This contract does not declare how a
        ''' lookup that finds nothing is reported. That could come back as an empty or unset member
        ''' of the response wrapper or as a ServiceFault, so callers have to check the response's
        ''' own members instead of assuming a result is present.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetTrailerComTypebyType", ReplyAction:="http://tempuri.org/IAccountService/GetTrailerComTypebyTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetTrailerComTypebyTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrailerComTypebyType(ByVal request As CalteNia.RS_AccountService.GetTrailerComTypebyTypeRequest) As CalteNia.RS_AccountService.GetTrailerComTypebyTypeResponse
        
        ''' <summary>
        ''' Names such as Getv_AccountbyFundHstbyHistoryDate are part of the Action text. Renaming
        ''' the method alone leaves the Action unchanged, because the Action is spelled out
        ''' explicitly rather than derived from the method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/Getv_AccountbyFundHstbyHistoryDate", ReplyAction:="http://tempuri.org/IAccountService/Getv_AccountbyFundHstbyHistoryDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/Getv_AccountbyFundHstbyHistoryDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Getv_AccountbyFundHstbyHistoryDate(ByVal request As CalteNia.RS_AccountService.Getv_AccountbyFundHstbyHistoryDateRequest) As CalteNia.RS_AccountService.Getv_AccountbyFundHstbyHistoryDateResponse
        
        ''' <summary>
        ''' The underscore after "Get" is part of the method name, both wrapper type names and the
        ''' Action. Visual Basic accepts it in identifiers, so nothing stops the call from
        ''' compiling. What matters to the server is only that the Action string keeps it exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/Getv_AccountClient", ReplyAction:="http://tempuri.org/IAccountService/Getv_AccountClientResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/Getv_AccountClientServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Getv_AccountClient(ByVal request As CalteNia.RS_AccountService.Getv_AccountClientRequest) As CalteNia.RS_AccountService.Getv_AccountClientResponse
        
        ''' <summary>
        ''' Each method is tied by the compiler to its own request and response types. A request
        ''' built for GetClientSdfbyClientCode cannot be passed here by mistake: the error appears
        ''' at compile time, not as a fault from the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetClientbyClientCodeAutoEmail", ReplyAction:="http://tempuri.org/IAccountService/GetClientbyClientCodeAutoEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetClientbyClientCodeAutoEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientbyClientCodeAutoEmail(ByVal request As CalteNia.RS_AccountService.GetClientbyClientCodeAutoEmailRequest) As CalteNia.RS_AccountService.GetClientbyClientCodeAutoEmailResponse
        
        ''' <summary>
        ''' GetSwitchGroup and GetSwitchGroupbyqSwitchGroup are separate operations with separate
        ''' Actions. They are not overloads, and each needs its own entry on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetSwitchGroup", ReplyAction:="http://tempuri.org/IAccountService/GetSwitchGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetSwitchGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSwitchGroup(ByVal request As CalteNia.RS_AccountService.GetSwitchGroupRequest) As CalteNia.RS_AccountService.GetSwitchGroupResponse
        
        ''' <summary>
        ''' Every operation declares the same ServiceFault detail type, each under its own fault
        ''' Action. A single catch for FaultException(Of ServiceFault) placed around calls to
        ''' several operations therefore cannot tell from the detail type which call failed. The
        ''' caller has to keep track of which operation it invoked. The matching update operation is
        ''' UpdateSwitchGroupCalsavo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/GetSwitchGroupbyqSwitchGroup", ReplyAction:="http://tempuri.org/IAccountService/GetSwitchGroupbyqSwitchGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/GetSwitchGroupbyqSwitchGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSwitchGroupbyqSwitchGroup(ByVal request As CalteNia.RS_AccountService.GetSwitchGroupbyqSwitchGroupRequest) As CalteNia.RS_AccountService.GetSwitchGroupbyqSwitchGroupResponse
        
        ''' <summary>
        ''' This operation is request-reply because it has a ReplyAction. A client-side timeout
        ''' therefore does not tell whether the server applied the change. Repeating the call after
        ''' a timeout may apply it twice unless the server treats the update as repeatable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateClientView", ReplyAction:="http://tempuri.org/IAccountService/UpdateClientViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateClientViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateClientView(ByVal request As CalteNia.RS_AccountService.UpdateClientViewRequest) As CalteNia.RS_AccountService.UpdateClientViewResponse
        
        ''' <summary>
        ''' A ServiceFault returned here reports a server-side failure. This contract does not say
        ''' whether any part of the update was kept before the fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateAccountCalsavo", ReplyAction:="http://tempuri.org/IAccountService/UpdateAccountCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateAccountCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAccountCalsavo(ByVal request As CalteNia.RS_AccountService.UpdateAccountCalsavoRequest) As CalteNia.RS_AccountService.UpdateAccountCalsavoResponse
        
        ''' <summary>
        ''' UpdateAccountCalsavoHst is a separate call from UpdateAccountCalsavo. If both are sent, they
        ''' travel as two independent requests with no shared transaction declared in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateAccountCalsavoHst", ReplyAction:="http://tempuri.org/IAccountService/UpdateAccountCalsavoHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateAccountCalsavoHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAccountCalsavoHst(ByVal request As CalteNia.RS_AccountService.UpdateAccountCalsavoHstRequest) As CalteNia.RS_AccountService.UpdateAccountCalsavoHstResponse
        
        ''' <summary>
        ''' Three read operations start with GetAccountBeneficialby, but only this one update exists
        ''' for that name. Whatever the reads select by, any change goes through this single request
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateAccountBeneficial", ReplyAction:="http://tempuri.org/IAccountService/UpdateAccountBeneficialResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateAccountBeneficialServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAccountBeneficial(ByVal request As CalteNia.RS_AccountService.UpdateAccountBeneficialRequest) As CalteNia.RS_AccountService.UpdateAccountBeneficialResponse
        
        ''' <summary>
        ''' The read that pairs with this is GetAccountCatbyAccountCat. A read followed by this
        ''' update is two separate request-reply exchanges. Nothing in this contract holds data
        ''' locked between them, so the values read may already be out of date when the update
        ''' arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateAccountCat", ReplyAction:="http://tempuri.org/IAccountService/UpdateAccountCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateAccountCatServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAccountCat(ByVal request As CalteNia.RS_AccountService.UpdateAccountCatRequest) As CalteNia.RS_AccountService.UpdateAccountCatResponse
        
        ''' <summary>
        ''' The read that pairs with this is GetBankAccountsdfbyBankAcc, written with a lowercase
        ''' "sdf" where the other reads use "Sdf". Both spellings are fixed by their Action strings
        ''' and by the wrapper type names, so they cannot be made to match without the server
        ''' changing too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateBankAccountCalsavo", ReplyAction:="http://tempuri.org/IAccountService/UpdateBankAccountCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateBankAccountCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBankAccountCalsavo(ByVal request As CalteNia.RS_AccountService.UpdateBankAccountCalsavoRequest) As CalteNia.RS_AccountService.UpdateBankAccountCalsavoResponse
        
        ''' <summary>
        ''' UpdateClientCalsavo and UpdateClientView are separate operations with separate Actions
        ''' and wrapper types. Sending one does not send the other. If a caller needs both applied,
        ''' it makes two calls and handles the result or fault of each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateClientCalsavo", ReplyAction:="http://tempuri.org/IAccountService/UpdateClientCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateClientCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateClientCalsavo(ByVal request As CalteNia.RS_AccountService.UpdateClientCalsavoRequest) As CalteNia.RS_AccountService.UpdateClientCalsavoResponse
        
        ''' <summary>
        ''' No code runs in this interface. Calls are carried out by a runtime proxy built from
        ''' these attributes, so a breakpoint here is never hit. To see the request actually sent,
        ''' use the client class or WCF message logging.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateJalraNexype", ReplyAction:="http://tempuri.org/IAccountService/UpdateJalraNexypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateJalraNexypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateJalraNexype(ByVal request As CalteNia.RS_AccountService.UpdateJalraNexypeRequest) As CalteNia.RS_AccountService.UpdateJalraNexypeResponse
        
        ''' <summary>
        ''' Update operations return a response wrapper just as the reads do. Whatever the server
        ''' reports back comes only through that wrapper or through the declared fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundCalsavo", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundCalsavo(ByVal request As CalteNia.RS_AccountService.UpdateFundCalsavoRequest) As CalteNia.RS_AccountService.UpdateFundCalsavoResponse
        
        ''' <summary>
        ''' XmlSerializerFormat is applied to each operation one by one, not to the interface as a
        ''' whole. An operation added here without the attribute would have its wrappers and fault
        ''' written with DataContractSerializer, while every other operation keeps XmlSerializer.
        ''' The read that pairs with this is GetFundTypebyFundType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundType", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundType(ByVal request As CalteNia.RS_AccountService.UpdateFundTypeRequest) As CalteNia.RS_AccountService.UpdateFundTypeResponse
        
        ''' <summary>
        ''' The updates use the same ServiceFault type as the reads. The fault detail alone
        ''' therefore does not show whether a read or a write failed. The read that pairs with this
        ''' is GetFundClassSdfbyFundClass.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundClass", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundClass(ByVal request As CalteNia.RS_AccountService.UpdateFundClassRequest) As CalteNia.RS_AccountService.UpdateFundClassResponse
        
        ''' <summary>
        ''' ServiceFault is passed by type to every FaultContract here. Changing its public members
        ''' or Xml attributes changes how the fault detail is read for all operations at once, not
        ''' only for this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundGrp", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundGrp(ByVal request As CalteNia.RS_AccountService.UpdateFundGrpRequest) As CalteNia.RS_AccountService.UpdateFundGrpResponse
        
        ''' <summary>
        ''' UpdateFundGrpAssign and UpdateFundGrp are separate requests. Their relative order is
        ''' decided entirely by the caller, since nothing in this contract links them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundGrpAssign", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundGrpAssignResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundGrpAssignServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundGrpAssign(ByVal request As CalteNia.RS_AccountService.UpdateFundGrpAssignRequest) As CalteNia.RS_AccountService.UpdateFundGrpAssignResponse
        
        ''' <summary>
        ''' Name:="ServiceFault" states the fault's name explicitly instead of taking it from the
        ''' class name. Renaming the ServiceFault class on this side does not change the name the
        ''' client expects. The Name value itself must still match what the server declares.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundComCategory", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundComCategoryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundComCategoryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundComCategory(ByVal request As CalteNia.RS_AccountService.UpdateFundComCategoryRequest) As CalteNia.RS_AccountService.UpdateFundComCategoryResponse
        
        ''' <summary>
        ''' Every client created for IAccountService carries all of the operations declared here,
        ''' even if it only ever calls one. Adding an operation therefore changes the contract for
        ''' every caller of this interface, and a broken attribute anywhere in it stops all of them
        ''' from working.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateFundStructure", ReplyAction:="http://tempuri.org/IAccountService/UpdateFundStructureResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateFundStructureServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundStructure(ByVal request As CalteNia.RS_AccountService.UpdateFundStructureRequest) As CalteNia.RS_AccountService.UpdateFundStructureResponse
        
        ''' <summary>
        ''' IsOneWay is not set, so it defaults to False and the client waits for a reply message. A
        ''' one-way operation would have to be a Sub with no return value. These Functions, which
        ''' each return a response wrapper, could not be made one-way without changing their
        ''' signatures. The read that pairs with this is GetTrailerComTypebyType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateTrailerComType", ReplyAction:="http://tempuri.org/IAccountService/UpdateTrailerComTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateTrailerComTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTrailerComType(ByVal request As CalteNia.RS_AccountService.UpdateTrailerComTypeRequest) As CalteNia.RS_AccountService.UpdateTrailerComTypeResponse
        
        ''' <summary>
        ''' The compiler checks only that Action, ReplyAction and the fault Action are strings. A
        ''' typo in any of them still compiles. A wrong request Action shows up at runtime, when the
        ''' server answers that it does not support the action, and that comes back as an untyped
        ''' FaultException. The reads for this entity are GetSwitchGroup and
        ''' GetSwitchGroupbyqSwitchGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/UpdateSwitchGroupCalsavo", ReplyAction:="http://tempuri.org/IAccountService/UpdateSwitchGroupCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/UpdateSwitchGroupCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSwitchGroupCalsavo(ByVal request As CalteNia.RS_AccountService.UpdateSwitchGroupCalsavoRequest) As CalteNia.RS_AccountService.UpdateSwitchGroupCalsavoResponse
        
        ''' <summary>
        ''' This operation's name starts with "Load" instead of "Get" or "Update". It is
        ''' request-reply like all the others, and nothing in its attributes marks it as reading or
        ''' writing. Whether it changes data on the server cannot be told from this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/EPF_LoadAccount", ReplyAction:="http://tempuri.org/IAccountService/EPF_LoadAccountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/EPF_LoadAccountServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EPF_LoadAccount(ByVal request As CalteNia.RS_AccountService.EPF_LoadAccountRequest) As CalteNia.RS_AccountService.EPF_LoadAccountResponse
        
        ''' <summary>
        ''' The binding's message size limit and reader quotas apply to the whole reply, including
        ''' every item in the response wrapper. A reply that exceeds them fails as a whole rather
        ''' than arriving partly filled.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/AccountCalsavoAttachments_Get", ReplyAction:="http://tempuri.org/IAccountService/AccountCalsavoAttachments_GetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/AccountCalsavoAttachments_GetServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AccountCalsavoAttachments_Get(ByVal request As CalteNia.RS_AccountService.AccountCalsavoAttachments_GetRequest) As CalteNia.RS_AccountService.AccountCalsavoAttachments_GetResponse
        
        ''' <summary>
        ''' The same size limits apply to the outgoing request. An oversized request is rejected
        ''' before or at the server, and none of its content is applied through this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountService/AccountCalsavoAttachments_Update", ReplyAction:="http://tempuri.org/IAccountService/AccountCalsavoAttachments_UpdateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountService/AccountCalsavoAttachments_UpdateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AccountCalsavoAttachments_Update(ByVal request As CalteNia.RS_AccountService.AccountCalsavoAttachments_UpdateRequest) As CalteNia.RS_AccountService.AccountCalsavoAttachments_UpdateResponse
        
    End Interface
    
End Namespace
