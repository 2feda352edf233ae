' Declares the WCF service contract through which the program calls a remote transaction service.
' Each method is one SOAP request-reply operation that takes a single request object and returns a
' single response object. A channel or client built on this interface serializes the request with
' XmlSerializer and stamps the message with the operation's Action URI. It then turns the reply
' back into the response type. Every operation declares the same ServiceFault under one name and
' namespace, so one typed fault handler covers all calls. The interface keeps no state and
' enforces no call order; any sequencing rests with the callers and the service.
Option Strict On
Option Explicit On


Namespace RS_TransactionService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_TransactionService.ITransactionService")>  _
    Public Interface ITransactionService
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/SaveUnitOrder", ReplyAction:="http://tempuri.org/ITransactionService/SaveUnitOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/SaveUnitOrderServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUnitOrder(ByVal request As CalteNia.RS_TransactionService.SaveUnitOrderRequest) As CalteNia.RS_TransactionService.SaveUnitOrderResponse
        
        ''' <summary>
        ''' The fault Action follows its own pattern: the operation's Action, then ServiceFault,
        ''' then Fault, which gives .../ReUnitisationProcessServiceFaultFault here. A fault the
        ''' service sends under this action reaches the caller as FaultException(Of ServiceFault)
        ''' rather than as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ReUnitisationProcess", ReplyAction:="http://tempuri.org/ITransactionService/ReUnitisationProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/ReUnitisationProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReUnitisationProcess(ByVal request As CalteNia.RS_TransactionService.ReUnitisationProcessRequest) As CalteNia.RS_TransactionService.ReUnitisationProcessResponse
        
        ''' <summary>
        ''' SupportFaults:=True makes the ServiceFault detail go through XmlSerializer like the
        ''' request and the response. Without it, WCF would handle the fault detail with
        ''' DataContractSerializer, so the fault and the messages would be read by different
        ''' serializers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetCrCnSummaryByValueDate", ReplyAction:="http://tempuri.org/ITransactionService/GetCrCnSummaryByValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetCrCnSummaryByValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCrCnSummaryByValueDate(ByVal request As CalteNia.RS_TransactionService.GetCrCnSummaryByValueDateRequest) As CalteNia.RS_TransactionService.GetCrCnSummaryByValueDateResponse
        
        ''' <summary>
        ''' Under XmlSerializer, only the public fields and public read-write properties of
        ''' UploadCRCNToOPRequest and its response travel on the wire. A value kept in a read-only
        ''' property or a non-public member is neither sent nor filled in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UploadCRCNToOP", ReplyAction:="http://tempuri.org/ITransactionService/UploadCRCNToOPResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UploadCRCNToOPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCRCNToOP(ByVal request As CalteNia.RS_TransactionService.UploadCRCNToOPRequest) As CalteNia.RS_TransactionService.UploadCRCNToOPResponse
        
        ''' <summary>
        ''' The call is synchronous: the calling thread blocks until
        ''' GetPerfFeeEqualisationDataResponse arrives, a fault arrives, or the binding's send
        ''' timeout elapses. A timeout surfaces as a TimeoutException, not as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetPerfFeeEqualisationData", ReplyAction:="http://tempuri.org/ITransactionService/GetPerfFeeEqualisationDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetPerfFeeEqualisationDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPerfFeeEqualisationData(ByVal request As CalteNia.RS_TransactionService.GetPerfFeeEqualisationDataRequest) As CalteNia.RS_TransactionService.GetPerfFeeEqualisationDataResponse
        
        ''' <summary>
        ''' The operation is request-reply, not one-way, so a declared failure in
        ''' GenPerfFeeEqualisation comes back through the reply. A transport failure instead raises
        ''' a CommunicationException, which the ServiceFault contract does not cover.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GenPerfFeeEqualisation", ReplyAction:="http://tempuri.org/ITransactionService/GenPerfFeeEqualisationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GenPerfFeeEqualisationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenPerfFeeEqualisation(ByVal request As CalteNia.RS_TransactionService.GenPerfFeeEqualisationRequest) As CalteNia.RS_TransactionService.GenPerfFeeEqualisationResponse
        
        ''' <summary>
        ''' A catch of FaultException(Of ServiceFault) around this call handles the declared fault,
        ''' and the channel stays usable afterwards. After a communication error, by contrast, the
        ''' channel is faulted and must be aborted before it is used again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/SaveNProcessPerfFeeEqual", ReplyAction:="http://tempuri.org/ITransactionService/SaveNProcessPerfFeeEqualResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/SaveNProcessPerfFeeEqualServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveNProcessPerfFeeEqual(ByVal request As CalteNia.RS_TransactionService.SaveNProcessPerfFeeEqualRequest) As CalteNia.RS_TransactionService.SaveNProcessPerfFeeEqualResponse
        
        ''' <summary>
        ''' CancelPerfFeeEqualTrn shares the fault name ServiceFault, and the namespace ending in
        ''' URServer, with every other operation here. Its failures therefore arrive in the same
        ''' detail type and can go through the same handling code as the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/CancelPerfFeeEqualTrn", ReplyAction:="http://tempuri.org/ITransactionService/CancelPerfFeeEqualTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/CancelPerfFeeEqualTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelPerfFeeEqualTrn(ByVal request As CalteNia.RS_TransactionService.CancelPerfFeeEqualTrnRequest) As CalteNia.RS_TransactionService.CancelPerfFeeEqualTrnResponse
        
        ''' <summary>
        ''' The Action strings repeat the operation name RevPerfFeeEqualUploadedTrn exactly. The
        ''' match is on the whole string, so a change of spelling or letter case on either side
        ''' leaves the service with no matching operation, and the call is rejected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/RevPerfFeeEqualUploadedTrn", ReplyAction:="http://tempuri.org/ITransactionService/RevPerfFeeEqualUploadedTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/RevPerfFeeEqualUploadedTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RevPerfFeeEqualUploadedTrn(ByVal request As CalteNia.RS_TransactionService.RevPerfFeeEqualUploadedTrnRequest) As CalteNia.RS_TransactionService.RevPerfFeeEqualUploadedTrnResponse
        
        ''' <summary>
        ''' Every input for this call travels inside GetUnitOrderByValueDateNFilterOutStatusRequest
        ''' rather than as separate parameters. Adding an input means changing that request type,
        ''' and the XML shape the service expects must change with it; this signature stays the
        ''' same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnitOrderByValueDateNFilterOutStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetUnitOrderByValueDateNFilterOutStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnitOrderByValueDateNFilterOutStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitOrderByValueDateNFilterOutStatus(ByVal request As CalteNia.RS_TransactionService.GetUnitOrderByValueDateNFilterOutStatusRequest) As CalteNia.RS_TransactionService.GetUnitOrderByValueDateNFilterOutStatusResponse
        
        ''' <summary>
        ''' This operation and the one above have distinct Actions and distinct request types. Each
        ''' signature fixes its own type, so the compiler stops a request built for one from being
        ''' passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnitOrderFilterOutbyStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetUnitOrderFilterOutbyStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnitOrderFilterOutbyStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitOrderFilterOutbyStatus(ByVal request As CalteNia.RS_TransactionService.GetUnitOrderFilterOutbyStatusRequest) As CalteNia.RS_TransactionService.GetUnitOrderFilterOutbyStatusResponse
        
        ''' <summary>
        ''' The contract defines no rule for a lookup that finds nothing. That outcome shows up only
        ''' in what the service puts in GetUnitOrderbyOrderIDResponse, or as a ServiceFault, so
        ''' callers should check for both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnitOrderbyOrderID", ReplyAction:="http://tempuri.org/ITransactionService/GetUnitOrderbyOrderIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnitOrderbyOrderIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitOrderbyOrderID(ByVal request As CalteNia.RS_TransactionService.GetUnitOrderbyOrderIDRequest) As CalteNia.RS_TransactionService.GetUnitOrderbyOrderIDResponse
        
        ''' <summary>
        ''' Callers read the result from the members of GetUnitOrderforOrderScreenResponse. Under
        ''' XmlSerializer, a member that is absent from the reply XML is left at its default value
        ''' and no error is raised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnitOrderforOrderScreen", ReplyAction:="http://tempuri.org/ITransactionService/GetUnitOrderforOrderScreenResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnitOrderforOrderScreenServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitOrderforOrderScreen(ByVal request As CalteNia.RS_TransactionService.GetUnitOrderforOrderScreenRequest) As CalteNia.RS_TransactionService.GetUnitOrderforOrderScreenResponse
        
        ''' <summary>
        ''' UpdateUnitOrder waits for UpdateUnitOrderResponse because the operation has no IsOneWay
        ''' setting. Any ServiceFault the service raises for this write therefore reaches the caller
        ''' before the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateUnitOrder", ReplyAction:="http://tempuri.org/ITransactionService/UpdateUnitOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateUnitOrderServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUnitOrder(ByVal request As CalteNia.RS_TransactionService.UpdateUnitOrderRequest) As CalteNia.RS_TransactionService.UpdateUnitOrderResponse
        
        ''' <summary>
        ''' The request is serialized in full before the message is sent. A member of
        ''' UpdateSwitchPadwrkRequest that XmlSerializer cannot handle raises an exception on the
        ''' caller's side, and nothing reaches the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateSwitchPadwrk", ReplyAction:="http://tempuri.org/ITransactionService/UpdateSwitchPadwrkResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateSwitchPadwrkServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSwitchPadwrk(ByVal request As CalteNia.RS_TransactionService.UpdateSwitchPadwrkRequest) As CalteNia.RS_TransactionService.UpdateSwitchPadwrkResponse
        
        ''' <summary>
        ''' UpdateUnitTrn has its own Action, and nothing in the contract ties it to UpdateUnitOrder
        ''' or UpdateTransferPad. If the service needs these updates in a certain order, callers
        ''' must keep that order themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateUnitTrn", ReplyAction:="http://tempuri.org/ITransactionService/UpdateUnitTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateUnitTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUnitTrn(ByVal request As CalteNia.RS_TransactionService.UpdateUnitTrnRequest) As CalteNia.RS_TransactionService.UpdateUnitTrnResponse
        
        ''' <summary>
        ''' The contract declares no ordering between operations. Two calls issued at the same time
        ''' from different threads are not guaranteed to be handled by the service in the order they
        ''' were issued.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateTransferPad", ReplyAction:="http://tempuri.org/ITransactionService/UpdateTransferPadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateTransferPadServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTransferPad(ByVal request As CalteNia.RS_TransactionService.UpdateTransferPadRequest) As CalteNia.RS_TransactionService.UpdateTransferPadResponse
        
        ''' <summary>
        ''' The request goes out as a single message and comes back as a single reply. From the
        ''' caller's side, the call either returns one
        ''' UpdateOrderSwitchTransferStatusbyIDArrayResponse or throws; there is no partial return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateOrderSwitchTransferStatusbyIDArray", ReplyAction:="http://tempuri.org/ITransactionService/UpdateOrderSwitchTransferStatusbyIDArrayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateOrderSwitchTransferStatusbyIDArrayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateOrderSwitchTransferStatusbyIDArray(ByVal request As CalteNia.RS_TransactionService.UpdateOrderSwitchTransferStatusbyIDArrayRequest) As CalteNia.RS_TransactionService.UpdateOrderSwitchTransferStatusbyIDArrayResponse
        
        ''' <summary>
        ''' Read operations such as this one use the same fault contract as the writes. A lookup the
        ''' service cannot satisfy may come back as a ServiceFault as well as an empty response, so
        ''' callers should handle both outcomes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnitTrnbyTrnID", ReplyAction:="http://tempuri.org/ITransactionService/GetUnitTrnbyTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnitTrnbyTrnIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitTrnbyTrnID(ByVal request As CalteNia.RS_TransactionService.GetUnitTrnbyTrnIDRequest) As CalteNia.RS_TransactionService.GetUnitTrnbyTrnIDResponse
        
        ''' <summary>
        ''' A reply larger than the binding's maximum received message size is refused on the
        ''' caller's side with a CommunicationException, and no response object is built. How large
        ''' a result set can be depends on the binding settings, not on this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnitTrnsByAccountCodeXReversal", ReplyAction:="http://tempuri.org/ITransactionService/GetUnitTrnsByAccountCodeXReversalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnitTrnsByAccountCodeXReversalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitTrnsByAccountCodeXReversal(ByVal request As CalteNia.RS_TransactionService.GetUnitTrnsByAccountCodeXReversalRequest) As CalteNia.RS_TransactionService.GetUnitTrnsByAccountCodeXReversalResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnitTrnReversalView", ReplyAction:="http://tempuri.org/ITransactionService/GetUnitTrnReversalViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnitTrnReversalViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitTrnReversalView(ByVal request As CalteNia.RS_TransactionService.GetUnitTrnReversalViewRequest) As CalteNia.RS_TransactionService.GetUnitTrnReversalViewResponse
        
        ''' <summary>
        ''' Nothing in the contract links reading this data to a later EditUnitTrn call. Any check
        ''' that the data has not changed in between would have to be carried in the request and
        ''' response types or made by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnitTrnForEditingScreen", ReplyAction:="http://tempuri.org/ITransactionService/GetUnitTrnForEditingScreenResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnitTrnForEditingScreenServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitTrnForEditingScreen(ByVal request As CalteNia.RS_TransactionService.GetUnitTrnForEditingScreenRequest) As CalteNia.RS_TransactionService.GetUnitTrnForEditingScreenResponse
        
        ''' <summary>
        ''' The lowercase q in GetDataByqFundCode is part of both Action strings and must be kept
        ''' character for character. The dispatcher compares the full string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetDataByqFundCode", ReplyAction:="http://tempuri.org/ITransactionService/GetDataByqFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetDataByqFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByqFundCode(ByVal request As CalteNia.RS_TransactionService.GetDataByqFundCodeRequest) As CalteNia.RS_TransactionService.GetDataByqFundCodeResponse
        
        ''' <summary>
        ''' XmlSerializer writes a value-type member, such as a date, even when the caller never set
        ''' it. An unset value of that kind reaches the service as the type's default value, not as
        ''' the absence of a criterion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTrnsByFundAccountAccDateXReversal", ReplyAction:="http://tempuri.org/ITransactionService/GetTrnsByFundAccountAccDateXReversalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTrnsByFundAccountAccDateXReversalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnsByFundAccountAccDateXReversal(ByVal request As CalteNia.RS_TransactionService.GetTrnsByFundAccountAccDateXReversalRequest) As CalteNia.RS_TransactionService.GetTrnsByFundAccountAccDateXReversalResponse
        
        ''' <summary>
        ''' The contract offers no paging, so whatever the service returns arrives in one
        ''' GetUnsettleUnitTrnResponse. The call's duration and memory use grow with the size of
        ''' that single reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnsettleUnitTrn", ReplyAction:="http://tempuri.org/ITransactionService/GetUnsettleUnitTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnsettleUnitTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnsettleUnitTrn(ByVal request As CalteNia.RS_TransactionService.GetUnsettleUnitTrnRequest) As CalteNia.RS_TransactionService.GetUnsettleUnitTrnResponse
        
        ''' <summary>
        ''' This operation and GetOrdersbyAccFundAgentTradeDateStatus below return different
        ''' response types. Code that reads one wrapper's members cannot be reused for the other
        ''' without being adapted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetOrdersbyStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetOrdersbyStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetOrdersbyStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOrdersbyStatus(ByVal request As CalteNia.RS_TransactionService.GetOrdersbyStatusRequest) As CalteNia.RS_TransactionService.GetOrdersbyStatusResponse
        
        ''' <summary>
        ''' Several query calls made in a row get no shared transaction and no consistency guarantee
        ''' from the contract. Each call is an independent exchange with its own fault handling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetOrdersbyAccFundAgentTradeDateStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetOrdersbyAccFundAgentTradeDateStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetOrdersbyAccFundAgentTradeDateStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetOrdersbyAccFundAgentTradeDateStatus(ByVal request As CalteNia.RS_TransactionService.GetOrdersbyAccFundAgentTradeDateStatusRequest) As CalteNia.RS_TransactionService.GetOrdersbyAccFundAgentTradeDateStatusResponse
        
        ''' <summary>
        ''' A single proxy on this contract can serve many calls. A ServiceFault from one call such
        ''' as this one leaves later calls on the same proxy unaffected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSwitchpadbySwitchID", ReplyAction:="http://tempuri.org/ITransactionService/GetSwitchpadbySwitchIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSwitchpadbySwitchIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSwitchpadbySwitchID(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadbySwitchIDRequest) As CalteNia.RS_TransactionService.GetSwitchpadbySwitchIDResponse
        
        ''' <summary>
        ''' The long operation name appears in three places: Action, ReplyAction and fault Action.
        ''' If the operation is renamed on the service, all three strings must change together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSwitchpadbyAccFundFromToAccdateStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetSwitchpadbyAccFundFromToAccdateStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSwitchpadbyAccFundFromToAccdateStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSwitchpadbyAccFundFromToAccdateStatus(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadbyAccFundFromToAccdateStatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadbyAccFundFromToAccdateStatusResponse
        
        ''' <summary>
        ''' The signature does not show which request members are required. If the service checks
        ''' them, a missing member comes back as a ServiceFault or as a response the service shapes,
        ''' not as a compile error here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSwitchpadbyAccdateXinStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetSwitchpadbyAccdateXinStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSwitchpadbyAccdateXinStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSwitchpadbyAccdateXinStatus(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadbyAccdateXinStatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadbyAccdateXinStatusResponse
        
        ''' <summary>
        ''' A service-side failure that is not sent as a ServiceFault reaches the caller as a plain
        ''' FaultException. A catch of FaultException(Of ServiceFault) does not take it, so a
        ''' second, general catch is needed to handle it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSwitchpadview", ReplyAction:="http://tempuri.org/ITransactionService/GetSwitchpadviewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSwitchpadviewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSwitchpadview(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadviewRequest) As CalteNia.RS_TransactionService.GetSwitchpadviewResponse
        
        ''' <summary>
        ''' This operation and GetSwitchpadview are separate operations with separate wrapper types.
        ''' Moving a caller from one to the other means changing both the request it builds and the
        ''' response members it reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSwitchpadviewwithStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetSwitchpadviewwithStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSwitchpadviewwithStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSwitchpadviewwithStatus(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadviewwithStatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadviewwithStatusResponse
        
        ''' <summary>
        ''' XmlSerializer writes a DateTime in the request as xs:dateTime, and a Local-kind value
        ''' carries the machine's UTC offset. A service in another time zone can read such a value
        ''' as a different calendar day.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnitPricesTrnbyFundValuedate", ReplyAction:="http://tempuri.org/ITransactionService/GetUnitPricesTrnbyFundValuedateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnitPricesTrnbyFundValuedateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricesTrnbyFundValuedate(ByVal request As CalteNia.RS_TransactionService.GetUnitPricesTrnbyFundValuedateRequest) As CalteNia.RS_TransactionService.GetUnitPricesTrnbyFundValuedateResponse
        
        ''' <summary>
        ''' The response is deserialized completely before the method returns, so the caller never
        ''' sees a partly read GetFundPriceViewResponse. A malformed reply raises an exception
        ''' instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetFundPriceView", ReplyAction:="http://tempuri.org/ITransactionService/GetFundPriceViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetFundPriceViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundPriceView(ByVal request As CalteNia.RS_TransactionService.GetFundPriceViewRequest) As CalteNia.RS_TransactionService.GetFundPriceViewResponse
        
        ''' <summary>
        ''' Nothing in the contract checks the values in the request before sending, for example the
        ''' order of two dates. They reach the service exactly as given, and the result depends on
        ''' how the service treats them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetUnitPricesbyFundValueDtRange", ReplyAction:="http://tempuri.org/ITransactionService/GetUnitPricesbyFundValueDtRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetUnitPricesbyFundValueDtRangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitPricesbyFundValueDtRange(ByVal request As CalteNia.RS_TransactionService.GetUnitPricesbyFundValueDtRangeRequest) As CalteNia.RS_TransactionService.GetUnitPricesbyFundValueDtRangeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetAgentTransaction", ReplyAction:="http://tempuri.org/ITransactionService/GetAgentTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetAgentTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentTransaction(ByVal request As CalteNia.RS_TransactionService.GetAgentTransactionRequest) As CalteNia.RS_TransactionService.GetAgentTransactionResponse
        
        ''' <summary>
        ''' The response reflects the service's state at the moment of the call. Nothing here caches
        ''' it, so repeated calls can return different results if the data behind them changes in
        ''' between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetCurrentUnitsValueforRedemption", ReplyAction:="http://tempuri.org/ITransactionService/GetCurrentUnitsValueforRedemptionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetCurrentUnitsValueforRedemptionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrentUnitsValueforRedemption(ByVal request As CalteNia.RS_TransactionService.GetCurrentUnitsValueforRedemptionRequest) As CalteNia.RS_TransactionService.GetCurrentUnitsValueforRedemptionResponse
        
        ''' <summary>
        ''' GetSwitchpadbyXStatus and GetSwitchpadbyStatus below differ by one letter in their
        ''' Actions, which is enough for the dispatcher to route them to different operations.
        ''' Calling the wrong one compiles only if the wrong request type is built as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSwitchpadbyXStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetSwitchpadbyXStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSwitchpadbyXStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSwitchpadbyXStatus(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadbyXStatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadbyXStatusResponse
        
        ''' <summary>
        ''' If the service cannot be reached, the call fails with a CommunicationException before
        ''' any Action matching happens. A ServiceFault can come back only after the message has
        ''' been dispatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSwitchpadbyStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetSwitchpadbyStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSwitchpadbyStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSwitchpadbyStatus(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadbyStatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadbyStatusResponse
        
        ''' <summary>
        ''' The digits inside GetSwitchpadby2AccDaten2Status are part of the Action string like any
        ''' other character. The service must expose the operation under exactly this text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSwitchpadby2AccDaten2Status", ReplyAction:="http://tempuri.org/ITransactionService/GetSwitchpadby2AccDaten2StatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSwitchpadby2AccDaten2StatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSwitchpadby2AccDaten2Status(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadby2AccDaten2StatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadby2AccDaten2StatusResponse
        
        ''' <summary>
        ''' A call whose result may be small still goes through full request and response wrappers
        ''' and the shared fault contract. It costs one complete SOAP round trip, like every other
        ''' operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSwitchCount", ReplyAction:="http://tempuri.org/ITransactionService/GetSwitchCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSwitchCountServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSwitchCount(ByVal request As CalteNia.RS_TransactionService.GetSwitchCountRequest) As CalteNia.RS_TransactionService.GetSwitchCountResponse
        
        ''' <summary>
        ''' This operation and the six GetTransferPad variants after it each have their own Action
        ''' and their own wrapper types. The only thing they share is the fault contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransferPad", ReplyAction:="http://tempuri.org/ITransactionService/GetTransferPadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransferPadServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransferPad(ByVal request As CalteNia.RS_TransactionService.GetTransferPadRequest) As CalteNia.RS_TransactionService.GetTransferPadResponse
        
        ''' <summary>
        ''' The XmlSerializer work for these wrapper types is done when the channel is set up, so
        ''' the first call can take noticeably longer than later calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransferPadByAccDatenStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetTransferPadByAccDatenStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransferPadByAccDatenStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransferPadByAccDatenStatus(ByVal request As CalteNia.RS_TransactionService.GetTransferPadByAccDatenStatusRequest) As CalteNia.RS_TransactionService.GetTransferPadByAccDatenStatusResponse
        
        ''' <summary>
        ''' This operation differs from the one above by the X in its name. Each has its own request
        ''' type, so the compiler catches a request built for one being passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransferPadByAccDateXStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetTransferPadByAccDateXStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransferPadByAccDateXStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransferPadByAccDateXStatus(ByVal request As CalteNia.RS_TransactionService.GetTransferPadByAccDateXStatusRequest) As CalteNia.RS_TransactionService.GetTransferPadByAccDateXStatusResponse
        
        ''' <summary>
        ''' Because the fault Action is built from this long name as well, a ServiceFault here
        ''' arrives under .../GetTransferPadByFundAccountAgentAccDateStatusServiceFaultFault. That
        ''' full string, not the word ServiceFault alone, is what message logs record.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransferPadByFundAccountAgentAccDateStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetTransferPadByFundAccountAgentAccDateStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransferPadByFundAccountAgentAccDateStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransferPadByFundAccountAgentAccDateStatus(ByVal request As CalteNia.RS_TransactionService.GetTransferPadByFundAccountAgentAccDateStatusRequest) As CalteNia.RS_TransactionService.GetTransferPadByFundAccountAgentAccDateStatusResponse
        
        ''' <summary>
        ''' The operation runs over whatever binding the endpoint configuration supplies. Security,
        ''' timeouts and message size limits come from that binding, not from these attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransferPadByStatus", ReplyAction:="http://tempuri.org/ITransactionService/GetTransferPadByStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransferPadByStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransferPadByStatus(ByVal request As CalteNia.RS_TransactionService.GetTransferPadByStatusRequest) As CalteNia.RS_TransactionService.GetTransferPadByStatusResponse
        
        ''' <summary>
        ''' Once the proxy has been closed or aborted, calling this or any other operation on it
        ''' throws instead of sending a message. A new proxy is needed for further calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransferPadByTranID", ReplyAction:="http://tempuri.org/ITransactionService/GetTransferPadByTranIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransferPadByTranIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransferPadByTranID(ByVal request As CalteNia.RS_TransactionService.GetTransferPadByTranIDRequest) As CalteNia.RS_TransactionService.GetTransferPadByTranIDResponse
        
        ''' <summary>
        ''' The attributes mark read and write operations in exactly the same way. Whether the
        ''' service only reads during this call cannot be told from the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTransferPadView", ReplyAction:="http://tempuri.org/ITransactionService/GetTransferPadViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTransferPadViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransferPadView(ByVal request As CalteNia.RS_TransactionService.GetTransferPadViewRequest) As CalteNia.RS_TransactionService.GetTransferPadViewResponse
        
        ''' <summary>
        ''' The whole PriceUploadRequest travels in one message. The service's maximum received
        ''' message size and the caller's send timeout both limit how much one call can carry.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/PriceUpload", ReplyAction:="http://tempuri.org/ITransactionService/PriceUploadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/PriceUploadServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PriceUpload(ByVal request As CalteNia.RS_TransactionService.PriceUploadRequest) As CalteNia.RS_TransactionService.PriceUploadResponse
        
        ''' <summary>
        ''' The contract does not link UpdateUnitPrices to PriceUpload. Any required order between
        ''' the two must be kept by the caller or checked by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateUnitPrices", ReplyAction:="http://tempuri.org/ITransactionService/UpdateUnitPricesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateUnitPricesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUnitPrices(ByVal request As CalteNia.RS_TransactionService.UpdateUnitPricesRequest) As CalteNia.RS_TransactionService.UpdateUnitPricesResponse
        
        ''' <summary>
        ''' The contract declares no asynchronous form of this operation. Calling it from a UI
        ''' thread blocks that thread for the full round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetIncomeDistMethod", ReplyAction:="http://tempuri.org/ITransactionService/GetIncomeDistMethodResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetIncomeDistMethodServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistMethod(ByVal request As CalteNia.RS_TransactionService.GetIncomeDistMethodRequest) As CalteNia.RS_TransactionService.GetIncomeDistMethodResponse
        
        ''' <summary>
        ''' Reading an event here and updating it later with UpdateIncomeDistEvent takes two
        ''' separate round trips. The contract holds no lock between them, so the same event may
        ''' change in between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetIncomeDistEventbyID", ReplyAction:="http://tempuri.org/ITransactionService/GetIncomeDistEventbyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetIncomeDistEventbyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistEventbyID(ByVal request As CalteNia.RS_TransactionService.GetIncomeDistEventbyIDRequest) As CalteNia.RS_TransactionService.GetIncomeDistEventbyIDResponse
        
        ''' <summary>
        ''' If the request carries the date as a DateTime, XmlSerializer writes the time part too.
        ''' How a non-midnight time is compared against stored dates is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetIncomeDistEventbyExDate", ReplyAction:="http://tempuri.org/ITransactionService/GetIncomeDistEventbyExDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetIncomeDistEventbyExDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistEventbyExDate(ByVal request As CalteNia.RS_TransactionService.GetIncomeDistEventbyExDateRequest) As CalteNia.RS_TransactionService.GetIncomeDistEventbyExDateResponse
        
        ''' <summary>
        ''' Every operation names the one ServiceFault type. Changing that type's public members
        ''' therefore changes the fault shape for all operations at once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetIncomeDistUnitbyFund", ReplyAction:="http://tempuri.org/ITransactionService/GetIncomeDistUnitbyFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetIncomeDistUnitbyFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncomeDistUnitbyFund(ByVal request As CalteNia.RS_TransactionService.GetIncomeDistUnitbyFundRequest) As CalteNia.RS_TransactionService.GetIncomeDistUnitbyFundResponse
        
        ''' <summary>
        ''' This operation is spelled UpdateIncomeDisMethod, while GetIncomeDistMethod above uses
        ''' Dist. Each Action keeps its spelling as it stands, and the service matches on those
        ''' exact strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateIncomeDisMethod", ReplyAction:="http://tempuri.org/ITransactionService/UpdateIncomeDisMethodResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateIncomeDisMethodServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateIncomeDisMethod(ByVal request As CalteNia.RS_TransactionService.UpdateIncomeDisMethodRequest) As CalteNia.RS_TransactionService.UpdateIncomeDisMethodResponse
        
        ''' <summary>
        ''' The contract has no separate acknowledgement. The caller learns that the service
        ''' accepted the change only from a normal return and from whatever
        ''' UpdateIncomeDistEventResponse carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateIncomeDistEvent", ReplyAction:="http://tempuri.org/ITransactionService/UpdateIncomeDistEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateIncomeDistEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateIncomeDistEvent(ByVal request As CalteNia.RS_TransactionService.UpdateIncomeDistEventRequest) As CalteNia.RS_TransactionService.UpdateIncomeDistEventResponse
        
        ''' <summary>
        ''' If the call times out on the caller's side, the contract gives no way to tell whether
        ''' the service finished ResetIncomeDistribution. A TimeoutException says only that no reply
        ''' arrived in time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ResetIncomeDistribution", ReplyAction:="http://tempuri.org/ITransactionService/ResetIncomeDistributionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/ResetIncomeDistributionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ResetIncomeDistribution(ByVal request As CalteNia.RS_TransactionService.ResetIncomeDistributionRequest) As CalteNia.RS_TransactionService.ResetIncomeDistributionResponse
        
        ''' <summary>
        ''' This operation, GetDetailsByFundAccountAgent and GetHoldingByFundAccountAgent further
        ''' down share the FundAccountAgent suffix. They are still three separate operations with
        ''' unrelated wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTrnsByFundAccountAgent", ReplyAction:="http://tempuri.org/ITransactionService/GetTrnsByFundAccountAgentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTrnsByFundAccountAgentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnsByFundAccountAgent(ByVal request As CalteNia.RS_TransactionService.GetTrnsByFundAccountAgentRequest) As CalteNia.RS_TransactionService.GetTrnsByFundAccountAgentResponse
        
        ''' <summary>
        ''' Callers that combine data from several of these queries make one round trip per
        ''' operation. The contract offers no way to bundle them into a single message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetDetailsByFundAccountAgent", ReplyAction:="http://tempuri.org/ITransactionService/GetDetailsByFundAccountAgentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetDetailsByFundAccountAgentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDetailsByFundAccountAgent(ByVal request As CalteNia.RS_TransactionService.GetDetailsByFundAccountAgentRequest) As CalteNia.RS_TransactionService.GetDetailsByFundAccountAgentResponse
        
        ''' <summary>
        ''' Reversal, editing and cancellation are three separate operations with their own Actions.
        ''' The contract states no rule about which of them may follow another, so any such rule
        ''' lives in the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ReverseUnitTrn", ReplyAction:="http://tempuri.org/ITransactionService/ReverseUnitTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/ReverseUnitTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseUnitTrn(ByVal request As CalteNia.RS_TransactionService.ReverseUnitTrnRequest) As CalteNia.RS_TransactionService.ReverseUnitTrnResponse
        
        ''' <summary>
        ''' A caller that retries EditUnitTrn after a timeout may send the same edit twice. The
        ''' contract itself carries no message ID or duplicate check beyond what the binding
        ''' supplies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/EditUnitTrn", ReplyAction:="http://tempuri.org/ITransactionService/EditUnitTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/EditUnitTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EditUnitTrn(ByVal request As CalteNia.RS_TransactionService.EditUnitTrnRequest) As CalteNia.RS_TransactionService.EditUnitTrnResponse
        
        ''' <summary>
        ''' The operation sets no IsTerminating option, so calling it does not end a session. The
        ''' proxy stays available for further calls afterwards.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/CancelUnitTrn", ReplyAction:="http://tempuri.org/ITransactionService/CancelUnitTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/CancelUnitTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelUnitTrn(ByVal request As CalteNia.RS_TransactionService.CancelUnitTrnRequest) As CalteNia.RS_TransactionService.CancelUnitTrnResponse
        
        ''' <summary>
        ''' If the binding's send timeout passes before the reply arrives, the caller gets a
        ''' TimeoutException. The service may still complete EPF_LoadTransaction after that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/EPF_LoadTransaction", ReplyAction:="http://tempuri.org/ITransactionService/EPF_LoadTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/EPF_LoadTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EPF_LoadTransaction(ByVal request As CalteNia.RS_TransactionService.EPF_LoadTransactionRequest) As CalteNia.RS_TransactionService.EPF_LoadTransactionResponse
        
        ''' <summary>
        ''' Under XmlSerializer, response members missing from the reply XML are left at their
        ''' default values and no error is raised. Callers should check the members of
        ''' GetTrnCodeSdfbyTrnCodeResponse for Nothing or zero before using them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetTrnCodeSdfbyTrnCode", ReplyAction:="http://tempuri.org/ITransactionService/GetTrnCodeSdfbyTrnCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetTrnCodeSdfbyTrnCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnCodeSdfbyTrnCode(ByVal request As CalteNia.RS_TransactionService.GetTrnCodeSdfbyTrnCodeRequest) As CalteNia.RS_TransactionService.GetTrnCodeSdfbyTrnCodeResponse
        
        ''' <summary>
        ''' All operations share one fault type. Telling which call raised a given ServiceFault is
        ''' therefore up to the catch site, which knows that it called UpdateTransactionCodeCalsavo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/UpdateTransactionCodeCalsavo", ReplyAction:="http://tempuri.org/ITransactionService/UpdateTransactionCodeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/UpdateTransactionCodeCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTransactionCodeCalsavo(ByVal request As CalteNia.RS_TransactionService.UpdateTransactionCodeCalsavoRequest) As CalteNia.RS_TransactionService.UpdateTransactionCodeCalsavoResponse
        
        ''' <summary>
        ''' The contract allows a negative outcome to come back either inside
        ''' ComplianceCheckResponse or as a ServiceFault. After a normal return, callers must still
        ''' examine the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/ComplianceCheck", ReplyAction:="http://tempuri.org/ITransactionService/ComplianceCheckResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/ComplianceCheckServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ComplianceCheck(ByVal request As CalteNia.RS_TransactionService.ComplianceCheckRequest) As CalteNia.RS_TransactionService.ComplianceCheckResponse
        
        ''' <summary>
        ''' This view and the approval and rejection calls after it are independent exchanges. Data
        ''' read here can be out of date by the time TransactionApproval or TransactionRejection is
        ''' sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetApprovalScreenView", ReplyAction:="http://tempuri.org/ITransactionService/GetApprovalScreenViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetApprovalScreenViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetApprovalScreenView(ByVal request As CalteNia.RS_TransactionService.GetApprovalScreenViewRequest) As CalteNia.RS_TransactionService.GetApprovalScreenViewResponse
        
        ''' <summary>
        ''' Approval and rejection are two distinct operations rather than one call with a flag. The
        ''' caller makes its choice by which method it invokes, and each has its own Action and
        ''' fault action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/TransactionApproval", ReplyAction:="http://tempuri.org/ITransactionService/TransactionApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/TransactionApprovalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TransactionApproval(ByVal request As CalteNia.RS_TransactionService.TransactionApprovalRequest) As CalteNia.RS_TransactionService.TransactionApprovalResponse
        
        ''' <summary>
        ''' The fault action here is .../TransactionRejectionServiceFaultFault, which differs from
        ''' the approval one. Message logs therefore show which of the two calls failed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/TransactionRejection", ReplyAction:="http://tempuri.org/ITransactionService/TransactionRejectionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/TransactionRejectionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TransactionRejection(ByVal request As CalteNia.RS_TransactionService.TransactionRejectionRequest) As CalteNia.RS_TransactionService.TransactionRejectionResponse
        
        ''' <summary>
        ''' If the response carries a DateTime, XmlSerializer reads an xs:dateTime that has a UTC
        ''' offset as local time on the caller. A date near a time-zone boundary can then appear
        ''' shifted by a day.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetSettDate", ReplyAction:="http://tempuri.org/ITransactionService/GetSettDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetSettDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettDate(ByVal request As CalteNia.RS_TransactionService.GetSettDateRequest) As CalteNia.RS_TransactionService.GetSettDateResponse
        
        ''' <summary>
        ''' This operation has its own Action, separate from GetTrnsByFundAccountAgent and
        ''' GetDetailsByFundAccountAgent. The three may be called in any order, since the contract
        ''' imposes none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetHoldingByFundAccountAgent", ReplyAction:="http://tempuri.org/ITransactionService/GetHoldingByFundAccountAgentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetHoldingByFundAccountAgentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoldingByFundAccountAgent(ByVal request As CalteNia.RS_TransactionService.GetHoldingByFundAccountAgentRequest) As CalteNia.RS_TransactionService.GetHoldingByFundAccountAgentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/GetDistUnitByFundAccDetails", ReplyAction:="http://tempuri.org/ITransactionService/GetDistUnitByFundAccDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/GetDistUnitByFundAccDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDistUnitByFundAccDetails(ByVal request As CalteNia.RS_TransactionService.GetDistUnitByFundAccDetailsRequest) As CalteNia.RS_TransactionService.GetDistUnitByFundAccDetailsResponse
        
        ''' <summary>
        ''' Like the first operation, this one uses the shared ServiceFault contract. Adding an
        ''' operation to this interface needs the same three attributes, with its own Action, reply
        ''' action and fault action strings matching the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransactionService/CancelIncomeDistEvent", ReplyAction:="http://tempuri.org/ITransactionService/CancelIncomeDistEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ITransactionService/CancelIncomeDistEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelIncomeDistEvent(ByVal request As CalteNia.RS_TransactionService.CancelIncomeDistEventRequest) As CalteNia.RS_TransactionService.CancelIncomeDistEventResponse
        
    End Interface
    
End Namespace
