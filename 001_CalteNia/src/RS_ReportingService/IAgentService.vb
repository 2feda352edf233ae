' Declares the client-side WCF contract for a remote agent service, made up of twenty-six
' request-reply operations. Each operation takes a single request message object and returns a
' matching response message object. A channel or proxy built on this interface sends each call as
' a SOAP message whose Action header names the operation, and the service dispatches on that
' header, so the Action strings must match the server, whatever the method order or names. Every
' operation serializes with XmlSerializer and declares ServiceFault as its typed fault, so a
' server-side failure reaches the caller as a FaultException carrying a ServiceFault. The contract
' holds no state and sets no call order.
Option Strict On
Option Explicit On


Namespace RS_ReportingService
    
    ''' <summary>
    ''' ConfigurationName is the text that a client endpoint's contract setting in configuration
    ''' must match to bind to this interface. Renaming the interface does not change it, and
    ''' changing it breaks existing endpoint entries. ServiceContract sets no Namespace, so WCF uses
    ''' its default tempuri.org namespace, which is why every Action below starts with it. The
    ''' request and response types are written as CalteNia.RS_ReportingService.X, so they depend on
    ''' the project's root namespace being CalteNia.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_ReportingService.IAgentService")>  _
    Public Interface IAgentService
        
        ''' <summary>
        ''' The Action is the contract namespace, then IAgentService, then a slash and
        ''' GetAgentbyAgentCode, and ReplyAction is the same text with Response appended. The fault
        ''' Action follows the pattern of operation name plus the fault Name ServiceFault plus
        ''' Fault, which gives GetAgentbyAgentCodeServiceFaultFault. SupportFaults:=true makes
        ''' XmlSerializer also read the ServiceFault detail. With the default of false, faults would
        ''' go through the data contract serializer instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentbyAgentCode", ReplyAction:="http://tempuri.org/IAgentService/GetAgentbyAgentCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentbyAgentCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentbyAgentCode(ByVal request As CalteNia.RS_ReportingService.GetAgentbyAgentCodeRequest) As CalteNia.RS_ReportingService.GetAgentbyAgentCodeResponse
        
        ''' <summary>
        ''' The fault's Name and Namespace fix the XML element that the client expects in the fault
        ''' detail. That Namespace follows the data contract convention and ends in the CLR
        ''' namespace URServer. A fault detail sent under another name or namespace would not be
        ''' read as ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentRankingDetails", ReplyAction:="http://tempuri.org/IAgentService/GetAgentRankingDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentRankingDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentRankingDetails(ByVal request As CalteNia.RS_ReportingService.GetAgentRankingDetailsRequest) As CalteNia.RS_ReportingService.GetAgentRankingDetailsResponse
        
        ''' <summary>
        ''' This fault Action literal is split across two lines and joined with &amp;. The pieces
        ''' concatenate with no separator, so after any edit the joined text must still equal the
        ''' operation name followed by ServiceFaultFault, or the fault will not map to ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentComCategorybyAgentComCat", ReplyAction:="http://tempuri.org/IAgentService/GetAgentComCategorybyAgentComCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentComCategorybyAgentComCatServiceFaultFa"& _
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentComCategorybyAgentComCat(ByVal request As CalteNia.RS_ReportingService.GetAgentComCategorybyAgentComCatRequest) As CalteNia.RS_ReportingService.GetAgentComCategorybyAgentComCatResponse
        
        ''' <summary>
        ''' Like every operation here, it takes exactly one request object and returns one response
        ''' object. All inputs travel inside the request type and all results inside the response
        ''' type, so adding an input means changing that message type, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentTypebyAgentType", ReplyAction:="http://tempuri.org/IAgentService/GetAgentTypebyAgentTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentTypebyAgentTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentTypebyAgentType(ByVal request As CalteNia.RS_ReportingService.GetAgentTypebyAgentTypeRequest) As CalteNia.RS_ReportingService.GetAgentTypebyAgentTypeResponse
        
        ''' <summary>
        ''' The call blocks until the reply arrives or the channel times out. A ServiceFault reply
        ''' is raised as FaultException(Of ServiceFault), while transport and timeout failures raise
        ''' other communication exceptions, so a caller that catches only the typed fault will not
        ''' see those.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetCommChartbyComCatRank", ReplyAction:="http://tempuri.org/IAgentService/GetCommChartbyComCatRankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetCommChartbyComCatRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommChartbyComCatRank(ByVal request As CalteNia.RS_ReportingService.GetCommChartbyComCatRankRequest) As CalteNia.RS_ReportingService.GetCommChartbyComCatRankResponse
        
        ''' <summary>
        ''' The method name and all three action strings spell the operation the same way. Because
        ''' the service dispatches on the Action text, changing that spelling on this side alone
        ''' would stop calls from reaching the operation. The fault Action is again split and joined
        ''' with &amp;.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetCommRalationshipbyMstSubRankAgentCom", ReplyAction:="http://tempuri.org/IAgentService/GetCommRalationshipbyMstSubRankAgentComResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetCommRalationshipbyMstSubRankAgentComService"& _
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommRalationshipbyMstSubRankAgentCom(ByVal request As CalteNia.RS_ReportingService.GetCommRalationshipbyMstSubRankAgentComRequest) As CalteNia.RS_ReportingService.GetCommRalationshipbyMstSubRankAgentComResponse
        
        ''' <summary>
        ''' The method name matters only to client code. The wire contract is fixed by the Action,
        ''' the ReplyAction and the request and response types, so renaming the method alone leaves
        ''' the exchange unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentAccountHist", ReplyAction:="http://tempuri.org/IAgentService/GetAgentAccountHistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentAccountHistServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAccountHist(ByVal request As CalteNia.RS_ReportingService.GetAgentAccountHistRequest) As CalteNia.RS_ReportingService.GetAgentAccountHistResponse
        
        ''' <summary>
        ''' With XmlSerializerFormat, the public read-write members and XML serialization attributes
        ''' of the request and response types decide the wire shape, not DataContract attributes.
        ''' Editing those types changes what is sent here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentOverrideHst", ReplyAction:="http://tempuri.org/IAgentService/GetAgentOverrideHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentOverrideHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentOverrideHst(ByVal request As CalteNia.RS_ReportingService.GetAgentOverrideHstRequest) As CalteNia.RS_ReportingService.GetAgentOverrideHstResponse
        
        ''' <summary>
        ''' First of the Update operations. The contract carries no transaction flow, so each update
        ''' completes or faults on its own. A caller that chains several updates must handle a fault
        ''' partway through the chain.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdateAgentCalsavoRequest) As CalteNia.RS_ReportingService.UpdateAgentCalsavoResponse
        
        ''' <summary>
        ''' IsOneWay is not set, so the client waits for the AddAgentMstResponse even when it
        ''' ignores the content. A ServiceFault still arrives as an exception rather than being
        ''' dropped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/AddAgentMst", ReplyAction:="http://tempuri.org/IAgentService/AddAgentMstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/AddAgentMstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddAgentMst(ByVal request As CalteNia.RS_ReportingService.AddAgentMstRequest) As CalteNia.RS_ReportingService.AddAgentMstResponse
        
        ''' <summary>
        ''' FaultContract applies per operation, which is why it is repeated on each one. An
        ''' operation without it could not deliver ServiceFault to the client as a typed fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/AgentPromoteDemote", ReplyAction:="http://tempuri.org/IAgentService/AgentPromoteDemoteResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/AgentPromoteDemoteServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AgentPromoteDemote(ByVal request As CalteNia.RS_ReportingService.AgentPromoteDemoteRequest) As CalteNia.RS_ReportingService.AgentPromoteDemoteResponse
        
        ''' <summary>
        ''' Delete operations share the request-reply shape of the reads. The service's answer comes
        ''' back either in DeleteAgentSdfbyAgentCodeResponse or as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/DeleteAgentSdfbyAgentCode", ReplyAction:="http://tempuri.org/IAgentService/DeleteAgentSdfbyAgentCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/DeleteAgentSdfbyAgentCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteAgentSdfbyAgentCode(ByVal request As CalteNia.RS_ReportingService.DeleteAgentSdfbyAgentCodeRequest) As CalteNia.RS_ReportingService.DeleteAgentSdfbyAgentCodeResponse
        
        ''' <summary>
        ''' Its Action and ReplyAction differ from the other delete only in the operation name. That
        ''' difference is the sole thing that routes the message to this operation on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/DeleteAgentCommCategory", ReplyAction:="http://tempuri.org/IAgentService/DeleteAgentCommCategoryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/DeleteAgentCommCategoryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteAgentCommCategory(ByVal request As CalteNia.RS_ReportingService.DeleteAgentCommCategoryRequest) As CalteNia.RS_ReportingService.DeleteAgentCommCategoryResponse
        
        ''' <summary>
        ''' WCF requires unique operation names within a contract. Adding an overload of any method
        ''' here would need a distinct Name on OperationContract and a matching unique Action, or
        ''' the contract would fail to load.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentCommCat", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentCommCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentCommCatServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentCommCat(ByVal request As CalteNia.RS_ReportingService.UpdateAgentCommCatRequest) As CalteNia.RS_ReportingService.UpdateAgentCommCatResponse
        
        ''' <summary>
        ''' Same pattern as UpdateAgentCalsavo, with its own request and response types. The two are
        ''' distinguished only by Action and message types, not by any shared parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentTypeCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentTypeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentTypeCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentTypeCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdateAgentTypeCalsavoRequest) As CalteNia.RS_ReportingService.UpdateAgentTypeCalsavoResponse
        
        ''' <summary>
        ''' The reply action string must match what the service writes on its reply. Keeping Action
        ''' and ReplyAction in the name-plus-Response pattern keeps them aligned with the fault
        ''' action built from the same name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateCommChart", ReplyAction:="http://tempuri.org/IAgentService/UpdateCommChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateCommChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCommChart(ByVal request As CalteNia.RS_ReportingService.UpdateCommChartRequest) As CalteNia.RS_ReportingService.UpdateCommChartResponse
        
        ''' <summary>
        ''' The spelling of this operation name is repeated identically in Action, ReplyAction and
        ''' fault Action. All three must change together, and only in step with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateCommRelationshiop", ReplyAction:="http://tempuri.org/IAgentService/UpdateCommRelationshiopResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateCommRelationshiopServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCommRelationshiop(ByVal request As CalteNia.RS_ReportingService.UpdateCommRelationshiopRequest) As CalteNia.RS_ReportingService.UpdateCommRelationshiopResponse
        
        ''' <summary>
        ''' Each call opens a separate exchange on the channel. No value from an earlier call, such
        ''' as one read by GetAgentGroupByAgentGrpCode, is carried into this request unless the
        ''' caller copies it into UpdateAgentGroupCalsavoRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentGroupCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentGroupCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentGroupCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentGroupCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdateAgentGroupCalsavoRequest) As CalteNia.RS_ReportingService.UpdateAgentGroupCalsavoResponse
        
        ''' <summary>
        ''' Writes follow the same fault path as reads. Callers should check both the returned
        ''' response and a possible FaultException(Of ServiceFault) before treating the update as
        ''' applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentFundTrailerCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentFundTrailerCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentFundTrailerCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentFundTrailerCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdateAgentFundTrailerCalsavoRequest) As CalteNia.RS_ReportingService.UpdateAgentFundTrailerCalsavoResponse
        
        ''' <summary>
        ''' Request and response types are distinct for each operation even where two operations
        ''' look alike. That lets each carry its own XML root and members without affecting the
        ''' others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentGroupAssignCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentGroupAssignCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentGroupAssignCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentGroupAssignCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdateAgentGroupAssignCalsavoRequest) As CalteNia.RS_ReportingService.UpdateAgentGroupAssignCalsavoResponse
        
        ''' <summary>
        ''' Lookup by group code. As with every read here, a failure on the service side surfaces as
        ''' ServiceFault through SupportFaults rather than as an empty response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentGroupByAgentGrpCode", ReplyAction:="http://tempuri.org/IAgentService/GetAgentGroupByAgentGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentGroupByAgentGrpCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentGroupByAgentGrpCode(ByVal request As CalteNia.RS_ReportingService.GetAgentGroupByAgentGrpCodeRequest) As CalteNia.RS_ReportingService.GetAgentGroupByAgentGrpCodeResponse
        
        ''' <summary>
        ''' Differs from GetFundTrailerByAgentGrpCode only in its request type and Action. The fault
        ''' Action literal is split and joined with &amp;, and it must still read as the operation
        ''' name followed by ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCodeNFundCode", ReplyAction:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCodeNFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCodeNFundCodeServiceFau"& _
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundTrailerByAgentGrpCodeNFundCode(ByVal request As CalteNia.RS_ReportingService.GetFundTrailerByAgentGrpCodeNFundCodeRequest) As CalteNia.RS_ReportingService.GetFundTrailerByAgentGrpCodeNFundCodeResponse
        
        ''' <summary>
        ''' Shares its prefix with the operation above, so the service tells the two apart only by
        ''' the full Action text. The two must never be given the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCode", ReplyAction:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundTrailerByAgentGrpCode(ByVal request As CalteNia.RS_ReportingService.GetFundTrailerByAgentGrpCodeRequest) As CalteNia.RS_ReportingService.GetFundTrailerByAgentGrpCodeResponse
        
        ''' <summary>
        ''' The first of three group-assignment lookups, keyed here by group code and agent code
        ''' together. The fault Action is again a two-part literal joined with &amp;.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCodeNAgentCode", ReplyAction:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCodeNAgentCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCodeNAgentCodeServi"& _
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentGroupAssignByAgentGrpCodeNAgentCode(ByVal request As CalteNia.RS_ReportingService.GetAgentGroupAssignByAgentGrpCodeNAgentCodeRequest) As CalteNia.RS_ReportingService.GetAgentGroupAssignByAgentGrpCodeNAgentCodeResponse
        
        ''' <summary>
        ''' Lookup keyed by agent code alone. Its request type is separate from the combined-key
        ''' lookup, so the two can evolve independently on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentCode", ReplyAction:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentGroupAssignByAgentCode(ByVal request As CalteNia.RS_ReportingService.GetAgentGroupAssignByAgentCodeRequest) As CalteNia.RS_ReportingService.GetAgentGroupAssignByAgentCodeResponse
        
        ''' <summary>
        ''' Last operation in the contract, keyed by group code alone, with its fault Action split
        ''' and joined. A new operation added after it needs its own OperationContract with a unique
        ''' Action, plus the same FaultContract and XmlSerializerFormat to behave like the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCode", ReplyAction:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CalteNia.RS_ReportingService.ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCodeServiceFaultFa"& _
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentGroupAssignByAgentGrpCode(ByVal request As CalteNia.RS_ReportingService.GetAgentGroupAssignByAgentGrpCodeRequest) As CalteNia.RS_ReportingService.GetAgentGroupAssignByAgentGrpCodeResponse
        
    End Interface
    
End Namespace
