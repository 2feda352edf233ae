' Defines the WCF client-side contract that a generated proxy or a ChannelFactory for
' IGeneralService implements, so each call here becomes one SOAP request and reply. The caller
' fills a Request object and WCF serializes it with XmlSerializer, because every operation carries
' XmlSerializerFormat. The Response object is then deserialized on return. A failure that the
' service reports as the declared ServiceFault reaches the caller as a FaultException(Of
' ServiceFault) rather than as a return value, so each call needs that catch around it. The
' contract imposes no call order, and each Get or Update member is an independent round trip with
' no state shared between calls.
Namespace RS_ReportingService
    
    ''' <summary>
    ''' Client-side contract for reference-data lookup and update, report definitions, email
    ''' settings and mail sending. As with the processing contract, its ConfigurationName uses the
    ''' RS_ReportingService prefix, so the endpoint configuration must name
    ''' "RS_ReportingService.IGeneralService". All three interfaces share the
    ''' CalteNia.RS_ReportingService namespace, so every request, response and fault type name
    ''' must be unique across the three references. Many members come in Get and Update pairs that
    ''' take a Request type and return a Response type, so arguments and results are set and read
    ''' through those objects rather than passed directly. GetLastMonthCloseDate is the exception,
    ''' taking and returning a bare Date. Because Date is a value type, that result can never be
    ''' Nothing, so the contract has no null value for signalling that no close date exists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_ReportingService.IGeneralService")>  _
    Public Interface IGeneralService
        
        ''' <summary>
        ''' The same three attributes are repeated on every operation below. Action and ReplyAction
        ''' must match the strings the service dispatches on, or the service cannot route the
        ''' request to an operation. The FaultContract Name and Namespace must match the service's
        ''' fault type, or the fault detail cannot be read and the caller sees a plain
        ''' FaultException with no ServiceFault attached. SupportFaults:=True makes XmlSerializer,
        ''' not the data-contract serializer, deserialize that fault detail, so its shape follows
        ''' the same XML rules as the request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetCounterPartybyCPCode", ReplyAction:="http://tempuri.org/IGeneralService/GetCounterPartybyCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetCounterPartybyCPCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartybyCPCode(ByVal request As CalteNia.RS_ReportingService.GetCounterPartybyCPCodeRequest) As CalteNia.RS_ReportingService.GetCounterPartybyCPCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateCounterParty", ReplyAction:="http://tempuri.org/IGeneralService/UpdateCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCounterParty(ByVal request As CalteNia.RS_ReportingService.UpdateCounterPartyRequest) As CalteNia.RS_ReportingService.UpdateCounterPartyResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetCurrencyByCode", ReplyAction:="http://tempuri.org/IGeneralService/GetCurrencyByCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetCurrencyByCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrencyByCode(ByVal request As CalteNia.RS_ReportingService.GetCurrencyByCodeRequest) As CalteNia.RS_ReportingService.GetCurrencyByCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateCurrency", ReplyAction:="http://tempuri.org/IGeneralService/UpdateCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCurrency(ByVal request As CalteNia.RS_ReportingService.UpdateCurrencyRequest) As CalteNia.RS_ReportingService.UpdateCurrencyResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetBenchmarkbyBenchmark", ReplyAction:="http://tempuri.org/IGeneralService/GetBenchmarkbyBenchmarkResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetBenchmarkbyBenchmarkServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBenchmarkbyBenchmark(ByVal request As CalteNia.RS_ReportingService.GetBenchmarkbyBenchmarkRequest) As CalteNia.RS_ReportingService.GetBenchmarkbyBenchmarkResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateBenchmark", ReplyAction:="http://tempuri.org/IGeneralService/UpdateBenchmarkResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateBenchmarkServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBenchmark(ByVal request As CalteNia.RS_ReportingService.UpdateBenchmarkRequest) As CalteNia.RS_ReportingService.UpdateBenchmarkResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetCampaignSdfbyCampaignCode", ReplyAction:="http://tempuri.org/IGeneralService/GetCampaignSdfbyCampaignCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetCampaignSdfbyCampaignCodeServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCampaignSdfbyCampaignCode(ByVal request As CalteNia.RS_ReportingService.GetCampaignSdfbyCampaignCodeRequest) As CalteNia.RS_ReportingService.GetCampaignSdfbyCampaignCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateCampaignCalsavo", ReplyAction:="http://tempuri.org/IGeneralService/UpdateCampaignCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateCampaignCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCampaignCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdateCampaignCalsavoRequest) As CalteNia.RS_ReportingService.UpdateCampaignCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetChargeCodeSdfbyChargeCode", ReplyAction:="http://tempuri.org/IGeneralService/GetChargeCodeSdfbyChargeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetChargeCodeSdfbyChargeCodeServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChargeCodeSdfbyChargeCode(ByVal request As CalteNia.RS_ReportingService.GetChargeCodeSdfbyChargeCodeRequest) As CalteNia.RS_ReportingService.GetChargeCodeSdfbyChargeCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateChargeCode", ReplyAction:="http://tempuri.org/IGeneralService/UpdateChargeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateChargeCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateChargeCode(ByVal request As CalteNia.RS_ReportingService.UpdateChargeCodeRequest) As CalteNia.RS_ReportingService.UpdateChargeCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetPlanSdfbyPlanCode", ReplyAction:="http://tempuri.org/IGeneralService/GetPlanSdfbyPlanCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetPlanSdfbyPlanCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPlanSdfbyPlanCode(ByVal request As CalteNia.RS_ReportingService.GetPlanSdfbyPlanCodeRequest) As CalteNia.RS_ReportingService.GetPlanSdfbyPlanCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdatePlanCalsavo", ReplyAction:="http://tempuri.org/IGeneralService/UpdatePlanCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdatePlanCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePlanCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdatePlanCalsavoRequest) As CalteNia.RS_ReportingService.UpdatePlanCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetRunningNoPrefbyPrefix", ReplyAction:="http://tempuri.org/IGeneralService/GetRunningNoPrefbyPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetRunningNoPrefbyPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRunningNoPrefbyPrefix(ByVal request As CalteNia.RS_ReportingService.GetRunningNoPrefbyPrefixRequest) As CalteNia.RS_ReportingService.GetRunningNoPrefbyPrefixResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateRunningNoPrefbyPrefix", ReplyAction:="http://tempuri.org/IGeneralService/UpdateRunningNoPrefbyPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateRunningNoPrefbyPrefixServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRunningNoPrefbyPrefix(ByVal request As CalteNia.RS_ReportingService.UpdateRunningNoPrefbyPrefixRequest) As CalteNia.RS_ReportingService.UpdateRunningNoPrefbyPrefixResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetUnitOrderChargesDetails", ReplyAction:="http://tempuri.org/IGeneralService/GetUnitOrderChargesDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetUnitOrderChargesDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnitOrderChargesDetails(ByVal request As CalteNia.RS_ReportingService.GetUnitOrderChargesDetailsRequest) As CalteNia.RS_ReportingService.GetUnitOrderChargesDetailsResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportTreeView", ReplyAction:="http://tempuri.org/IGeneralService/GetReportTreeViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportTreeViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportTreeView(ByVal request As CalteNia.RS_ReportingService.GetReportTreeViewRequest) As CalteNia.RS_ReportingService.GetReportTreeViewResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportList", ReplyAction:="http://tempuri.org/IGeneralService/GetReportListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportList(ByVal request As CalteNia.RS_ReportingService.GetReportListRequest) As CalteNia.RS_ReportingService.GetReportListResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepGrp", ReplyAction:="http://tempuri.org/IGeneralService/GetReportWizardbyRepGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportWizardbyRepGrp(ByVal request As CalteNia.RS_ReportingService.GetReportWizardbyRepGrpRequest) As CalteNia.RS_ReportingService.GetReportWizardbyRepGrpResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepID", ReplyAction:="http://tempuri.org/IGeneralService/GetReportWizardbyRepIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetReportWizardbyRepIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportWizardbyRepID(ByVal request As CalteNia.RS_ReportingService.GetReportWizardbyRepIDRequest) As CalteNia.RS_ReportingService.GetReportWizardbyRepIDResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateReportWizardCalsavo", ReplyAction:="http://tempuri.org/IGeneralService/UpdateReportWizardCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateReportWizardCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateReportWizardCalsavo(ByVal request As CalteNia.RS_ReportingService.UpdateReportWizardCalsavoRequest) As CalteNia.RS_ReportingService.UpdateReportWizardCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetEmailSetting", ReplyAction:="http://tempuri.org/IGeneralService/GetEmailSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetEmailSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSetting(ByVal request As CalteNia.RS_ReportingService.GetEmailSettingRequest) As CalteNia.RS_ReportingService.GetEmailSettingResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetEmailSettingbyID", ReplyAction:="http://tempuri.org/IGeneralService/GetEmailSettingbyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetEmailSettingbyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEmailSettingbyID(ByVal request As CalteNia.RS_ReportingService.GetEmailSettingbyIDRequest) As CalteNia.RS_ReportingService.GetEmailSettingbyIDResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/UpdateEmailSetting", ReplyAction:="http://tempuri.org/IGeneralService/UpdateEmailSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/UpdateEmailSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEmailSetting(ByVal request As CalteNia.RS_ReportingService.UpdateEmailSettingRequest) As CalteNia.RS_ReportingService.UpdateEmailSettingResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/SendMailWithAttachments", ReplyAction:="http://tempuri.org/IGeneralService/SendMailWithAttachmentsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/SendMailWithAttachmentsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendMailWithAttachments(ByVal request As CalteNia.RS_ReportingService.SendMailWithAttachmentsRequest) As CalteNia.RS_ReportingService.SendMailWithAttachmentsResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetActiveCampaignCode", ReplyAction:="http://tempuri.org/IGeneralService/GetActiveCampaignCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetActiveCampaignCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetActiveCampaignCode(ByVal request As CalteNia.RS_ReportingService.GetActiveCampaignCodeRequest) As CalteNia.RS_ReportingService.GetActiveCampaignCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGeneralService/GetLastMonthCloseDate", ReplyAction:="http://tempuri.org/IGeneralService/GetLastMonthCloseDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGeneralService/GetLastMonthCloseDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLastMonthCloseDate(ByVal v_dtDate As Date) As Date
        
    End Interface
    
End Namespace
