' Declares the client contract for a remote settings service reached through WCF. Its request
' types concern users, user roles, passwords and password history, permissions, roles and their
' permission links, settings, and user sessions. Every method takes one request wrapper named
' after the operation and returns one response wrapper, and each is bound to the server by an
' exact SOAP Action and ReplyAction pair. All operations declare the same ServiceFault detail type
' in one data contract namespace and use XmlSerializer for messages and faults, so failures reach
' the caller as typed faults. The interface keeps no state of its own.
Namespace RS_SettingService
    
    ''' <summary>
    ''' The client endpoint's contract setting must use this ConfigurationName. It is independent of
    ''' the interface's VB name, so the two can diverge safely only if the configuration follows
    ''' this string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_SettingService.ISettingService")>  _
    Public Interface ISettingService
        
        ''' <summary>
        ''' The request and response types live in this namespace, separate from the security
        ''' contract's types of similar shape. A message class from one contract cannot be passed to
        ''' the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetUserByID", ReplyAction:="http://tempuri.org/ISettingService/GetUserByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetUserByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserByID(ByVal request As Global.CalteNia.RS_SettingService.GetUserByIDRequest) As Global.CalteNia.RS_SettingService.GetUserByIDResponse
        
        ''' <summary>
        ''' This operation is an update, yet it still returns a response wrapper. The call therefore
        ''' blocks until the server answers or faults, since nothing in this contract is one-way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User", ReplyAction:="http://tempuri.org/ISettingService/Update_UserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_User(ByVal request As Global.CalteNia.RS_SettingService.Update_UserRequest) As Global.CalteNia.RS_SettingService.Update_UserResponse
        
        ''' <summary>
        ''' The lower-case "by" appears in both the method name and the Action. Action matching is
        ''' exact, so "correcting" the casing in the string would break dispatch on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetUserRolebyUser", ReplyAction:="http://tempuri.org/ISettingService/GetUserRolebyUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetUserRolebyUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserRolebyUser(ByVal request As Global.CalteNia.RS_SettingService.GetUserRolebyUserRequest) As Global.CalteNia.RS_SettingService.GetUserRolebyUserResponse
        
        ''' <summary>
        ''' This operation has its own Action and its own request and response types, separate from
        ''' GetUserRolebyUser. The two cannot be merged or swapped without changing the service as
        ''' well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetUserRoleViewbyUserID", ReplyAction:="http://tempuri.org/ISettingService/GetUserRoleViewbyUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetUserRoleViewbyUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserRoleViewbyUserID(ByVal request As Global.CalteNia.RS_SettingService.GetUserRoleViewbyUserIDRequest) As Global.CalteNia.RS_SettingService.GetUserRoleViewbyUserIDResponse
        
        ''' <summary>
        ''' The reply only confirms completion through its response type. Any failure on the server
        ''' surfaces as a ServiceFault exception at the call site, not as a special return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateUserRole", ReplyAction:="http://tempuri.org/ISettingService/UpdateUserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateUserRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUserRole(ByVal request As Global.CalteNia.RS_SettingService.UpdateUserRoleRequest) As Global.CalteNia.RS_SettingService.UpdateUserRoleResponse
        
        ''' <summary>
        ''' Whatever the request carries travels in the message body to the service. How it is
        ''' protected in transit depends on the binding configured for the endpoint, not on this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/HashPassword", ReplyAction:="http://tempuri.org/ISettingService/HashPasswordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/HashPasswordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function HashPassword(ByVal request As Global.CalteNia.RS_SettingService.HashPasswordRequest) As Global.CalteNia.RS_SettingService.HashPasswordResponse
        
        ''' <summary>
        ''' Underscores in operation names, such as User_ChangePassword, are part of the Action
        ''' strings and the wrapper type names. They must stay as they are to match the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/User_ChangePassword", ReplyAction:="http://tempuri.org/ISettingService/User_ChangePasswordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/User_ChangePasswordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function User_ChangePassword(ByVal request As Global.CalteNia.RS_SettingService.User_ChangePasswordRequest) As Global.CalteNia.RS_SettingService.User_ChangePasswordResponse
        
        ''' <summary>
        ''' Follows the same wrapper pattern: the result comes back inside
        ''' Get_UserRestrictedPasswordResponse, and callers read it from there rather than receiving
        ''' a bare value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserRestrictedPassword(ByVal request As Global.CalteNia.RS_SettingService.Get_UserRestrictedPasswordRequest) As Global.CalteNia.RS_SettingService.Get_UserRestrictedPasswordResponse
        
        ''' <summary>
        ''' The fault action is wrapped across two literals in the middle of the word "Fault". The
        ''' concatenated string is unchanged, so only the full joined text needs to match the
        ''' server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDServiceFaultFau"& _ 
                "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserPasswordHstByUserID(ByVal request As Global.CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDRequest) As Global.CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDResponse
        
        ''' <summary>
        ''' This is a distinct operation from Get_UserPasswordHstByUserID, not an overload. WCF
        ''' contracts cannot overload by parameter type alone, so each variant needs its own name
        ''' and Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAll", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllServiceFaultF"& _ 
                "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserPasswordHstByUserIDAll(ByVal request As Global.CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDAllRequest) As Global.CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDAllResponse
        
        ''' <summary>
        ''' The fault action's second literal is empty. Joining it with &amp; leaves the first
        ''' literal's value unchanged, so the full action is exactly the first piece.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserPasswordHst", ReplyAction:="http://tempuri.org/ISettingService/Update_UserPasswordHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserPasswordHstServiceFaultFault"& _ 
                "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_UserPasswordHst(ByVal request As Global.CalteNia.RS_SettingService.Update_UserPasswordHstRequest) As Global.CalteNia.RS_SettingService.Update_UserPasswordHstResponse
        
        ''' <summary>
        ''' RST is kept exactly as written, because it appears in the Action string that the server
        ''' dispatches on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRSTPasswordByName", ReplyAction:="http://tempuri.org/ISettingService/GetRSTPasswordByNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetRSTPasswordByNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSTPasswordByName(ByVal request As Global.CalteNia.RS_SettingService.GetRSTPasswordByNameRequest) As Global.CalteNia.RS_SettingService.GetRSTPasswordByNameResponse
        
        ''' <summary>
        ''' This fault action is split just before its final "t". As with the other split strings,
        ''' the joined text must read identically to the server's fault action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetPermissionbyControlName", ReplyAction:="http://tempuri.org/ISettingService/GetPermissionbyControlNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetPermissionbyControlNameServiceFaultFaul"& _ 
                "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPermissionbyControlName(ByVal request As Global.CalteNia.RS_SettingService.GetPermissionbyControlNameRequest) As Global.CalteNia.RS_SettingService.GetPermissionbyControlNameResponse
        
        ''' <summary>
        ''' The search key is carried inside GetPermissionbyDescRequest, so any new filter fields go
        ''' into that class rather than into this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetPermissionbyDesc", ReplyAction:="http://tempuri.org/ISettingService/GetPermissionbyDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetPermissionbyDescServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPermissionbyDesc(ByVal request As Global.CalteNia.RS_SettingService.GetPermissionbyDescRequest) As Global.CalteNia.RS_SettingService.GetPermissionbyDescResponse
        
        ''' <summary>
        ''' Even an operation that lists everything takes a request wrapper, unlike the
        ''' parameterless calls in the security contract. Callers must therefore construct a
        ''' GetAllPermissionRequest before calling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetAllPermission", ReplyAction:="http://tempuri.org/ISettingService/GetAllPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetAllPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllPermission(ByVal request As Global.CalteNia.RS_SettingService.GetAllPermissionRequest) As Global.CalteNia.RS_SettingService.GetAllPermissionResponse
        
        ''' <summary>
        ''' This fault action is split inside "Fault". Every fault contract here shares the
        ''' ServiceFault type and data contract namespace, and only the Action differs per
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRolePermissionViewbyRoleID", ReplyAction:="http://tempuri.org/ISettingService/GetRolePermissionViewbyRoleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetRolePermissionViewbyRoleIDServiceFaultFa"& _ 
                "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRolePermissionViewbyRoleID(ByVal request As Global.CalteNia.RS_SettingService.GetRolePermissionViewbyRoleIDRequest) As Global.CalteNia.RS_SettingService.GetRolePermissionViewbyRoleIDResponse
        
        ''' <summary>
        ''' Sends the update inside UpdatePermissionRequest and waits for UpdatePermissionResponse.
        ''' Both type names must match what the XmlSerializer expects for this operation's body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdatePermission", ReplyAction:="http://tempuri.org/ISettingService/UpdatePermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/UpdatePermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePermission(ByVal request As Global.CalteNia.RS_SettingService.UpdatePermissionRequest) As Global.CalteNia.RS_SettingService.UpdatePermissionResponse
        
        ''' <summary>
        ''' Like GetAllPermission, this whole-list read still takes a request wrapper. Adding
        ''' parameters later would therefore change only GetAllRoleRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetAllRole", ReplyAction:="http://tempuri.org/ISettingService/GetAllRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetAllRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllRole(ByVal request As Global.CalteNia.RS_SettingService.GetAllRoleRequest) As Global.CalteNia.RS_SettingService.GetAllRoleResponse
        
        ''' <summary>
        ''' Follows the same camel-case "by" spelling as the other lookups. The method name and the
        ''' Action must keep the server's exact casing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRolebyID", ReplyAction:="http://tempuri.org/ISettingService/GetRolebyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetRolebyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRolebyID(ByVal request As Global.CalteNia.RS_SettingService.GetRolebyIDRequest) As Global.CalteNia.RS_SettingService.GetRolebyIDResponse
        
        ''' <summary>
        ''' This is a separate lookup from GetRolebyID, with its own Action and types. Choosing
        ''' between them is up to the caller, since nothing in the contract links them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRolebyTitle", ReplyAction:="http://tempuri.org/ISettingService/GetRolebyTitleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetRolebyTitleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRolebyTitle(ByVal request As Global.CalteNia.RS_SettingService.GetRolebyTitleRequest) As Global.CalteNia.RS_SettingService.GetRolebyTitleResponse
        
        ''' <summary>
        ''' Another request-reply update. A ServiceFault raised on the server becomes a
        ''' FaultException(Of ServiceFault) here, because SupportFaults:=true lets the XmlSerializer
        ''' read the fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateRole", ReplyAction:="http://tempuri.org/ISettingService/UpdateRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRole(ByVal request As Global.CalteNia.RS_SettingService.UpdateRoleRequest) As Global.CalteNia.RS_SettingService.UpdateRoleResponse
        
        ''' <summary>
        ''' This is distinct from GetRolePermissionViewbyRoleID. The two have different Actions and
        ''' wrapper types, so the reply shapes can differ even though both are keyed on a role.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRolePermissionbyID", ReplyAction:="http://tempuri.org/ISettingService/GetRolePermissionbyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetRolePermissionbyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRolePermissionbyID(ByVal request As Global.CalteNia.RS_SettingService.GetRolePermissionbyIDRequest) As Global.CalteNia.RS_SettingService.GetRolePermissionbyIDResponse
        
        ''' <summary>
        ''' Updates travel in UpdateRolePermissionRequest. The ReplyAction must equal the server's
        ''' reply header, or the client rejects the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateRolePermission", ReplyAction:="http://tempuri.org/ISettingService/UpdateRolePermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateRolePermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRolePermission(ByVal request As Global.CalteNia.RS_SettingService.UpdateRolePermissionRequest) As Global.CalteNia.RS_SettingService.UpdateRolePermissionResponse
        
        ''' <summary>
        ''' The fault action for this operation fits on one line, unlike its update counterpart
        ''' below. The split is only layout and has no effect on the values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRoleReportPermission", ReplyAction:="http://tempuri.org/ISettingService/GetRoleReportPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetRoleReportPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoleReportPermission(ByVal request As Global.CalteNia.RS_SettingService.GetRoleReportPermissionRequest) As Global.CalteNia.RS_SettingService.GetRoleReportPermissionResponse
        
        ''' <summary>
        ''' This fault action is split just before the final "t" of "Fault". The joined value must
        ''' stay identical to the action the server puts on its faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateRoleReportPermission", ReplyAction:="http://tempuri.org/ISettingService/UpdateRoleReportPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateRoleReportPermissionServiceFaultFaul"& _ 
                "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRoleReportPermission(ByVal request As Global.CalteNia.RS_SettingService.UpdateRoleReportPermissionRequest) As Global.CalteNia.RS_SettingService.UpdateRoleReportPermissionResponse
        
        ''' <summary>
        ''' The underscore between RoleReportPermission and RefreshPermission is part of both the
        ''' Action and the type names. This fault action is split inside "ServiceFault", which joins
        ''' back to one continuous string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/RoleReportPermission_RefreshPermission", ReplyAction:="http://tempuri.org/ISettingService/RoleReportPermission_RefreshPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/RoleReportPermission_RefreshPermissionServ"& _ 
                "iceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RoleReportPermission_RefreshPermission(ByVal request As Global.CalteNia.RS_SettingService.RoleReportPermission_RefreshPermissionRequest) As Global.CalteNia.RS_SettingService.RoleReportPermission_RefreshPermissionResponse
        
        ''' <summary>
        ''' The reply arrives as GetSettingCategoryResponse. The XmlSerializer maps it by element
        ''' names, so renaming response members without matching the server would leave them empty
        ''' on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingCategory", ReplyAction:="http://tempuri.org/ISettingService/GetSettingCategoryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingCategoryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettingCategory(ByVal request As Global.CalteNia.RS_SettingService.GetSettingCategoryRequest) As Global.CalteNia.RS_SettingService.GetSettingCategoryResponse
        
        ''' <summary>
        ''' This lookup has a different Action and request type from GetSettingBySettingName. The
        ''' two are independent operations, not one call with an optional argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingBySettingType", ReplyAction:="http://tempuri.org/ISettingService/GetSettingBySettingTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingBySettingTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettingBySettingType(ByVal request As Global.CalteNia.RS_SettingService.GetSettingBySettingTypeRequest) As Global.CalteNia.RS_SettingService.GetSettingBySettingTypeResponse
        
        ''' <summary>
        ''' The fault action ends with an empty second literal, so the joined string equals the
        ''' first literal alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingBySettingName", ReplyAction:="http://tempuri.org/ISettingService/GetSettingBySettingNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingBySettingNameServiceFaultFault"& _ 
                "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettingBySettingName(ByVal request As Global.CalteNia.RS_SettingService.GetSettingBySettingNameRequest) As Global.CalteNia.RS_SettingService.GetSettingBySettingNameResponse
        
        ''' <summary>
        ''' Like the other updates, it returns a response wrapper and raises a typed ServiceFault
        ''' exception when the server reports a failure.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSetting", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSetting(ByVal request As Global.CalteNia.RS_SettingService.UpdateSettingRequest) As Global.CalteNia.RS_SettingService.UpdateSettingResponse
        
        ''' <summary>
        ''' This reply is delivered inside Get_UserSessionsResponse, following the same wrapper
        ''' pattern as every other operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserSessions", ReplyAction:="http://tempuri.org/ISettingService/Get_UserSessionsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserSessionsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserSessions(ByVal request As Global.CalteNia.RS_SettingService.Get_UserSessionsRequest) As Global.CalteNia.RS_SettingService.Get_UserSessionsResponse
        
        ''' <summary>
        ''' This is the last operation in the contract. Like the rest, it has a unique Action, so
        ''' the server can tell it apart from every other operation that shares this endpoint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/RemoveUserSession", ReplyAction:="http://tempuri.org/ISettingService/RemoveUserSessionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.CalteNia.RS_SettingService.ServiceFault), Action:="http://tempuri.org/ISettingService/RemoveUserSessionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RemoveUserSession(ByVal request As Global.CalteNia.RS_SettingService.RemoveUserSessionRequest) As Global.CalteNia.RS_SettingService.RemoveUserSessionResponse
        
    End Interface
    
End Namespace
