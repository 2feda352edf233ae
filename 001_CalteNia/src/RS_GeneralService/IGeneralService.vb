' Declares the client-side WCF service contract for a remote general-purpose service: lookups and
' updates of reference records, report and permission queries, e-mail settings and sending, and
' attribute data. A caller obtains an implementation of this interface from a channel factory or
' client proxy, and each call becomes one SOAP request-reply exchange. For every operation except
' one, the caller fills a request object, the channel serializes it with XmlSerializer under the
' operation's Action header, and the server's reply is deserialized into the matching response
' object. A server-side failure of the declared kind arrives as a typed ServiceFault, so each call
' site should be ready for that fault as well as for transport errors. The operations share no
' state here and need no call order.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ServiceModel


Namespace RS_GeneralService
    
    ''' <summary>
    ''' ConfigurationName is the key the endpoint configuration uses to find this contract, so
    ''' renaming it requires the same change in the client's endpoint settings. None of the
    ''' operations sets IsOneWay, so every call blocks until a reply, a fault or a timeout arrives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_GeneralService.IGeneralService")>  _
    Public Interface IGeneralService
        
        ''' <summary>
        ''' Every Action in this interface is formed from the contract name plus the operation name,
        ''' and every ReplyAction adds the Response suffix; the server dispatches on the Action, so
        ''' changing it here without the same change on the server makes the call fail as
        ''' unsupported.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetCounterPartybyCPCode", ReplyAction:="http://tempuri.org/IGeneralService/GetCounterPartybyCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetCounterPartybyCPCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartybyCPCode(ByVal request As GetCounterPartybyCPCodeRequest) As GetCounterPartybyCPCodeResponse
        
        ''' <summary>
        ''' The fault declaration names ServiceFault in a fixed namespace; the client maps a fault
        ''' detail to FaultException(Of ServiceFault) only when that name and namespace match what
        ''' the server sends, otherwise the caller sees a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateCounterParty", ReplyAction:="http://tempuri.org/IGeneralService/UpdateCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCounterParty(ByVal request As UpdateCounterPartyRequest) As UpdateCounterPartyResponse
        
        ''' <summary>
        ''' SupportFaults:=true makes XmlSerializer, not the data contract serializer, read the
        ''' ServiceFault detail, so the ServiceFault type must stay serializable by XmlSerializer
        ''' for typed faults to reach the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetCurrencyByCode", ReplyAction:="http://tempuri.org/IGeneralService/GetCurrencyByCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetCurrencyByCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrencyByCode(ByVal request As GetCurrencyByCodeRequest) As GetCurrencyByCodeResponse
        
        ''' <summary>
        ''' The update takes its data only through UpdateCurrencyRequest, so any new field for the
        ''' update belongs in that type, and the interface signature stays the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateCurrency", ReplyAction:="http://tempuri.org/IGeneralService/UpdateCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCurrency(ByVal request As UpdateCurrencyRequest) As UpdateCurrencyResponse
        
        ''' <summary>
        ''' The lookup criteria travel inside GetCurrRateByDateCommPriceCurrRequest; the
        ''' single-object signature means the wire shape is governed by that type's serializable
        ''' members, not by this declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetCurrRateByDateCommPriceCurr", ReplyAction:="http://tempuri.org/IGeneralService/GetCurrRateByDateCommPriceCurrResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetCurrRateByDateCommPriceCurrServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrRateByDateCommPriceCurr(ByVal request As GetCurrRateByDateCommPriceCurrRequest) As GetCurrRateByDateCommPriceCurrResponse
        
        ''' <summary>
        ''' Its Action is distinct from the lookup in the line above, so the server can route the
        ''' read and the write for currency rates to different handlers even though both take one
        ''' request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateCurrencyRate", ReplyAction:="http://tempuri.org/IGeneralService/UpdateCurrencyRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateCurrencyRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCurrencyRate(ByVal request As UpdateCurrencyRateRequest) As UpdateCurrencyRateResponse
        
        ''' <summary>
        ''' As with the other lookups, an empty or unmatched result is whatever
        ''' GetTaxRateDateByTaxCodeNEffectiveDateResponse carries; nothing in this contract turns a
        ''' miss into a fault, so callers must check the response contents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetTaxRateDateByTaxCodeNEffectiveDate", ReplyAction:="http://tempuri.org/IGeneralService/GetTaxRateDateByTaxCodeNEffectiveDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetTaxRateDateByTaxCodeNEffectiveDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTaxRateDateByTaxCodeNEffectiveDate(ByVal request As GetTaxRateDateByTaxCodeNEffectiveDateRequest) As GetTaxRateDateByTaxCodeNEffectiveDateResponse
        
        ''' <summary>
        ''' The operation name, including its suffix, appears verbatim in the Action, so it must
        ''' match the server's operation name exactly, character for character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateTaxRateCalsavo", ReplyAction:="http://tempuri.org/IGeneralService/UpdateTaxRateCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateTaxRateCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTaxRateCalsavo(ByVal request As UpdateTaxRateCalsavoRequest) As UpdateTaxRateCalsavoResponse
        
        ''' <summary>
        ''' The lookup and the update below form a read and write pair that share no state on this
        ''' side; the caller has to carry any value it needs from the read response into the update
        ''' request itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetBenchmarkbyBenchmark", ReplyAction:="http://tempuri.org/IGeneralService/GetBenchmarkbyBenchmarkResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetBenchmarkbyBenchmarkServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBenchmarkbyBenchmark(ByVal request As GetBenchmarkbyBenchmarkRequest) As GetBenchmarkbyBenchmarkResponse
        
        ''' <summary>
        ''' A failed update that the server reports as ServiceFault surfaces as an exception from
        ''' this call rather than as a response, so code that reads UpdateBenchmarkResponse only
        ''' runs on the success path.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateBenchmark", ReplyAction:="http://tempuri.org/IGeneralService/UpdateBenchmarkResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateBenchmarkServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBenchmark(ByVal request As UpdateBenchmarkRequest) As UpdateBenchmarkResponse
        
        ''' <summary>
        ''' The request object is the only input, so a campaign code left unset is sent as whatever
        ''' XmlSerializer writes for that member, and the outcome then rests on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetCampaignSdfbyCampaignCode", ReplyAction:="http://tempuri.org/IGeneralService/GetCampaignSdfbyCampaignCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetCampaignSdfbyCampaignCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCampaignSdfbyCampaignCode(ByVal request As GetCampaignSdfbyCampaignCodeRequest) As GetCampaignSdfbyCampaignCodeResponse
        
        ''' <summary>
        ''' Its Action string is derived from this exact method name; renaming the VB method alone
        ''' does not change the wire name because the Action is fixed in the attribute, but a
        ''' changed Action must also change on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateCampaignCalsavo", ReplyAction:="http://tempuri.org/IGeneralService/UpdateCampaignCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateCampaignCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCampaignCalsavo(ByVal request As UpdateCampaignCalsavoRequest) As UpdateCampaignCalsavoResponse
        
        ''' <summary>
        ''' The response type is specific to this operation, so a charge code result cannot be
        ''' passed where another operation's response is expected even if their contents look alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetChargeCodeSdfbyChargeCode", ReplyAction:="http://tempuri.org/IGeneralService/GetChargeCodeSdfbyChargeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetChargeCodeSdfbyChargeCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChargeCodeSdfbyChargeCode(ByVal request As GetChargeCodeSdfbyChargeCodeRequest) As GetChargeCodeSdfbyChargeCodeResponse
        
        ''' <summary>
        ''' Like every update here, this is request-reply: the caller gets UpdateChargeCodeResponse
        ''' only after the server has finished processing, which keeps the update synchronous from
        ''' the caller's point of view.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateChargeCode", ReplyAction:="http://tempuri.org/IGeneralService/UpdateChargeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateChargeCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateChargeCode(ByVal request As UpdateChargeCodeRequest) As UpdateChargeCodeResponse
        
        ''' <summary>
        ''' A fault of an undeclared type, or a transport or timeout error, does not become
        ''' FaultException(Of ServiceFault); callers that catch only the typed fault will let those
        ''' through.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetPlanSdfbyPlanCode", ReplyAction:="http://tempuri.org/IGeneralService/GetPlanSdfbyPlanCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetPlanSdfbyPlanCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPlanSdfbyPlanCode(ByVal request As GetPlanSdfbyPlanCodeRequest) As GetPlanSdfbyPlanCodeResponse
        
        ''' <summary>
        ''' This update and its lookup above use separate request types, so a value read through the
        ''' lookup must be copied into UpdatePlanCalsavoRequest by the caller before it can be sent
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdatePlanCalsavo", ReplyAction:="http://tempuri.org/IGeneralService/UpdatePlanCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdatePlanCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePlanCalsavo(ByVal request As UpdatePlanCalsavoRequest) As UpdatePlanCalsavoResponse
        
        ''' <summary>
        ''' The prefix to look up is inside the request object; since the call is synchronous, two
        ''' callers reading the same prefix get independent responses and nothing here coordinates
        ''' them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetRunningNoPrefbyPrefix", ReplyAction:="http://tempuri.org/IGeneralService/GetRunningNoPrefbyPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetRunningNoPrefbyPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRunningNoPrefbyPrefix(ByVal request As GetRunningNoPrefbyPrefixRequest) As GetRunningNoPrefbyPrefixResponse
        
        ''' <summary>
        ''' The read above and this update are two separate round trips with nothing on this side
        ''' joining them, so any guarantee about other callers changing the same prefix in between
        ''' has to come from the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateRunningNoPrefbyPrefix", ReplyAction:="http://tempuri.org/IGeneralService/UpdateRunningNoPrefbyPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateRunningNoPrefbyPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRunningNoPrefbyPrefix(ByVal request As UpdateRunningNoPrefbyPrefixRequest) As UpdateRunningNoPrefbyPrefixResponse
        
        ''' <summary>
        ''' This is a read with no paired update in the contract; the details come back wholly
        ''' inside GetUnitOrderChargesDetailsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetUnitOrderChargesDetails", ReplyAction:="http://tempuri.org/IGeneralService/GetUnitOrderChargesDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetUnitOrderChargesDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitOrderChargesDetails(ByVal request As GetUnitOrderChargesDetailsRequest) As GetUnitOrderChargesDetailsResponse
        
        ''' <summary>
        ''' The tree data comes back as whatever GetReportTreeViewResponse holds, and a large tree
        ''' must fit within the message size limits set on the client binding or the call fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportTreeView", ReplyAction:="http://tempuri.org/IGeneralService/GetReportTreeViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportTreeViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportTreeView(ByVal request As GetReportTreeViewRequest) As GetReportTreeViewResponse
        
        ''' <summary>
        ''' The list comes back in one response message rather than being paged, so its size is
        ''' bounded by the binding's maximum received message size.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportList", ReplyAction:="http://tempuri.org/IGeneralService/GetReportListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportList(ByVal request As GetReportListRequest) As GetReportListResponse
        
        ''' <summary>
        ''' The report-group form and the report-ID form below have distinct Actions and request
        ''' types, so the server can tell them apart even though both return report wizard data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepGrp", ReplyAction:="http://tempuri.org/IGeneralService/GetReportWizardbyRepGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportWizardbyRepGrp(ByVal request As GetReportWizardbyRepGrpRequest) As GetReportWizardbyRepGrpResponse
        
        ''' <summary>
        ''' Lookup by a single report ID; the response type differs from the group lookup above, so
        ''' code handling one cannot take the other's result without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepID", ReplyAction:="http://tempuri.org/IGeneralService/GetReportWizardbyRepIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportWizardbyRepID(ByVal request As GetReportWizardbyRepIDRequest) As GetReportWizardbyRepIDResponse
        
        ''' <summary>
        ''' The write side of the report wizard operations; its fault declaration matches the rest,
        ''' so a rejected save comes back as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateReportWizardCalsavo", ReplyAction:="http://tempuri.org/IGeneralService/UpdateReportWizardCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateReportWizardCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateReportWizardCalsavo(ByVal request As UpdateReportWizardCalsavoRequest) As UpdateReportWizardCalsavoResponse
        
        ''' <summary>
        ''' The user to check comes only through RoleReportPermission_GetByUserRequest; the
        ''' underscore in the name carries straight into the Action and ReplyAction strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/RoleReportPermission_GetByUser", ReplyAction:="http://tempuri.org/IGeneralService/RoleReportPermission_GetByUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/RoleReportPermission_GetByUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RoleReportPermission_GetByUser(ByVal request As RoleReportPermission_GetByUserRequest) As RoleReportPermission_GetByUserResponse
        
        ''' <summary>
        ''' Paired with the by-ID form below; this one takes its own request type, so the two can
        ''' return different shapes of e-mail setting data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetEmailSetting", ReplyAction:="http://tempuri.org/IGeneralService/GetEmailSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetEmailSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSetting(ByVal request As GetEmailSettingRequest) As GetEmailSettingResponse
        
        ''' <summary>
        ''' Its Action differs from the other e-mail setting lookup only by the byID suffix, which
        ''' is enough for the server to dispatch the two separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetEmailSettingbyID", ReplyAction:="http://tempuri.org/IGeneralService/GetEmailSettingbyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetEmailSettingbyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSettingbyID(ByVal request As GetEmailSettingbyIDRequest) As GetEmailSettingbyIDResponse
        
        ''' <summary>
        ''' The settings written here are the ones the two lookups above read; the contract keeps no
        ''' cache, so a later lookup goes back to the server each time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateEmailSetting", ReplyAction:="http://tempuri.org/IGeneralService/UpdateEmailSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateEmailSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEmailSetting(ByVal request As UpdateEmailSettingRequest) As UpdateEmailSettingResponse
        
        ''' <summary>
        ''' The call blocks until the server replies, so any report generation and mail sending done
        ''' on the server count against the client's send and receive timeouts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/SendMailListWithGenerateCrystalReport", ReplyAction:="http://tempuri.org/IGeneralService/SendMailListWithGenerateCrystalReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/SendMailListWithGenerateCrystalReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailListWithGenerateCrystalReport(ByVal request As SendMailListWithGenerateCrystalReportRequest) As SendMailListWithGenerateCrystalReportResponse
        
        ''' <summary>
        ''' Takes one request object and returns one response object like the sending operations,
        ''' but has its own Action, so the server can handle it apart from any actual sending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/PopulateEmailBody", ReplyAction:="http://tempuri.org/IGeneralService/PopulateEmailBodyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/PopulateEmailBodyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateEmailBody(ByVal request As PopulateEmailBodyRequest) As PopulateEmailBodyResponse
        
        ''' <summary>
        ''' Attachments, if carried in the request, are serialized by XmlSerializer into the
        ''' message, so their total size counts against the binding's message size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/SendMailWithAttachments", ReplyAction:="http://tempuri.org/IGeneralService/SendMailWithAttachmentsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/SendMailWithAttachmentsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailWithAttachments(ByVal request As SendMailWithAttachmentsRequest) As SendMailWithAttachmentsResponse
        
        ''' <summary>
        ''' No paired update exists in this contract; the active codes come back inside
        ''' GetActiveCampaignCodeResponse only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetActiveCampaignCode", ReplyAction:="http://tempuri.org/IGeneralService/GetActiveCampaignCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetActiveCampaignCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetActiveCampaignCode(ByVal request As GetActiveCampaignCodeRequest) As GetActiveCampaignCodeResponse
        
        ''' <summary>
        ''' Unlike every other operation here, this one takes a bare Date and returns a bare Date
        ''' instead of request and response objects, so the parameter name v_dtDate becomes an
        ''' element name on the wire and renaming it breaks matching with the server; since Date is
        ''' a value type, no null date can be sent or returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetLastMonthCloseDate", ReplyAction:="http://tempuri.org/IGeneralService/GetLastMonthCloseDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetLastMonthCloseDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLastMonthCloseDate(ByVal v_dtDate As Date) As Date
        
        ''' <summary>
        ''' The attribute lookup arguments travel inside GetDataByAttriCodeByAttriRequest; keep the
        ''' odd casing of the method name, because it appears verbatim in the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetDataByAttriCodeByAttri", ReplyAction:="http://tempuri.org/IGeneralService/GetDataByAttriCodeByAttriResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetDataByAttriCodeByAttriServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByAttriCodeByAttri(ByVal request As GetDataByAttriCodeByAttriRequest) As GetDataByAttriCodeByAttriResponse
        
        ''' <summary>
        ''' The update for the data read in the line above; the two operations share no client-side
        ''' state, so a stale read followed by this update is not detected here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateAttribute", ReplyAction:="http://tempuri.org/IGeneralService/UpdateAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateAttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAttribute(ByVal request As UpdateAttributeRequest) As UpdateAttributeResponse
        
        ''' <summary>
        ''' A separate lookup from the one above with its own request and response types, so results
        ''' from the two cannot be swapped without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetDataByAttributeCode", ReplyAction:="http://tempuri.org/IGeneralService/GetDataByAttributeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetDataByAttributeCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByAttributeCode(ByVal request As GetDataByAttributeCodeRequest) As GetDataByAttributeCodeResponse
        
        ''' <summary>
        ''' Write side for attribute codes; as with the other updates, a rejection the server
        ''' reports as ServiceFault throws rather than returning UpdateAttributeCodeResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateAttributeCode", ReplyAction:="http://tempuri.org/IGeneralService/UpdateAttributeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateAttributeCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAttributeCode(ByVal request As UpdateAttributeCodeRequest) As UpdateAttributeCodeResponse
        
        ''' <summary>
        ''' Reads the e-mail log in a single response message, so a long log is bounded by the
        ''' binding's received message size.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/Email_GetLog", ReplyAction:="http://tempuri.org/IGeneralService/Email_GetLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/Email_GetLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Email_GetLog(ByVal request As Email_GetLogRequest) As Email_GetLogResponse
        
        ''' <summary>
        ''' Declared like the other operations with a request and response object and the shared
        ''' ServiceFault, so a failed refresh surfaces as an exception at the call site.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/Email_RefreshEmailStatus", ReplyAction:="http://tempuri.org/IGeneralService/Email_RefreshEmailStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/Email_RefreshEmailStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Email_RefreshEmailStatus(ByVal request As Email_RefreshEmailStatusRequest) As Email_RefreshEmailStatusResponse
        
    End Interface
    
End Namespace
