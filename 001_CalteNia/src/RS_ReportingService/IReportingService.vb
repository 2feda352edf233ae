' Declares the client contract for one reporting operation that returns connection information as
' a string array.
Namespace RS_ReportingService
    
    ''' <summary>
    ''' Unlike IGeneralService, no XmlSerializerFormat is applied here, so WCF uses its default
    ''' data-contract serializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_ReportingService.IReportingService")>  _
    Public Interface IReportingService
        
        ''' <summary>
        ''' ServiceFault1 keeps the wire name ServiceFault, so the suffix only avoids a clash
        ''' between client type names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IReportingService/GetConnectionInfo", ReplyAction:="http://tempuri.org/IReportingService/GetConnectionInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault1), Action:="http://tempuri.org/IReportingService/GetConnectionInfoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
        Function GetConnectionInfo() As String()
        
    End Interface
    
End Namespace
