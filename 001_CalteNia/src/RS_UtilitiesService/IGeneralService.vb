' Declares the client-side WCF service contract for a remote utilities service. Each method is one
' SOAP operation, and on the wire it is identified by its Action string, not by the VB method
' name. Every operation except GetLastMonthCloseDate takes one request object and returns one
' response object with the same stem, so all of that operation's inputs and outputs travel inside
' those two types. All operations declare the same fault type, ServiceFault, and the same
' serializer choice: XmlSerializer, with fault support. The interface holds no state and imposes
' no order of calls, so each operation can be called on its own.
Option Strict On
Option Explicit On


Namespace RS_UtilitiesService
    
    ''' <summary>
    ''' The client configuration's endpoint contract value must match ConfigurationName exactly.
    ''' Renaming the interface or its namespace leaves this string as it is. Changing the string
    ''' without changing the configuration makes endpoint lookup fail when a channel is built.
    ''' GeneratedCodeAttribute marks the interface as output of the System.ServiceModel tooling, so
    ''' regenerating the proxy rewrites this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_UtilitiesService.IGeneralService")>  _
    Public Interface IGeneralService
        
        ''' <summary>
        ''' The same three attributes decorate every operation. Action must equal the string the
        ''' server dispatches on, so the VB method may be renamed but the Action may not.
        ''' ReplyAction is the action the reply message carries. The FaultContract lets a
        ''' ServiceFault reply reach the caller as FaultException(Of ServiceFault), with the fault
        ''' object in Detail. Its Name and Namespace must match the server's fault element, or a
        ''' typed catch will not see it. SupportFaults:=true makes XmlSerializer read that fault
        ''' detail as well as the bodies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetCounterPartybyCPCode", ReplyAction:="http://tempuri.org/IGeneralService/GetCounterPartybyCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetCounterPartybyCPCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartybyCPCode(ByVal request As CalteNia.RS_UtilitiesService.GetCounterPartybyCPCodeRequest) As CalteNia.RS_UtilitiesService.GetCounterPartybyCPCodeResponse
        
        ''' <summary>
        ''' The method has a single parameter and a single return value. Everything the caller sends
        ''' is carried by UpdateCounterPartyRequest, and everything the server returns is carried by
        ''' UpdateCounterPartyResponse; the signature itself holds nothing else.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateCounterParty", ReplyAction:="http://tempuri.org/IGeneralService/UpdateCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCounterParty(ByVal request As CalteNia.RS_UtilitiesService.UpdateCounterPartyRequest) As CalteNia.RS_UtilitiesService.UpdateCounterPartyResponse
        
        ''' <summary>
        ''' Here "By" is capitalised in both the method name and the Action, unlike the lower-case
        ''' "by" in GetCounterPartybyCPCode. WCF compares Action strings by exact text, so the case
        ''' in these strings must match the server character for character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetCurrencyByCode", ReplyAction:="http://tempuri.org/IGeneralService/GetCurrencyByCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetCurrencyByCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrencyByCode(ByVal request As CalteNia.RS_UtilitiesService.GetCurrencyByCodeRequest) As CalteNia.RS_UtilitiesService.GetCurrencyByCodeResponse
        
        ''' <summary>
        ''' The server's dispatcher answers a message whose Action it does not know with a fault
        ''' instead of running any code. A typo in an Action string here therefore compiles cleanly
        ''' and only fails when the call is made.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateCurrency", ReplyAction:="http://tempuri.org/IGeneralService/UpdateCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCurrency(ByVal request As CalteNia.RS_UtilitiesService.UpdateCurrencyRequest) As CalteNia.RS_UtilitiesService.UpdateCurrencyResponse
        
        ''' <summary>
        ''' Like every member of this interface, this operation is synchronous. The calling thread
        ''' blocks until the reply arrives, a fault comes back, or the binding's send timeout
        ''' expires, whichever happens first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetCurrRateByDateCommPriceCurr", ReplyAction:="http://tempuri.org/IGeneralService/GetCurrRateByDateCommPriceCurrResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetCurrRateByDateCommPriceCurrServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrRateByDateCommPriceCurr(ByVal request As CalteNia.RS_UtilitiesService.GetCurrRateByDateCommPriceCurrRequest) As CalteNia.RS_UtilitiesService.GetCurrRateByDateCommPriceCurrResponse
        
        ''' <summary>
        ''' Only a ServiceFault sent by the server arrives as FaultException(Of ServiceFault).
        ''' Transport problems and timeouts surface as communication or timeout exceptions instead.
        ''' After such an exception the channel may be left faulted and unusable for later calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateCurrencyRate", ReplyAction:="http://tempuri.org/IGeneralService/UpdateCurrencyRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateCurrencyRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCurrencyRate(ByVal request As CalteNia.RS_UtilitiesService.UpdateCurrencyRateRequest) As CalteNia.RS_UtilitiesService.UpdateCurrencyRateResponse
        
        ''' <summary>
        ''' The key word in the name repeats the entity word ("Benchmark" twice), with the
        ''' lower-case "by" used by most lookups here. The Action copies that spelling exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetBenchmarkbyBenchmark", ReplyAction:="http://tempuri.org/IGeneralService/GetBenchmarkbyBenchmarkResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetBenchmarkbyBenchmarkServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBenchmarkbyBenchmark(ByVal request As CalteNia.RS_UtilitiesService.GetBenchmarkbyBenchmarkRequest) As CalteNia.RS_UtilitiesService.GetBenchmarkbyBenchmarkResponse
        
        ''' <summary>
        ''' Because the contract uses XmlSerializer, UpdateBenchmarkRequest and
        ''' UpdateBenchmarkResponse, like every request, response and fault type here, must be
        ''' serialisable by XmlSerializer. That means public types with a public parameterless
        ''' constructor, and only public read/write members are carried.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateBenchmark", ReplyAction:="http://tempuri.org/IGeneralService/UpdateBenchmarkResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateBenchmarkServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBenchmark(ByVal request As CalteNia.RS_UtilitiesService.UpdateBenchmarkRequest) As CalteNia.RS_UtilitiesService.UpdateBenchmarkResponse
        
        ''' <summary>
        ''' As with the other Calsavo operations, the suffix and the lower-case "by" belong to the
        ''' Action and cannot be normalised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetCampaignSdfbyCampaignCode", ReplyAction:="http://tempuri.org/IGeneralService/GetCampaignSdfbyCampaignCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetCampaignSdfbyCampaignCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCampaignSdfbyCampaignCode(ByVal request As CalteNia.RS_UtilitiesService.GetCampaignSdfbyCampaignCodeRequest) As CalteNia.RS_UtilitiesService.GetCampaignSdfbyCampaignCodeResponse
        
        ''' <summary>
        ''' This update pairs with GetCampaignSdfbyCampaignCode even though the two names share no
        ''' common stem beyond "Campaign". When tracing callers of either side, search by the Action
        ''' strings rather than by a shared prefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateCampaignCalsavo", ReplyAction:="http://tempuri.org/IGeneralService/UpdateCampaignCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateCampaignCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCampaignCalsavo(ByVal request As CalteNia.RS_UtilitiesService.UpdateCampaignCalsavoRequest) As CalteNia.RS_UtilitiesService.UpdateCampaignCalsavoResponse
        
        ''' <summary>
        ''' This is the second lookup with "Sdf" before "by". ReplyAction follows the same rule as
        ''' everywhere in this contract: the Action with "Response" appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetChargeCodeSdfbyChargeCode", ReplyAction:="http://tempuri.org/IGeneralService/GetChargeCodeSdfbyChargeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetChargeCodeSdfbyChargeCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChargeCodeSdfbyChargeCode(ByVal request As CalteNia.RS_UtilitiesService.GetChargeCodeSdfbyChargeCodeRequest) As CalteNia.RS_UtilitiesService.GetChargeCodeSdfbyChargeCodeResponse
        
        ''' <summary>
        ''' The update for charge codes is named UpdateChargeCode, with no "Calsavo" suffix, although
        ''' its Get is GetChargeCodeSdfbyChargeCode. Code that builds operation names from a pattern
        ''' would miss it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateChargeCode", ReplyAction:="http://tempuri.org/IGeneralService/UpdateChargeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateChargeCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateChargeCode(ByVal request As CalteNia.RS_UtilitiesService.UpdateChargeCodeRequest) As CalteNia.RS_UtilitiesService.UpdateChargeCodeResponse
        
        ''' <summary>
        ''' This lookup has the same shape as the campaign and charge code lookups: entity, "Sdf",
        ''' lower-case "by", then the key. The fault Action, as for every operation here, is the
        ''' operation Action followed by "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetPlanSdfbyPlanCode", ReplyAction:="http://tempuri.org/IGeneralService/GetPlanSdfbyPlanCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetPlanSdfbyPlanCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPlanSdfbyPlanCode(ByVal request As CalteNia.RS_UtilitiesService.GetPlanSdfbyPlanCodeRequest) As CalteNia.RS_UtilitiesService.GetPlanSdfbyPlanCodeResponse
        
        ''' <summary>
        ''' The update half of GetPlanSdfbyPlanCode. It drops "Sdf" and the key and adds the
        ''' "Calsavo" suffix, so the pair cannot be derived from one another by rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdatePlanCalsavo", ReplyAction:="http://tempuri.org/IGeneralService/UpdatePlanCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdatePlanCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePlanCalsavo(ByVal request As CalteNia.RS_UtilitiesService.UpdatePlanCalsavoRequest) As CalteNia.RS_UtilitiesService.UpdatePlanCalsavoResponse
        
        ''' <summary>
        ''' The request carries the prefix the name refers to. As with every lookup here, how the
        ''' response represents a prefix that is not found is decided by the response type and the
        ''' server, not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetRunningNoPrefbyPrefix", ReplyAction:="http://tempuri.org/IGeneralService/GetRunningNoPrefbyPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetRunningNoPrefbyPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRunningNoPrefbyPrefix(ByVal request As CalteNia.RS_UtilitiesService.GetRunningNoPrefbyPrefixRequest) As CalteNia.RS_UtilitiesService.GetRunningNoPrefbyPrefixResponse
        
        ''' <summary>
        ''' This is the only Update operation in the interface whose name keeps a "by" key. Its
        ''' Action matches the name letter for letter, including "Pref" and "byPrefix".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateRunningNoPrefbyPrefix", ReplyAction:="http://tempuri.org/IGeneralService/UpdateRunningNoPrefbyPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateRunningNoPrefbyPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRunningNoPrefbyPrefix(ByVal request As CalteNia.RS_UtilitiesService.UpdateRunningNoPrefbyPrefixRequest) As CalteNia.RS_UtilitiesService.UpdateRunningNoPrefbyPrefixResponse
        
        ''' <summary>
        ''' The interface declares no Update operation for this stem, so from this contract these
        ''' details can only be read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetUnitOrderChargesDetails", ReplyAction:="http://tempuri.org/IGeneralService/GetUnitOrderChargesDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetUnitOrderChargesDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitOrderChargesDetails(ByVal request As CalteNia.RS_UtilitiesService.GetUnitOrderChargesDetailsRequest) As CalteNia.RS_UtilitiesService.GetUnitOrderChargesDetailsResponse
        
        ''' <summary>
        ''' This is one of three report operations that take no key in their name; the others are
        ''' GetReportList and GetEmailSetting. Any filter the server needs must therefore sit inside
        ''' GetReportTreeViewRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportTreeView", ReplyAction:="http://tempuri.org/IGeneralService/GetReportTreeViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportTreeViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportTreeView(ByVal request As CalteNia.RS_UtilitiesService.GetReportTreeViewRequest) As CalteNia.RS_UtilitiesService.GetReportTreeViewResponse
        
        ''' <summary>
        ''' GetReportTreeView and GetReportList are separate operations with separate request and
        ''' response types. A change to one message shape leaves the other untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportList", ReplyAction:="http://tempuri.org/IGeneralService/GetReportListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportList(ByVal request As CalteNia.RS_UtilitiesService.GetReportListRequest) As CalteNia.RS_UtilitiesService.GetReportListResponse
        
        ''' <summary>
        ''' This is one of two lookups for the same report wizard entity, keyed by "RepGrp". It
        ''' shares a single update operation with GetReportWizardbyRepID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepGrp", ReplyAction:="http://tempuri.org/IGeneralService/GetReportWizardbyRepGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportWizardbyRepGrp(ByVal request As CalteNia.RS_UtilitiesService.GetReportWizardbyRepGrpRequest) As CalteNia.RS_UtilitiesService.GetReportWizardbyRepGrpResponse
        
        ''' <summary>
        ''' The second report wizard lookup, keyed by "RepID". It differs from the "RepGrp" lookup
        ''' only in its key and its message types; the fault and serializer settings are identical.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepID", ReplyAction:="http://tempuri.org/IGeneralService/GetReportWizardbyRepIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportWizardbyRepID(ByVal request As CalteNia.RS_UtilitiesService.GetReportWizardbyRepIDRequest) As CalteNia.RS_UtilitiesService.GetReportWizardbyRepIDResponse
        
        ''' <summary>
        ''' The update for report wizards ends in "Calsavo", while its Gets do not. The spelling follows
        ''' the server, not a shared pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateReportWizardCalsavo", ReplyAction:="http://tempuri.org/IGeneralService/UpdateReportWizardCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateReportWizardCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateReportWizardCalsavo(ByVal request As CalteNia.RS_UtilitiesService.UpdateReportWizardCalsavoRequest) As CalteNia.RS_UtilitiesService.UpdateReportWizardCalsavoResponse
        
        ''' <summary>
        ''' The underscore and the capital "By" are part of the Action string. Renaming the method
        ''' to match the other "Getxxx" names is safe only if the Action strings stay exactly as
        ''' they are.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/RoleReportPermission_GetByUser", ReplyAction:="http://tempuri.org/IGeneralService/RoleReportPermission_GetByUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/RoleReportPermission_GetByUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RoleReportPermission_GetByUser(ByVal request As CalteNia.RS_UtilitiesService.RoleReportPermission_GetByUserRequest) As CalteNia.RS_UtilitiesService.RoleReportPermission_GetByUserResponse
        
        ''' <summary>
        ''' There is no key in the name; GetEmailSettingbyID below is the keyed lookup for the same
        ''' setting. Both share one update operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetEmailSetting", ReplyAction:="http://tempuri.org/IGeneralService/GetEmailSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetEmailSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSetting(ByVal request As CalteNia.RS_UtilitiesService.GetEmailSettingRequest) As CalteNia.RS_UtilitiesService.GetEmailSettingResponse
        
        ''' <summary>
        ''' This lookup is keyed by the ID carried in GetEmailSettingbyIDRequest. It has its own
        ''' request and response types, separate from those of GetEmailSetting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetEmailSettingbyID", ReplyAction:="http://tempuri.org/IGeneralService/GetEmailSettingbyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetEmailSettingbyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSettingbyID(ByVal request As CalteNia.RS_UtilitiesService.GetEmailSettingbyIDRequest) As CalteNia.RS_UtilitiesService.GetEmailSettingbyIDResponse
        
        ''' <summary>
        ''' The update paired with both email setting lookups above. Its request and response types
        ''' are distinct from both of theirs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateEmailSetting", ReplyAction:="http://tempuri.org/IGeneralService/UpdateEmailSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateEmailSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEmailSetting(ByVal request As CalteNia.RS_UtilitiesService.UpdateEmailSettingRequest) As CalteNia.RS_UtilitiesService.UpdateEmailSettingResponse
        
        ''' <summary>
        ''' No OperationContract in this interface sets IsOneWay, so this call, like the other
        ''' mail-related ones, waits for a reply message before returning, even if the server's work
        ''' takes a long time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/SendMailListWithGenerateCrystalReport", ReplyAction:="http://tempuri.org/IGeneralService/SendMailListWithGenerateCrystalReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/SendMailListWithGenerateCrystalReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailListWithGenerateCrystalReport(ByVal request As CalteNia.RS_UtilitiesService.SendMailListWithGenerateCrystalReportRequest) As CalteNia.RS_UtilitiesService.SendMailListWithGenerateCrystalReportResponse
        
        ''' <summary>
        ''' The Action carries no "Email" prefix, unlike Email_GetLog and Email_RefreshEmailStatus,
        ''' so grouping operations by name prefix would miss it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/PopulateEmailBody", ReplyAction:="http://tempuri.org/IGeneralService/PopulateEmailBodyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/PopulateEmailBodyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateEmailBody(ByVal request As CalteNia.RS_UtilitiesService.PopulateEmailBodyRequest) As CalteNia.RS_UtilitiesService.PopulateEmailBodyResponse
        
        ''' <summary>
        ''' This is the third operation named for sending mail. Whatever the server reports back
        ''' reaches the caller only through SendMailWithAttachmentsResponse or a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/SendMailWithAttachments", ReplyAction:="http://tempuri.org/IGeneralService/SendMailWithAttachmentsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/SendMailWithAttachmentsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailWithAttachments(ByVal request As CalteNia.RS_UtilitiesService.SendMailWithAttachmentsRequest) As CalteNia.RS_UtilitiesService.SendMailWithAttachmentsResponse
        
        ''' <summary>
        ''' A campaign lookup with no key in its name and no "Sdf" infix. It uses different message
        ''' types from GetCampaignSdfbyCampaignCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetActiveCampaignCode", ReplyAction:="http://tempuri.org/IGeneralService/GetActiveCampaignCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetActiveCampaignCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetActiveCampaignCode(ByVal request As CalteNia.RS_UtilitiesService.GetActiveCampaignCodeRequest) As CalteNia.RS_UtilitiesService.GetActiveCampaignCodeResponse
        
        ''' <summary>
        ''' This is the only operation here that takes and returns a bare Date instead of request
        ''' and response types. WCF wraps the argument in an element named after the operation, with
        ''' v_dtDate as the child element name, and wraps the result in GetLastMonthCloseDateResult.
        ''' Renaming the parameter changes that element name, and the server would no longer receive
        ''' the value. Date is a value type, so neither the argument nor the result can be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetLastMonthCloseDate", ReplyAction:="http://tempuri.org/IGeneralService/GetLastMonthCloseDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetLastMonthCloseDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLastMonthCloseDate(ByVal v_dtDate As Date) As Date
        
        ''' <summary>
        ''' "By" appears twice here, capitalised both times, and "Attri" is abbreviated, unlike
        ''' GetDataByAttributeCode below. These are two separate operations, each with its own
        ''' message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetDataByAttriCodeByAttri", ReplyAction:="http://tempuri.org/IGeneralService/GetDataByAttriCodeByAttriResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetDataByAttriCodeByAttriServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByAttriCodeByAttri(ByVal request As CalteNia.RS_UtilitiesService.GetDataByAttriCodeByAttriRequest) As CalteNia.RS_UtilitiesService.GetDataByAttriCodeByAttriResponse
        
        ''' <summary>
        ''' This is the update named "Attribute". It is a separate operation from
        ''' UpdateAttributeCode, with a different Action and different message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateAttribute", ReplyAction:="http://tempuri.org/IGeneralService/UpdateAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateAttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAttribute(ByVal request As CalteNia.RS_UtilitiesService.UpdateAttributeRequest) As CalteNia.RS_UtilitiesService.UpdateAttributeResponse
        
        ''' <summary>
        ''' Same stem as GetDataByAttriCodeByAttri but spelled out, with only one key. Calling the
        ''' wrong one of the two sends a different Action and a different message shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetDataByAttributeCode", ReplyAction:="http://tempuri.org/IGeneralService/GetDataByAttributeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetDataByAttributeCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByAttributeCode(ByVal request As CalteNia.RS_UtilitiesService.GetDataByAttributeCodeRequest) As CalteNia.RS_UtilitiesService.GetDataByAttributeCodeResponse
        
        ''' <summary>
        ''' The update whose name ends in "AttributeCode". Its request type is not the one
        ''' UpdateAttribute uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateAttributeCode", ReplyAction:="http://tempuri.org/IGeneralService/UpdateAttributeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateAttributeCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAttributeCode(ByVal request As CalteNia.RS_UtilitiesService.UpdateAttributeCodeRequest) As CalteNia.RS_UtilitiesService.UpdateAttributeCodeResponse
        
        ''' <summary>
        ''' The "Email_" prefix with an underscore is part of the Action. Only this operation and
        ''' Email_RefreshEmailStatus use it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/Email_GetLog", ReplyAction:="http://tempuri.org/IGeneralService/Email_GetLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/Email_GetLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Email_GetLog(ByVal request As CalteNia.RS_UtilitiesService.Email_GetLogRequest) As CalteNia.RS_UtilitiesService.Email_GetLogResponse
        
        ''' <summary>
        ''' This is the last operation in the contract. It takes and returns message types of its
        ''' own and shares only the ServiceFault contract and the XmlSerializer setting with the
        ''' others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/Email_RefreshEmailStatus", ReplyAction:="http://tempuri.org/IGeneralService/Email_RefreshEmailStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/Email_RefreshEmailStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Email_RefreshEmailStatus(ByVal request As CalteNia.RS_UtilitiesService.Email_RefreshEmailStatusRequest) As CalteNia.RS_UtilitiesService.Email_RefreshEmailStatusResponse
        
    End Interface
    
End Namespace
