Option Strict On
Option Explicit On


Namespace RS_AgentService
    
    '''<summary>
    '''RS_AgentService.IAgentService
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_AgentService.IAgentService")>  _
    Public Interface IAgentService
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentbyAgentCode
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentbyAgentCode", ReplyAction:="http://tempuri.org/IAgentService/GetAgentbyAgentCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentbyAgentCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentbyAgentCode(ByVal request As CalteNia.RS_AgentService.GetAgentbyAgentCodeRequest) As CalteNia.RS_AgentService.GetAgentbyAgentCodeResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentRankingDetails
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentRankingDetails", ReplyAction:="http://tempuri.org/IAgentService/GetAgentRankingDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentRankingDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentRankingDetails(ByVal request As CalteNia.RS_AgentService.GetAgentRankingDetailsRequest) As CalteNia.RS_AgentService.GetAgentRankingDetailsResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentComCategorybyAgentComCat
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentComCategorybyAgentComCat", ReplyAction:="http://tempuri.org/IAgentService/GetAgentComCategorybyAgentComCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentComCategorybyAgentComCatServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentComCategorybyAgentComCat(ByVal request As CalteNia.RS_AgentService.GetAgentComCategorybyAgentComCatRequest) As CalteNia.RS_AgentService.GetAgentComCategorybyAgentComCatResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentTypebyAgentType
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentTypebyAgentType", ReplyAction:="http://tempuri.org/IAgentService/GetAgentTypebyAgentTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentTypebyAgentTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentTypebyAgentType(ByVal request As CalteNia.RS_AgentService.GetAgentTypebyAgentTypeRequest) As CalteNia.RS_AgentService.GetAgentTypebyAgentTypeResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetCommChartbyComCatRank
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetCommChartbyComCatRank", ReplyAction:="http://tempuri.org/IAgentService/GetCommChartbyComCatRankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetCommChartbyComCatRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommChartbyComCatRank(ByVal request As CalteNia.RS_AgentService.GetCommChartbyComCatRankRequest) As CalteNia.RS_AgentService.GetCommChartbyComCatRankResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetCommChartbyFundCat
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetCommChartbyFundCat", ReplyAction:="http://tempuri.org/IAgentService/GetCommChartbyFundCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetCommChartbyFundCatServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommChartbyFundCat(ByVal request As CalteNia.RS_AgentService.GetCommChartbyFundCatRequest) As CalteNia.RS_AgentService.GetCommChartbyFundCatResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetCommChartbyFundAgentCat
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetCommChartbyFundAgentCat", ReplyAction:="http://tempuri.org/IAgentService/GetCommChartbyFundAgentCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetCommChartbyFundAgentCatServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommChartbyFundAgentCat(ByVal request As CalteNia.RS_AgentService.GetCommChartbyFundAgentCatRequest) As CalteNia.RS_AgentService.GetCommChartbyFundAgentCatResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetCommRalationshipbyMstSubRankAgentCom
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetCommRalationshipbyMstSubRankAgentCom", ReplyAction:="http://tempuri.org/IAgentService/GetCommRalationshipbyMstSubRankAgentComResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetCommRalationshipbyMstSubRankAgentComS"& _ 
            "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommRalationshipbyMstSubRankAgentCom(ByVal request As CalteNia.RS_AgentService.GetCommRalationshipbyMstSubRankAgentComRequest) As CalteNia.RS_AgentService.GetCommRalationshipbyMstSubRankAgentComResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentAccountHist
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentAccountHist", ReplyAction:="http://tempuri.org/IAgentService/GetAgentAccountHistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentAccountHistServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAccountHist(ByVal request As CalteNia.RS_AgentService.GetAgentAccountHistRequest) As CalteNia.RS_AgentService.GetAgentAccountHistResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentOverrideHst
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentOverrideHst", ReplyAction:="http://tempuri.org/IAgentService/GetAgentOverrideHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentOverrideHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentOverrideHst(ByVal request As CalteNia.RS_AgentService.GetAgentOverrideHstRequest) As CalteNia.RS_AgentService.GetAgentOverrideHstResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateAgentCalsavo
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgentCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgentCalsavoResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateAgentCalsavoHst
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentCalsavoHst", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentCalsavoHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentCalsavoHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentCalsavoHst(ByVal request As CalteNia.RS_AgentService.UpdateAgentCalsavoHstRequest) As CalteNia.RS_AgentService.UpdateAgentCalsavoHstResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.DeleteAgentSdfbyAgentCode
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/DeleteAgentSdfbyAgentCode", ReplyAction:="http://tempuri.org/IAgentService/DeleteAgentSdfbyAgentCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/DeleteAgentSdfbyAgentCodeServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteAgentSdfbyAgentCode(ByVal request As CalteNia.RS_AgentService.DeleteAgentSdfbyAgentCodeRequest) As CalteNia.RS_AgentService.DeleteAgentSdfbyAgentCodeResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.DeleteAgentCommCategory
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/DeleteAgentCommCategory", ReplyAction:="http://tempuri.org/IAgentService/DeleteAgentCommCategoryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/DeleteAgentCommCategoryServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteAgentCommCategory(ByVal request As CalteNia.RS_AgentService.DeleteAgentCommCategoryRequest) As CalteNia.RS_AgentService.DeleteAgentCommCategoryResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateAgentCommCat
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentCommCat", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentCommCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentCommCatServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentCommCat(ByVal request As CalteNia.RS_AgentService.UpdateAgentCommCatRequest) As CalteNia.RS_AgentService.UpdateAgentCommCatResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateAgentTypeCalsavo
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentTypeCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentTypeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentTypeCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentTypeCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgentTypeCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgentTypeCalsavoResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateCommChart
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateCommChart", ReplyAction:="http://tempuri.org/IAgentService/UpdateCommChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateCommChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCommChart(ByVal request As CalteNia.RS_AgentService.UpdateCommChartRequest) As CalteNia.RS_AgentService.UpdateCommChartResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateCommRelationshiop
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateCommRelationshiop", ReplyAction:="http://tempuri.org/IAgentService/UpdateCommRelationshiopResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateCommRelationshiopServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCommRelationshiop(ByVal request As CalteNia.RS_AgentService.UpdateCommRelationshiopRequest) As CalteNia.RS_AgentService.UpdateCommRelationshiopResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateAgentGroupCalsavo
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentGroupCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentGroupCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentGroupCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentGroupCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgentGroupCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgentGroupCalsavoResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateAgentFundTrailerCalsavo
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentFundTrailerCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentFundTrailerCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentFundTrailerCalsavoServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentFundTrailerCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgentFundTrailerCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgentFundTrailerCalsavoResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateAgentGroupAssignCalsavo
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentGroupAssignCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentGroupAssignCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentGroupAssignCalsavoServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentGroupAssignCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgentGroupAssignCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgentGroupAssignCalsavoResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentGroupByAgentGrpCode
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentGroupByAgentGrpCode", ReplyAction:="http://tempuri.org/IAgentService/GetAgentGroupByAgentGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentGroupByAgentGrpCodeServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentGroupByAgentGrpCode(ByVal request As CalteNia.RS_AgentService.GetAgentGroupByAgentGrpCodeRequest) As CalteNia.RS_AgentService.GetAgentGroupByAgentGrpCodeResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetFundTrailerByAgentGrpCodeNFundCode
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCodeNFundCode", ReplyAction:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCodeNFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCodeNFundCodeSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundTrailerByAgentGrpCodeNFundCode(ByVal request As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeNFundCodeRequest) As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeNFundCodeResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetFundTrailerByAgentGrpCode
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCode", ReplyAction:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetFundTrailerByAgentGrpCodeServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundTrailerByAgentGrpCode(ByVal request As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeRequest) As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentGroupAssignByAgentGrpCodeNAgentCode
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCodeNAgentCode", ReplyAction:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCodeNAgentCod"& _ 
            "eResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCodeNAgent"& _ 
            "CodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentGroupAssignByAgentGrpCodeNAgentCode(ByVal request As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeNAgentCodeRequest) As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeNAgentCodeResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentGroupAssignByAgentCode
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentCode", ReplyAction:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentCodeServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentGroupAssignByAgentCode(ByVal request As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentCodeRequest) As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentCodeResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentGroupAssignByAgentGrpCode
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCode", ReplyAction:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentGroupAssignByAgentGrpCodeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentGroupAssignByAgentGrpCode(ByVal request As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeRequest) As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateTrailerCommCalsavo
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateTrailerCommCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateTrailerCommCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateTrailerCommCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTrailerCommCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateTrailerCommCalsavoRequest) As CalteNia.RS_AgentService.UpdateTrailerCommCalsavoResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetTrailerCommByFundNAgentCommCat
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetTrailerCommByFundNAgentCommCat", ReplyAction:="http://tempuri.org/IAgentService/GetTrailerCommByFundNAgentCommCatResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetTrailerCommByFundNAgentCommCatServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrailerCommByFundNAgentCommCat(ByVal request As CalteNia.RS_AgentService.GetTrailerCommByFundNAgentCommCatRequest) As CalteNia.RS_AgentService.GetTrailerCommByFundNAgentCommCatResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentAccountSummary
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentAccountSummary", ReplyAction:="http://tempuri.org/IAgentService/GetAgentAccountSummaryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentAccountSummaryServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAccountSummary(ByVal request As CalteNia.RS_AgentService.GetAgentAccountSummaryRequest) As CalteNia.RS_AgentService.GetAgentAccountSummaryResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentAccountDetails
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentAccountDetails", ReplyAction:="http://tempuri.org/IAgentService/GetAgentAccountDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentAccountDetailsServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentAccountDetails(ByVal request As CalteNia.RS_AgentService.GetAgentAccountDetailsRequest) As CalteNia.RS_AgentService.GetAgentAccountDetailsResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentListing
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentListing", ReplyAction:="http://tempuri.org/IAgentService/GetAgentListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentListing(ByVal request As CalteNia.RS_AgentService.GetAgentListingRequest) As CalteNia.RS_AgentService.GetAgentListingResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.AddAgentPayment
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/AddAgentPayment", ReplyAction:="http://tempuri.org/IAgentService/AddAgentPaymentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/AddAgentPaymentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddAgentPayment(ByVal request As CalteNia.RS_AgentService.AddAgentPaymentRequest) As CalteNia.RS_AgentService.AddAgentPaymentResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.RevAgentPayment
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/RevAgentPayment", ReplyAction:="http://tempuri.org/IAgentService/RevAgentPaymentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/RevAgentPaymentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RevAgentPayment(ByVal request As CalteNia.RS_AgentService.RevAgentPaymentRequest) As CalteNia.RS_AgentService.RevAgentPaymentResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentPaymentTran
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentPaymentTran", ReplyAction:="http://tempuri.org/IAgentService/GetAgentPaymentTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentPaymentTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentPaymentTran(ByVal request As CalteNia.RS_AgentService.GetAgentPaymentTranRequest) As CalteNia.RS_AgentService.GetAgentPaymentTranResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgentTrailereHst
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgentTrailereHst", ReplyAction:="http://tempuri.org/IAgentService/GetAgentTrailereHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgentTrailereHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgentTrailereHst(ByVal request As CalteNia.RS_AgentService.GetAgentTrailereHstRequest) As CalteNia.RS_AgentService.GetAgentTrailereHstResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetMasterAgentHst
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetMasterAgentHst", ReplyAction:="http://tempuri.org/IAgentService/GetMasterAgentHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetMasterAgentHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMasterAgentHst(ByVal request As CalteNia.RS_AgentService.GetMasterAgentHstRequest) As CalteNia.RS_AgentService.GetMasterAgentHstResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateMasterAgentHst
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateMasterAgentHst", ReplyAction:="http://tempuri.org/IAgentService/UpdateMasterAgentHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateMasterAgentHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMasterAgentHst(ByVal request As CalteNia.RS_AgentService.UpdateMasterAgentHstRequest) As CalteNia.RS_AgentService.UpdateMasterAgentHstResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.CreateAgentPair
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/CreateAgentPair", ReplyAction:="http://tempuri.org/IAgentService/CreateAgentPairResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/CreateAgentPairServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateAgentPair(ByVal request As CalteNia.RS_AgentService.CreateAgentPairRequest) As CalteNia.RS_AgentService.CreateAgentPairResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.CreateAvailCommChart
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/CreateAvailCommChart", ReplyAction:="http://tempuri.org/IAgentService/CreateAvailCommChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/CreateAvailCommChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub CreateAvailCommChart()
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetAgencybyAgencyCode
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetAgencybyAgencyCode", ReplyAction:="http://tempuri.org/IAgentService/GetAgencybyAgencyCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetAgencybyAgencyCodeServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgencybyAgencyCode(ByVal request As CalteNia.RS_AgentService.GetAgencybyAgencyCodeRequest) As CalteNia.RS_AgentService.GetAgencybyAgencyCodeResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateAgencyCalsavo
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgencyCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgencyCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgencyCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgencyCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgencyCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgencyCalsavoResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateAgentPmtReference
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateAgentPmtReference", ReplyAction:="http://tempuri.org/IAgentService/UpdateAgentPmtReferenceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateAgentPmtReferenceServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAgentPmtReference(ByVal request As CalteNia.RS_AgentService.UpdateAgentPmtReferenceRequest) As CalteNia.RS_AgentService.UpdateAgentPmtReferenceResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.UpdateSubAgentTypeCalsavo
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/UpdateSubAgentTypeCalsavo", ReplyAction:="http://tempuri.org/IAgentService/UpdateSubAgentTypeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/UpdateSubAgentTypeCalsavoServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSubAgentTypeCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateSubAgentTypeCalsavoRequest) As CalteNia.RS_AgentService.UpdateSubAgentTypeCalsavoResponse
        
        '''<summary>
        '''RS_AgentService.IAgentService.GetSubAgentTypebySubAgentType
        '''</summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAgentService/GetSubAgentTypebySubAgentType", ReplyAction:="http://tempuri.org/IAgentService/GetSubAgentTypebySubAgentTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAgentService/GetSubAgentTypebySubAgentTypeServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSubAgentTypebySubAgentType(ByVal request As CalteNia.RS_AgentService.GetSubAgentTypebySubAgentTypeRequest) As CalteNia.RS_AgentService.GetSubAgentTypebySubAgentTypeResponse
        
    End Interface
    
End Namespace
