' Declares the client contract for a remote security service reached through WCF. Each method maps
' to one SOAP operation named by its Action string, and a proxy or channel built on this interface
' sends the request and returns the deserialized reply. Every operation declares the same
' ServiceFault detail type and uses XmlSerializer for both messages and faults, so server errors
' arrive as typed faults rather than generic ones. Most calls pass one request wrapper and get
' back a matching response wrapper, while two take no arguments and return a plain value. The
' interface holds no state and sets no call order of its own.
Namespace RS_SecurityService
    
    ''' <summary>
    ''' ConfigurationName is the name a client endpoint in the application configuration must give
    ''' as its contract. If the interface is renamed without keeping this string, that endpoint no
    ''' longer resolves to this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_SecurityService.ISecurityService")>  _
    Public Interface ISecurityService
        
        ''' <summary>
        ''' Each operation carries three attributes that must agree with the server. The Action and
        ''' ReplyAction strings route the request and identify the reply. The fault contract lets a
        ''' ServiceFault detail be caught as FaultException(Of ServiceFault). SupportFaults:=true
        ''' makes the XmlSerializer handle that fault detail as well. This operation takes nothing
        ''' and returns an Integer directly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriod", ReplyAction:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SecurityService.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAuthenticationPeriod() As Integer
        
        ''' <summary>
        ''' Like the operation above, it takes no arguments, and the reply is deserialized straight
        ''' into a Date rather than into a response wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerTime", ReplyAction:="http://tempuri.org/ISecurityService/GetServerTimeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SecurityService.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerTimeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerTime() As Date
        
        ''' <summary>
        ''' From here on, each operation takes a dedicated request class and returns a matching
        ''' response class. Adding or removing a message field therefore changes those classes, not
        ''' this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/Authentication", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SecurityService.ServiceFault), Action:="http://tempuri.org/ISecurityService/AuthenticationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Authentication(ByVal request As Global.CalteNia.RS_SecurityService.AuthenticationRequest) As Global.CalteNia.RS_SecurityService.AuthenticationResponse
        
        ''' <summary>
        ''' The server dispatcher matches the Action string exactly. Renaming the method is harmless
        ''' on the wire as long as this string stays the same, but editing the string alone breaks
        ''' the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/AuthenticationByDomain", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationByDomainResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SecurityService.ServiceFault), Action:="http://tempuri.org/ISecurityService/AuthenticationByDomainServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AuthenticationByDomain(ByVal request As Global.CalteNia.RS_SecurityService.AuthenticationByDomainRequest) As Global.CalteNia.RS_SecurityService.AuthenticationByDomainResponse
        
        ''' <summary>
        ''' Uses the same fault namespace as every other operation. The ServiceFault type must
        ''' serialize into that namespace, or the client cannot read the fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetUserFormPermission", ReplyAction:="http://tempuri.org/ISecurityService/GetUserFormPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SecurityService.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetUserFormPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserFormPermission(ByVal request As Global.CalteNia.RS_SecurityService.GetUserFormPermissionRequest) As Global.CalteNia.RS_SecurityService.GetUserFormPermissionResponse
        
        ''' <summary>
        ''' This is request-reply like all the others, because none is marked one-way, so the caller
        ''' waits for the response or a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/DBEventLog", ReplyAction:="http://tempuri.org/ISecurityService/DBEventLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SecurityService.ServiceFault), Action:="http://tempuri.org/ISecurityService/DBEventLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DBEventLog(ByVal request As Global.CalteNia.RS_SecurityService.DBEventLogRequest) As Global.CalteNia.RS_SecurityService.DBEventLogResponse
        
        ''' <summary>
        ''' The fault action is split over two literals joined with &amp;. Only the joined value
        ''' matters, and it must equal the server's fault action character for character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/ImportUsersFromExternalServer", ReplyAction:="http://tempuri.org/ISecurityService/ImportUsersFromExternalServerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SecurityService.ServiceFault), Action:="http://tempuri.org/ISecurityService/ImportUsersFromExternalServerServiceFaultFault"& _ 
                "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportUsersFromExternalServer(ByVal request As Global.CalteNia.RS_SecurityService.ImportUsersFromExternalServerRequest) As Global.CalteNia.RS_SecurityService.ImportUsersFromExternalServerResponse
        
        ''' <summary>
        ''' The literal is split the same way. The doubled "Fault" ending follows the scheme shared
        ''' by every fault action here: operation name, then ServiceFault, then Fault. Shortening it
        ''' would stop the fault from matching.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/Update_UserAuthenticationLog", ReplyAction:="http://tempuri.org/ISecurityService/Update_UserAuthenticationLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SecurityService.ServiceFault), Action:="http://tempuri.org/ISecurityService/Update_UserAuthenticationLogServiceFaultF"& _ 
                "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_UserAuthenticationLog(ByVal request As Global.CalteNia.RS_SecurityService.Update_UserAuthenticationLogRequest) As Global.CalteNia.RS_SecurityService.Update_UserAuthenticationLogResponse
    End Interface
End Namespace
