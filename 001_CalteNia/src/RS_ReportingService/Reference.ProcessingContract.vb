Namespace RS_ReportingService
    
    ''' <summary>
    ''' Client-side contract for the batch processing operations. Its ConfigurationName puts it
    ''' under RS_ReportingService, so the client endpoint in the configuration file must name the
    ''' contract "RS_ReportingService.IProcessingService" exactly, even though the interface sits in
    ''' the ProcessingService reference. This type is produced by the service reference tooling, so
    ''' a hand edit here is replaced when the reference is regenerated. Contract changes belong on
    ''' the server and are then pulled in again. Every operation here is request-reply. None sets
    ''' IsOneWay, so even the Sub members wait for the server's empty reply and can still end in a
    ''' fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_ReportingService.IProcessingService")>  _
    Public Interface IProcessingService
        
        ''' <summary>
        ''' ImportUnitPrices passes its date as a bare parameter and returns nothing, unlike most
        ''' operations here, which wrap their arguments in generated Request and Response message
        ''' types. The Action and ReplyAction strings are how the server picks the operation and
        ''' matches the reply, so they must equal the server's contract character for character.
        ''' Because the XmlSerializer format has SupportFaults set, a server ServiceFault whose
        ''' fault Action, Name and Namespace match these values reaches the caller as a typed
        ''' FaultException of ServiceFault. A mismatch in those values leaves it as an untyped
        ''' fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/ImportUnitPrices", ReplyAction:="http://tempuri.org/IProcessingService/ImportUnitPricesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/ImportUnitPricesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub ImportUnitPrices(ByVal v_dtStartDate As Date)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpdateOrderStatusbyIDArray", ReplyAction:="http://tempuri.org/IProcessingService/UpdateOrderStatusbyIDArrayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpdateOrderStatusbyIDArrayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateOrderStatusbyIDArray(ByVal request As CalteNia.RS_ReportingService.UpdateOrderStatusbyIDArrayRequest) As CalteNia.RS_ReportingService.UpdateOrderStatusbyIDArrayResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpdateSwitchpadStatusbyIDArray", ReplyAction:="http://tempuri.org/IProcessingService/UpdateSwitchpadStatusbyIDArrayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpdateSwitchpadStatusbyIDArrayServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSwitchpadStatusbyIDArray(ByVal request As CalteNia.RS_ReportingService.UpdateSwitchpadStatusbyIDArrayRequest) As CalteNia.RS_ReportingService.UpdateSwitchpadStatusbyIDArrayResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenerateIncomeDistribution", ReplyAction:="http://tempuri.org/IProcessingService/GenerateIncomeDistributionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenerateIncomeDistributionServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateIncomeDistribution(ByVal request As CalteNia.RS_ReportingService.GenerateIncomeDistributionRequest) As CalteNia.RS_ReportingService.GenerateIncomeDistributionResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/ReverseUnitTrn", ReplyAction:="http://tempuri.org/IProcessingService/ReverseUnitTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/ReverseUnitTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseUnitTrn(ByVal request As CalteNia.RS_ReportingService.ReverseUnitTrnRequest) As CalteNia.RS_ReportingService.ReverseUnitTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/AccountByFundProcess", ReplyAction:="http://tempuri.org/IProcessingService/AccountByFundProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/AccountByFundProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AccountByFundProcess(ByVal request As CalteNia.RS_ReportingService.AccountByFundProcessRequest) As CalteNia.RS_ReportingService.AccountByFundProcessResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/AgentAccountProcess", ReplyAction:="http://tempuri.org/IProcessingService/AgentAccountProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/AgentAccountProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AgentAccountProcess(ByVal request As CalteNia.RS_ReportingService.AgentAccountProcessRequest) As CalteNia.RS_ReportingService.AgentAccountProcessResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/AgentAUMProcess", ReplyAction:="http://tempuri.org/IProcessingService/AgentAUMProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/AgentAUMProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AgentAUMProcess(ByVal request As CalteNia.RS_ReportingService.AgentAUMProcessRequest) As CalteNia.RS_ReportingService.AgentAUMProcessResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UnitOrderProcessing", ReplyAction:="http://tempuri.org/IProcessingService/UnitOrderProcessingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UnitOrderProcessingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub UnitOrderProcessing(ByVal v_dtValueDate As Date)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/MonthEndRecalc", ReplyAction:="http://tempuri.org/IProcessingService/MonthEndRecalcResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/MonthEndRecalcServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MonthEndRecalc(ByVal request As CalteNia.RS_ReportingService.MonthEndRecalcRequest) As CalteNia.RS_ReportingService.MonthEndRecalcResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/SODEODProcess", ReplyAction:="http://tempuri.org/IProcessingService/SODEODProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/SODEODProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SODEODProcess(ByVal request As CalteNia.RS_ReportingService.SODEODProcessRequest) As CalteNia.RS_ReportingService.SODEODProcessResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/FundSwitchProcess", ReplyAction:="http://tempuri.org/IProcessingService/FundSwitchProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/FundSwitchProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FundSwitchProcess() As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GetAccountByFundProcess", ReplyAction:="http://tempuri.org/IProcessingService/GetAccountByFundProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GetAccountByFundProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountByFundProcess(ByVal request As CalteNia.RS_ReportingService.GetAccountByFundProcessRequest) As CalteNia.RS_ReportingService.GetAccountByFundProcessResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/AgentTerminationProcess", ReplyAction:="http://tempuri.org/IProcessingService/AgentTerminationProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/AgentTerminationProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AgentTerminationProcess(ByVal request As CalteNia.RS_ReportingService.AgentTerminationProcessRequest) As CalteNia.RS_ReportingService.AgentTerminationProcessResponse
        
    End Interface
    
End Namespace


Namespace RS_SecurityService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="ClassSecurity.AuthenticationResult", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
    Public Enum ClassSecurityAuthenticationResult
        
        '''<remarks/>
        WrongUserPass
        
        '''<remarks/>
        Authorized
        
        '''<remarks/>
        UserLocked
        
        '''<remarks/>
        UserInActive
        
        '''<remarks/>
        UserNotInValidPeriod
        
        '''<remarks/>
        Canceled
        
        '''<remarks/>
        ErrorHappened
        
        '''<remarks/>
        LockNotActive
        
        '''<remarks/>
        ClientVersionInValid
        
        '''<remarks/>
        PasswordExpired
        
        '''<remarks/>
        ExceedInactivePeriod
        
        '''<remarks/>
        Dormant
        
        '''<remarks/>
        Suspended
        
        '''<remarks/>
        Logout
        
        '''<remarks>Recorded when the main window closes the session (FormUnitRegMain).</remarks>
        SessionClosed
    End Enum
    
End Namespace
