Namespace RS_SettingService
    
    ''' <summary>
    ''' Wrapped message contract. The body becomes one RemoveUserSession element in the namespace
    ''' given here, holding the members below. The service must expect exactly this wrapper name and
    ''' namespace, or the call does not match its operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveUserSession", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveUserSessionRequest
        
        ''' <summary>
        ''' Order fixes each element's position in the body, with UserId first and clientIpAddress
        ''' second. The element name comes from the field name, so renaming a field changes the wire
        ''' contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserId As String
        
        ''' <summary>
        ''' IsNullable makes a Nothing value go out as an explicit nil element instead of being left
        ''' out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public clientIpAddress As String
        
        ''' <summary>
        ''' XmlSerializer refuses types without a public parameterless constructor, so keep this one
        ''' even if no caller uses it.
        ''' </summary>
        Public Sub New()
            ' Leaves both fields as Nothing. Because of IsNullable, a request sent without setting
            ' them carries two nil elements instead of leaving them out.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigning the fields in this order does not affect the wire order. Only the Order values
        ''' on the fields set it.
        ''' </summary>
        Public Sub New(ByVal UserId As String, ByVal clientIpAddress As String)
            ' Runs the base Object constructor before the fields are filled, the same first step
            ' as the parameterless form.
            MyBase.New
            ' The parameter has the same name as the field, so Me is needed here. Without it the
            ' parameter would be assigned to itself and the field would stay Nothing.
            Me.UserId = UserId
            ' The same shadowing applies here. VB matches names without regard to case, so a
            ' parameter spelled like a field in any casing hides that field.
            Me.clientIpAddress = clientIpAddress
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed client for ISettingService. Every operation appears twice. One method takes the
    ''' request object, implements the interface and calls the channel. The other takes plain
    ''' arguments, wraps them in a request and calls through the interface. One instance holds one
    ''' channel, so after a communication failure it is faulted and must be aborted and replaced,
    ''' not reused.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SettingServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_SettingService.ISettingService)
        Implements CalteNia.RS_SettingService.ISettingService
        
        ''' <summary>
        ''' Picks the endpoint for ISettingService from configuration. This throws if configuration
        ''' holds none or more than one endpoint for the contract.
        ''' </summary>
        Public Sub New()
            ' No connection is made here. The channel is created and opened by Open or by the
            ' first call that goes through Channel.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match an endpoint name in configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' An unknown name fails while the client is being constructed, before any service call
            ' is tried.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string replaces the configured address, while binding and behaviors still
        ''' come from the named endpoint.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The string is turned into an endpoint address, so a malformed URI fails here instead
            ' of at the first call.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Unlike the string form, an EndpointAddress can carry an identity and address headers,
        ''' and these go with every message. Binding and behaviors still come from the named
        ''' configuration entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all, because binding and address are used exactly as passed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The binding must agree with the service on transport, encoding and security. A
            ' mismatch shows up at the first call, not when the client is built.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member under a longer name so the plain-argument GetUserByID
        ''' below can keep the short one. The first call through Channel opens the channel if it is
        ''' not open yet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetUserByID(ByVal request As CalteNia.RS_SettingService.GetUserByIDRequest) As CalteNia.RS_SettingService.GetUserByIDResponse Implements CalteNia.RS_SettingService.ISettingService.GetUserByID
            ' Channel is the typed proxy held by the base class. The request goes out unchanged,
            ' and the whole response object comes back, so a caller of this form reads the result
            ' member itself.
            Return MyBase.Channel.GetUserByID(request)
        End Function
        
        ''' <summary>
        ''' The class has no member named GetUserByID that takes the request type, so the call goes
        ''' through the cast to the interface, which lands on the method above.
        ''' </summary>
        Function GetUserByID(ByVal v_sUserId As String) As dsCISecurity._UsersDataTable
            ' A new request object is built on every call, so nothing set by an earlier call
            ' carries over into this one.
            Dim inValue As CalteNia.RS_SettingService.GetUserByIDRequest = New CalteNia.RS_SettingService.GetUserByIDRequest()
            ' The name of the request member sets the element name in the message. The parameter
            ' name has no effect on the wire.
            inValue.v_sUserId = v_sUserId
            ' Going through the interface sends both forms of the operation down one path. Any
            ' change made in the implementing method above therefore applies to this overload as
            ' well.
            Dim retVal As CalteNia.RS_SettingService.GetUserByIDResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetUserByID(inValue)
            ' Only the result member is handed back, and the response wrapper is dropped. The
            ' table has the same typed class that Update_User accepts, so rows read here can be
            ' edited and sent back.
            Return retVal.GetUserByIDResult
        End Function
        
        ''' <summary>
        ''' The Advanced state hides this request-object form from IntelliSense member lists, which
        ''' steers callers toward the plain-argument Update_User.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_Update_User(ByVal request As CalteNia.RS_SettingService.Update_UserRequest) As CalteNia.RS_SettingService.Update_UserResponse Implements CalteNia.RS_SettingService.ISettingService.Update_User
            ' Forwards the request unchanged. If the transport fails here, the client stays
            ' faulted for every later operation, not only this one.
            Return MyBase.Channel.Update_User(request)
        End Function
        
        ''' <summary>
        ''' The response carries nothing used here, but the call still waits for it. A service fault
        ''' therefore surfaces as an exception from this Sub.
        ''' </summary>
        Sub Update_User(ByVal v_DT As dsCISecurity._UsersDataTable)
            ' Built new on each call, so the client keeps no reference to a table passed in on an
            ' earlier call.
            Dim inValue As CalteNia.RS_SettingService.Update_UserRequest = New CalteNia.RS_SettingService.Update_UserRequest()
            ' The typed table is serialized whole, schema included. Its size is bounded by the
            ' maximum received message size of the binding on the receiving side.
            inValue.v_DT = v_DT
            ' This line returns only after the service has answered, so when it completes the
            ' update request has been processed and acknowledged.
            Dim retVal As CalteNia.RS_SettingService.Update_UserResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).Update_User(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetUserRolebyUser(ByVal request As CalteNia.RS_SettingService.GetUserRolebyUserRequest) As CalteNia.RS_SettingService.GetUserRolebyUserResponse Implements CalteNia.RS_SettingService.ISettingService.GetUserRolebyUser
            ' Same forwarding shape as the other implementing members: one request in, one
            ' response out, with no other work done.
            Return MyBase.Channel.GetUserRolebyUser(request)
        End Function
        
        ''' <summary>
        ''' Reads role assignments for one user. The UserRoleDataTable it returns is the type
        ''' UpdateUserRole takes, which makes a read, edit and write-back round trip possible.
        ''' </summary>
        Function GetUserRolebyUser(ByVal v_sUser As String) As dsCISecurity.UserRoleDataTable
            Dim inValue As CalteNia.RS_SettingService.GetUserRolebyUserRequest = New CalteNia.RS_SettingService.GetUserRolebyUserRequest()
            ' GetUserRoleViewbyUserID's request uses the same member name v_sUser, but the two
            ' request types are separate classes bound to different operations.
            inValue.v_sUser = v_sUser
            Dim retVal As CalteNia.RS_SettingService.GetUserRolebyUserResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetUserRolebyUser(inValue)
            ' Unwraps the typed table from the response. The response object itself goes out of
            ' scope here.
            Return retVal.GetUserRolebyUserResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetUserRoleViewbyUserID(ByVal request As CalteNia.RS_SettingService.GetUserRoleViewbyUserIDRequest) As CalteNia.RS_SettingService.GetUserRoleViewbyUserIDResponse Implements CalteNia.RS_SettingService.ISettingService.GetUserRoleViewbyUserID
            ' Forwards to the view operation, which has its own request and response types.
            Return MyBase.Channel.GetUserRoleViewbyUserID(request)
        End Function
        
        ''' <summary>
        ''' Takes the same kind of user argument as GetUserRolebyUser, but it returns
        ''' v_UserRoleDataTable, a different typed table that UpdateUserRole does not accept.
        ''' </summary>
        Function GetUserRoleViewbyUserID(ByVal v_sUser As String) As dsCISecurity.v_UserRoleDataTable
            Dim inValue As CalteNia.RS_SettingService.GetUserRoleViewbyUserIDRequest = New CalteNia.RS_SettingService.GetUserRoleViewbyUserIDRequest()
            inValue.v_sUser = v_sUser
            Dim retVal As CalteNia.RS_SettingService.GetUserRoleViewbyUserIDResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetUserRoleViewbyUserID(inValue)
            ' The view table is returned as received. Because of its type it cannot be passed back
            ' through UpdateUserRole.
            Return retVal.GetUserRoleViewbyUserIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_UpdateUserRole(ByVal request As CalteNia.RS_SettingService.UpdateUserRoleRequest) As CalteNia.RS_SettingService.UpdateUserRoleResponse Implements CalteNia.RS_SettingService.ISettingService.UpdateUserRole
            ' Forwards the write request. A service fault comes back through this call as an
            ' exception.
            Return MyBase.Channel.UpdateUserRole(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as Update_User: nothing is read from the response, but faults still arrive
        ''' as exceptions.
        ''' </summary>
        Sub UpdateUserRole(ByVal v_DT As dsCISecurity.UserRoleDataTable)
            ' Expects the same UserRoleDataTable class that GetUserRolebyUser returns.
            Dim inValue As CalteNia.RS_SettingService.UpdateUserRoleRequest = New CalteNia.RS_SettingService.UpdateUserRoleRequest()
            inValue.v_DT = v_DT
            ' Nothing is read from the response, but the call still waits for the reply before the
            ' Sub returns.
            Dim retVal As CalteNia.RS_SettingService.UpdateUserRoleResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).UpdateUserRole(inValue)
        End Sub
        
        ''' <summary>
        ''' This member keeps the interface name itself. The two-string overload below is chosen by
        ''' argument types, so both stay callable under one name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function HashPassword(ByVal request As CalteNia.RS_SettingService.HashPasswordRequest) As CalteNia.RS_SettingService.HashPasswordResponse Implements CalteNia.RS_SettingService.ISettingService.HashPassword
            ' This member has the same name as the two-string overload. A caller that holds a
            ' HashPasswordRequest therefore reaches the channel directly, with no cast to the
            ' interface.
            Return MyBase.Channel.HashPassword(request)
        End Function
        
        ''' <summary>
        ''' Nothing is computed on the client. The returned string is whatever the service sends
        ''' back for this password and key pair.
        ''' </summary>
        Function HashPassword(ByVal passwordToHash As String, ByVal key As String) As String
            ' Both request members start as Nothing and are filled in by the next two lines.
            Dim inValue As CalteNia.RS_SettingService.HashPasswordRequest = New CalteNia.RS_SettingService.HashPasswordRequest()
            ' The strings travel in the request body exactly as given. Whatever protects them in
            ' transit comes from the binding's security settings.
            inValue.passwordToHash = passwordToHash
            ' The order of these two assignments has no effect on the message. Only the request
            ' type's member order decides where the elements appear.
            inValue.key = key
            Dim retVal As CalteNia.RS_SettingService.HashPasswordResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).HashPassword(inValue)
            ' The string is returned as the service sent it. No comparison or decoding happens on
            ' this side.
            Return retVal.HashPasswordResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function User_ChangePassword(ByVal request As CalteNia.RS_SettingService.User_ChangePasswordRequest) As CalteNia.RS_SettingService.User_ChangePasswordResponse Implements CalteNia.RS_SettingService.ISettingService.User_ChangePassword
            ' The Boolean lives inside the response object. Callers of this form read the result
            ' member themselves.
            Return MyBase.Channel.User_ChangePassword(request)
        End Function
        
        ''' <summary>
        ''' A False result arrives as a normal reply. A service fault arrives as an exception
        ''' instead, so callers need to handle both outcomes.
        ''' </summary>
        Function User_ChangePassword(ByVal userId As String, ByVal oldPassword As String, ByVal newPassword As String) As Boolean
            ' A single request carries all three values, so the service receives the user, the old
            ' password and the new password in one message.
            Dim inValue As CalteNia.RS_SettingService.User_ChangePasswordRequest = New CalteNia.RS_SettingService.User_ChangePasswordRequest()
            ' userId is sent as given. This method does no lookup or check of it on the client.
            inValue.userId = userId
            inValue.oldPassword = oldPassword
            ' The new password is not compared with the old one here. Any rule about that comes
            ' from the service's reply.
            inValue.newPassword = newPassword
            Dim retVal As CalteNia.RS_SettingService.User_ChangePasswordResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).User_ChangePassword(inValue)
            ' Unwraps the Boolean result. The service decides what True and False mean, and this
            ' method passes the value through.
            Return retVal.User_ChangePasswordResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserRestrictedPassword(ByVal request As CalteNia.RS_SettingService.Get_UserRestrictedPasswordRequest) As CalteNia.RS_SettingService.Get_UserRestrictedPasswordResponse Implements CalteNia.RS_SettingService.ISettingService.Get_UserRestrictedPassword
            ' Forwards a request that has no members set.
            Return MyBase.Channel.Get_UserRestrictedPassword(request)
        End Function
        
        ''' <summary>
        ''' No member of the request is set. The result is the table the service returns for an
        ''' empty request.
        ''' </summary>
        Function Get_UserRestrictedPassword() As dsCISecurity._UserRestrictedPasswordDataTable
            ' No member is assigned, so only the wrapper element goes in the message body.
            Dim inValue As CalteNia.RS_SettingService.Get_UserRestrictedPasswordRequest = New CalteNia.RS_SettingService.Get_UserRestrictedPasswordRequest()
            Dim retVal As CalteNia.RS_SettingService.Get_UserRestrictedPasswordResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).Get_UserRestrictedPassword(inValue)
            ' Returns the same typed table class as GetRSTPasswordByName. The two differ only in
            ' the request sent.
            Return retVal.Get_UserRestrictedPasswordResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_Get_UserPasswordHstByUserID(ByVal request As CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDRequest) As CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDResponse Implements CalteNia.RS_SettingService.ISettingService.Get_UserPasswordHstByUserID
            ' Forwards to the by-user history operation.
            Return MyBase.Channel.Get_UserPasswordHstByUserID(request)
        End Function
        
        ''' <summary>
        ''' Takes the same argument and returns the same table type as
        ''' Get_UserPasswordHstByUserIDAll. The two differ only in which operation they call.
        ''' </summary>
        Function Get_UserPasswordHstByUserID(ByVal v_sUserID As String) As dsCISecurity._UserPasswordHstDataTable
            ' This request type is separate from the All variant's, even though both carry a
            ' member named v_sUserID.
            Dim inValue As CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDRequest = New CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDRequest()
            ' The user identifier is sent unchanged, with no trimming or validation here.
            inValue.v_sUserID = v_sUserID
            Dim retVal As CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).Get_UserPasswordHstByUserID(inValue)
            ' The returned history table has the type that Update_UserPasswordHst accepts.
            Return retVal.Get_UserPasswordHstByUserIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_Get_UserPasswordHstByUserIDAll(ByVal request As CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDAllRequest) As CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDAllResponse Implements CalteNia.RS_SettingService.ISettingService.Get_UserPasswordHstByUserIDAll
            ' Forwards to the All history operation, which is a separate operation on the service.
            Return MyBase.Channel.Get_UserPasswordHstByUserIDAll(request)
        End Function
        
        ''' <summary>
        ''' The service chooses the operation from the request type, so this overload reaches a
        ''' different operation than Get_UserPasswordHstByUserID even with the same argument.
        ''' </summary>
        Function Get_UserPasswordHstByUserIDAll(ByVal v_sUserID As String) As dsCISecurity._UserPasswordHstDataTable
            Dim inValue As CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDAllRequest = New CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDAllRequest()
            inValue.v_sUserID = v_sUserID
            Dim retVal As CalteNia.RS_SettingService.Get_UserPasswordHstByUserIDAllResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).Get_UserPasswordHstByUserIDAll(inValue)
            ' Returns _UserPasswordHstDataTable. Tables from either history read can be given to
            ' Update_UserPasswordHst.
            Return retVal.Get_UserPasswordHstByUserIDAllResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_Update_UserPasswordHst(ByVal request As CalteNia.RS_SettingService.Update_UserPasswordHstRequest) As CalteNia.RS_SettingService.Update_UserPasswordHstResponse Implements CalteNia.RS_SettingService.ISettingService.Update_UserPasswordHst
            Return MyBase.Channel.Update_UserPasswordHst(request)
        End Function
        
        ''' <summary>
        ''' Takes the history table type that both history reads return.
        ''' </summary>
        Sub Update_UserPasswordHst(ByVal v_DT As dsCISecurity._UserPasswordHstDataTable)
            Dim inValue As CalteNia.RS_SettingService.Update_UserPasswordHstRequest = New CalteNia.RS_SettingService.Update_UserPasswordHstRequest()
            inValue.v_DT = v_DT
            ' Returns once the service has replied. A fault raised by the service surfaces as an
            ' exception from this line.
            Dim retVal As CalteNia.RS_SettingService.Update_UserPasswordHstResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).Update_UserPasswordHst(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetRSTPasswordByName(ByVal request As CalteNia.RS_SettingService.GetRSTPasswordByNameRequest) As CalteNia.RS_SettingService.GetRSTPasswordByNameResponse Implements CalteNia.RS_SettingService.ISettingService.GetRSTPasswordByName
            ' Forwards the request that carries the Pass value.
            Return MyBase.Channel.GetRSTPasswordByName(request)
        End Function
        
        ''' <summary>
        ''' Pass goes to the service exactly as given, with no hashing or trimming on this side.
        ''' </summary>
        Function GetRSTPasswordByName(ByVal Pass As String) As dsCISecurity._UserRestrictedPasswordDataTable
            Dim inValue As CalteNia.RS_SettingService.GetRSTPasswordByNameRequest = New CalteNia.RS_SettingService.GetRSTPasswordByNameRequest()
            ' The only member of this request. Get_UserRestrictedPassword returns the same table
            ' type but sends no value at all.
            inValue.Pass = Pass
            Dim retVal As CalteNia.RS_SettingService.GetRSTPasswordByNameResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetRSTPasswordByName(inValue)
            ' Returns _UserRestrictedPasswordDataTable straight from the response.
            Return retVal.GetRSTPasswordByNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetPermissionbyControlName(ByVal request As CalteNia.RS_SettingService.GetPermissionbyControlNameRequest) As CalteNia.RS_SettingService.GetPermissionbyControlNameResponse Implements CalteNia.RS_SettingService.ISettingService.GetPermissionbyControlName
            ' Forwards the lookup by control name.
            Return MyBase.Channel.GetPermissionbyControlName(request)
        End Function
        
        ''' <summary>
        ''' This is one of three reads that return PermissionDataTable, the others being
        ''' GetPermissionbyDesc and GetAllPermission, and UpdatePermission accepts all of them.
        ''' </summary>
        Function GetPermissionbyControlName(ByVal v_sControlname As String) As dsCISecurity.PermissionDataTable
            Dim inValue As CalteNia.RS_SettingService.GetPermissionbyControlNameRequest = New CalteNia.RS_SettingService.GetPermissionbyControlNameRequest()
            ' The control name goes out as given. Case and spacing are left to the service.
            inValue.v_sControlname = v_sControlname
            Dim retVal As CalteNia.RS_SettingService.GetPermissionbyControlNameResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetPermissionbyControlName(inValue)
            Return retVal.GetPermissionbyControlNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetPermissionbyDesc(ByVal request As CalteNia.RS_SettingService.GetPermissionbyDescRequest) As CalteNia.RS_SettingService.GetPermissionbyDescResponse Implements CalteNia.RS_SettingService.ISettingService.GetPermissionbyDesc
            ' Forwards the lookup by description.
            Return MyBase.Channel.GetPermissionbyDesc(request)
        End Function
        
        ''' <summary>
        ''' Returns the same PermissionDataTable type as the control-name lookup, so callers can
        ''' handle both results with the same code.
        ''' </summary>
        Function GetPermissionbyDesc(ByVal v_sDesc As String) As dsCISecurity.PermissionDataTable
            Dim inValue As CalteNia.RS_SettingService.GetPermissionbyDescRequest = New CalteNia.RS_SettingService.GetPermissionbyDescRequest()
            ' The description is the only value in the request.
            inValue.v_sDesc = v_sDesc
            Dim retVal As CalteNia.RS_SettingService.GetPermissionbyDescResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetPermissionbyDesc(inValue)
            Return retVal.GetPermissionbyDescResult
        End Function
        
        ''' <summary>
        ''' Same-name overload pattern as HashPassword, with the argument-free overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAllPermission(ByVal request As CalteNia.RS_SettingService.GetAllPermissionRequest) As CalteNia.RS_SettingService.GetAllPermissionResponse Implements CalteNia.RS_SettingService.ISettingService.GetAllPermission
            ' Callers who already hold a request object can call this overload by name, with no
            ' cast needed.
            Return MyBase.Channel.GetAllPermission(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the permission table the service sends back.
        ''' </summary>
        Function GetAllPermission() As dsCISecurity.PermissionDataTable
            ' An empty request, with only the wrapper element in the message.
            Dim inValue As CalteNia.RS_SettingService.GetAllPermissionRequest = New CalteNia.RS_SettingService.GetAllPermissionRequest()
            Dim retVal As CalteNia.RS_SettingService.GetAllPermissionResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetAllPermission(inValue)
            ' Returns the full permission table as the service sent it.
            Return retVal.GetAllPermissionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetRolePermissionViewbyRoleID(ByVal request As CalteNia.RS_SettingService.GetRolePermissionViewbyRoleIDRequest) As CalteNia.RS_SettingService.GetRolePermissionViewbyRoleIDResponse Implements CalteNia.RS_SettingService.ISettingService.GetRolePermissionViewbyRoleID
            ' Forwards to the role-permission view operation.
            Return MyBase.Channel.GetRolePermissionViewbyRoleID(request)
        End Function
        
        ''' <summary>
        ''' Returns v_RolePermissionDataTable, not the RolePermissionDataTable that
        ''' UpdateRolePermission takes. A table to pass to that update comes from
        ''' GetRolePermissionbyID.
        ''' </summary>
        Function GetRolePermissionViewbyRoleID(ByVal v_sRole As String) As dsCISecurity.v_RolePermissionDataTable
            Dim inValue As CalteNia.RS_SettingService.GetRolePermissionViewbyRoleIDRequest = New CalteNia.RS_SettingService.GetRolePermissionViewbyRoleIDRequest()
            ' The member is v_sRole here, while GetRolePermissionbyID uses v_sID, so the element
            ' names in the two requests differ.
            inValue.v_sRole = v_sRole
            Dim retVal As CalteNia.RS_SettingService.GetRolePermissionViewbyRoleIDResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetRolePermissionViewbyRoleID(inValue)
            Return retVal.GetRolePermissionViewbyRoleIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_UpdatePermission(ByVal request As CalteNia.RS_SettingService.UpdatePermissionRequest) As CalteNia.RS_SettingService.UpdatePermissionResponse Implements CalteNia.RS_SettingService.ISettingService.UpdatePermission
            ' Forwards the permission write.
            Return MyBase.Channel.UpdatePermission(request)
        End Function
        
        ''' <summary>
        ''' Accepts PermissionDataTable from any of the three permission reads.
        ''' </summary>
        Sub UpdatePermission(ByVal v_DT As dsCISecurity.PermissionDataTable)
            Dim inValue As CalteNia.RS_SettingService.UpdatePermissionRequest = New CalteNia.RS_SettingService.UpdatePermissionRequest()
            inValue.v_DT = v_DT
            ' Blocks until the reply arrives. A service fault comes out of this line as an
            ' exception.
            Dim retVal As CalteNia.RS_SettingService.UpdatePermissionResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).UpdatePermission(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAllRole(ByVal request As CalteNia.RS_SettingService.GetAllRoleRequest) As CalteNia.RS_SettingService.GetAllRoleResponse Implements CalteNia.RS_SettingService.ISettingService.GetAllRole
            ' Same-name form, directly callable with a GetAllRoleRequest.
            Return MyBase.Channel.GetAllRole(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request, like GetAllPermission.
        ''' </summary>
        Function GetAllRole() As dsCISecurity.RoleDataTable
            ' No member is set, and only the wrapper element is sent.
            Dim inValue As CalteNia.RS_SettingService.GetAllRoleRequest = New CalteNia.RS_SettingService.GetAllRoleRequest()
            Dim retVal As CalteNia.RS_SettingService.GetAllRoleResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetAllRole(inValue)
            ' Returns RoleDataTable, the type UpdateRole accepts, as do GetRolebyID and
            ' GetRolebyTitle.
            Return retVal.GetAllRoleResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetRolebyID(ByVal request As CalteNia.RS_SettingService.GetRolebyIDRequest) As CalteNia.RS_SettingService.GetRolebyIDResponse Implements CalteNia.RS_SettingService.ISettingService.GetRolebyID
            ' Forwards the lookup by role identifier.
            Return MyBase.Channel.GetRolebyID(request)
        End Function
        
        ''' <summary>
        ''' The identifier is passed as a String, so the service, not this client, converts or
        ''' checks its format.
        ''' </summary>
        Function GetRolebyID(ByVal v_sRole As String) As dsCISecurity.RoleDataTable
            Dim inValue As CalteNia.RS_SettingService.GetRolebyIDRequest = New CalteNia.RS_SettingService.GetRolebyIDRequest()
            inValue.v_sRole = v_sRole
            Dim retVal As CalteNia.RS_SettingService.GetRolebyIDResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetRolebyID(inValue)
            ' Returns a RoleDataTable. Whether it holds zero, one or more rows depends on the
            ' service's reply.
            Return retVal.GetRolebyIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetRolebyTitle(ByVal request As CalteNia.RS_SettingService.GetRolebyTitleRequest) As CalteNia.RS_SettingService.GetRolebyTitleResponse Implements CalteNia.RS_SettingService.ISettingService.GetRolebyTitle
            ' Forwards the lookup by title.
            Return MyBase.Channel.GetRolebyTitle(request)
        End Function
        
        ''' <summary>
        ''' The title goes in v_sTitle. The request and result types are separate from the by-ID
        ''' lookup, but the returned table class is the same.
        ''' </summary>
        Function GetRolebyTitle(ByVal v_sTitle As String) As dsCISecurity.RoleDataTable
            Dim inValue As CalteNia.RS_SettingService.GetRolebyTitleRequest = New CalteNia.RS_SettingService.GetRolebyTitleRequest()
            inValue.v_sTitle = v_sTitle
            Dim retVal As CalteNia.RS_SettingService.GetRolebyTitleResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetRolebyTitle(inValue)
            ' The returned RoleDataTable can be edited and passed to UpdateRole.
            Return retVal.GetRolebyTitleResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_UpdateRole(ByVal request As CalteNia.RS_SettingService.UpdateRoleRequest) As CalteNia.RS_SettingService.UpdateRoleResponse Implements CalteNia.RS_SettingService.ISettingService.UpdateRole
            ' Forwards the role write.
            Return MyBase.Channel.UpdateRole(request)
        End Function
        
        ''' <summary>
        ''' Accepts a RoleDataTable from GetAllRole, GetRolebyID or GetRolebyTitle.
        ''' </summary>
        Sub UpdateRole(ByVal v_DT As dsCISecurity.RoleDataTable)
            Dim inValue As CalteNia.RS_SettingService.UpdateRoleRequest = New CalteNia.RS_SettingService.UpdateRoleRequest()
            inValue.v_DT = v_DT
            ' Waits for the reply, so a failed write surfaces here and not later.
            Dim retVal As CalteNia.RS_SettingService.UpdateRoleResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).UpdateRole(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetRolePermissionbyID(ByVal request As CalteNia.RS_SettingService.GetRolePermissionbyIDRequest) As CalteNia.RS_SettingService.GetRolePermissionbyIDResponse Implements CalteNia.RS_SettingService.ISettingService.GetRolePermissionbyID
            ' Forwards the lookup for a role's permissions by identifier.
            Return MyBase.Channel.GetRolePermissionbyID(request)
        End Function
        
        ''' <summary>
        ''' Returns RolePermissionDataTable, which is the type UpdateRolePermission takes, unlike
        ''' the view read above.
        ''' </summary>
        Function GetRolePermissionbyID(ByVal v_sID As String) As dsCISecurity.RolePermissionDataTable
            Dim inValue As CalteNia.RS_SettingService.GetRolePermissionbyIDRequest = New CalteNia.RS_SettingService.GetRolePermissionbyIDRequest()
            ' v_sID is the element name for this operation.
            inValue.v_sID = v_sID
            Dim retVal As CalteNia.RS_SettingService.GetRolePermissionbyIDResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetRolePermissionbyID(inValue)
            Return retVal.GetRolePermissionbyIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_UpdateRolePermission(ByVal request As CalteNia.RS_SettingService.UpdateRolePermissionRequest) As CalteNia.RS_SettingService.UpdateRolePermissionResponse Implements CalteNia.RS_SettingService.ISettingService.UpdateRolePermission
            ' Forwards the role-permission write.
            Return MyBase.Channel.UpdateRolePermission(request)
        End Function
        
        ''' <summary>
        ''' Takes the table class returned by GetRolePermissionbyID.
        ''' </summary>
        Sub UpdateRolePermission(ByVal v_DT As dsCISecurity.RolePermissionDataTable)
            Dim inValue As CalteNia.RS_SettingService.UpdateRolePermissionRequest = New CalteNia.RS_SettingService.UpdateRolePermissionRequest()
            inValue.v_DT = v_DT
            ' Returns after the service replies. Nothing in the response is used.
            Dim retVal As CalteNia.RS_SettingService.UpdateRolePermissionResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).UpdateRolePermission(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetRoleReportPermission(ByVal request As CalteNia.RS_SettingService.GetRoleReportPermissionRequest) As CalteNia.RS_SettingService.GetRoleReportPermissionResponse Implements CalteNia.RS_SettingService.ISettingService.GetRoleReportPermission
            ' Forwards the report-permission read.
            Return MyBase.Channel.GetRoleReportPermission(request)
        End Function
        
        ''' <summary>
        ''' The parameter is qRole, and the request member uses the same name, so the wire element
        ''' is qRole too.
        ''' </summary>
        Function GetRoleReportPermission(ByVal qRole As String) As dsCISecurity.RoleReportPermissionDataTable
            Dim inValue As CalteNia.RS_SettingService.GetRoleReportPermissionRequest = New CalteNia.RS_SettingService.GetRoleReportPermissionRequest()
            ' The role value goes out as given.
            inValue.qRole = qRole
            Dim retVal As CalteNia.RS_SettingService.GetRoleReportPermissionResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetRoleReportPermission(inValue)
            ' The returned RoleReportPermissionDataTable is the type UpdateRoleReportPermission
            ' accepts.
            Return retVal.GetRoleReportPermissionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_UpdateRoleReportPermission(ByVal request As CalteNia.RS_SettingService.UpdateRoleReportPermissionRequest) As CalteNia.RS_SettingService.UpdateRoleReportPermissionResponse Implements CalteNia.RS_SettingService.ISettingService.UpdateRoleReportPermission
            ' Forwards the report-permission write.
            Return MyBase.Channel.UpdateRoleReportPermission(request)
        End Function
        
        ''' <summary>
        ''' Expects the table from GetRoleReportPermission, or one built with the same typed class.
        ''' </summary>
        Sub UpdateRoleReportPermission(ByVal v_DT As dsCISecurity.RoleReportPermissionDataTable)
            Dim inValue As CalteNia.RS_SettingService.UpdateRoleReportPermissionRequest = New CalteNia.RS_SettingService.UpdateRoleReportPermissionRequest()
            inValue.v_DT = v_DT
            ' Waits for the service's reply before returning.
            Dim retVal As CalteNia.RS_SettingService.UpdateRoleReportPermissionResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).UpdateRoleReportPermission(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_RoleReportPermission_RefreshPermission(ByVal request As CalteNia.RS_SettingService.RoleReportPermission_RefreshPermissionRequest) As CalteNia.RS_SettingService.RoleReportPermission_RefreshPermissionResponse Implements CalteNia.RS_SettingService.ISettingService.RoleReportPermission_RefreshPermission
            ' Forwards the refresh request for one role.
            Return MyBase.Channel.RoleReportPermission_RefreshPermission(request)
        End Function
        
        ''' <summary>
        ''' Nothing is read from the response. The call still blocks until the reply, so faults
        ''' surface here.
        ''' </summary>
        Sub RoleReportPermission_RefreshPermission(ByVal qRole As String)
            Dim inValue As CalteNia.RS_SettingService.RoleReportPermission_RefreshPermissionRequest = New CalteNia.RS_SettingService.RoleReportPermission_RefreshPermissionRequest()
            ' Uses the same member name qRole as GetRoleReportPermission's request. No table comes
            ' back, so a caller that needs the state after the refresh has to call
            ' GetRoleReportPermission again.
            inValue.qRole = qRole
            Dim retVal As CalteNia.RS_SettingService.RoleReportPermission_RefreshPermissionResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).RoleReportPermission_RefreshPermission(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettingCategory(ByVal request As CalteNia.RS_SettingService.GetSettingCategoryRequest) As CalteNia.RS_SettingService.GetSettingCategoryResponse Implements CalteNia.RS_SettingService.ISettingService.GetSettingCategory
            ' Same-name form, callable directly with a GetSettingCategoryRequest.
            Return MyBase.Channel.GetSettingCategory(request)
        End Function
        
        Function GetSettingCategory() As dsCISecurity._SettingCategoryDataTable
            ' An empty request, with nothing to set.
            Dim inValue As CalteNia.RS_SettingService.GetSettingCategoryRequest = New CalteNia.RS_SettingService.GetSettingCategoryRequest()
            Dim retVal As CalteNia.RS_SettingService.GetSettingCategoryResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetSettingCategory(inValue)
            ' Returns _SettingCategoryDataTable. No update method in this client takes that table
            ' type.
            Return retVal.GetSettingCategoryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetSettingBySettingType(ByVal request As CalteNia.RS_SettingService.GetSettingBySettingTypeRequest) As CalteNia.RS_SettingService.GetSettingBySettingTypeResponse Implements CalteNia.RS_SettingService.ISettingService.GetSettingBySettingType
            ' Forwards the lookup by setting type.
            Return MyBase.Channel.GetSettingBySettingType(request)
        End Function
        
        ''' <summary>
        ''' sType is the element name and the only value sent.
        ''' </summary>
        Function GetSettingBySettingType(ByVal sType As String) As dsCISecurity._SettingDataTable
            Dim inValue As CalteNia.RS_SettingService.GetSettingBySettingTypeRequest = New CalteNia.RS_SettingService.GetSettingBySettingTypeRequest()
            inValue.sType = sType
            Dim retVal As CalteNia.RS_SettingService.GetSettingBySettingTypeResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetSettingBySettingType(inValue)
            ' Returns _SettingDataTable, the type UpdateSetting accepts.
            Return retVal.GetSettingBySettingTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_GetSettingBySettingName(ByVal request As CalteNia.RS_SettingService.GetSettingBySettingNameRequest) As CalteNia.RS_SettingService.GetSettingBySettingNameResponse Implements CalteNia.RS_SettingService.ISettingService.GetSettingBySettingName
            ' Forwards the lookup by setting name.
            Return MyBase.Channel.GetSettingBySettingName(request)
        End Function
        
        ''' <summary>
        ''' Returns the same _SettingDataTable class as the by-type read, so rows from either read
        ''' can go to UpdateSetting.
        ''' </summary>
        Function GetSettingBySettingName(ByVal sName As String) As dsCISecurity._SettingDataTable
            Dim inValue As CalteNia.RS_SettingService.GetSettingBySettingNameRequest = New CalteNia.RS_SettingService.GetSettingBySettingNameRequest()
            ' The name is sent unchanged.
            inValue.sName = sName
            Dim retVal As CalteNia.RS_SettingService.GetSettingBySettingNameResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).GetSettingBySettingName(inValue)
            Return retVal.GetSettingBySettingNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SettingService_ISettingService_UpdateSetting(ByVal request As CalteNia.RS_SettingService.UpdateSettingRequest) As CalteNia.RS_SettingService.UpdateSettingResponse Implements CalteNia.RS_SettingService.ISettingService.UpdateSetting
            ' Forwards the settings write.
            Return MyBase.Channel.UpdateSetting(request)
        End Function
        
        ''' <summary>
        ''' This parameter is d_DT rather than v_DT as in the other update methods. The request
        ''' member carries the same name, which is the element name on the wire.
        ''' </summary>
        Sub UpdateSetting(ByVal d_DT As dsCISecurity._SettingDataTable)
            Dim inValue As CalteNia.RS_SettingService.UpdateSettingRequest = New CalteNia.RS_SettingService.UpdateSettingRequest()
            ' Fills d_DT, the only member of this request type.
            inValue.d_DT = d_DT
            ' Blocks until the reply arrives, so a fault from the service surfaces here.
            Dim retVal As CalteNia.RS_SettingService.UpdateSettingResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).UpdateSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserSessions(ByVal request As CalteNia.RS_SettingService.Get_UserSessionsRequest) As CalteNia.RS_SettingService.Get_UserSessionsResponse Implements CalteNia.RS_SettingService.ISettingService.Get_UserSessions
            ' Same-name form, callable directly with a Get_UserSessionsRequest.
            Return MyBase.Channel.Get_UserSessions(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other reads, this one returns an array of UserSecurityInfo rather than a
        ''' DataTable.
        ''' </summary>
        Function Get_UserSessions() As CalteNia.RS_SettingService.UserSecurityInfo()
            ' An empty request, with only the wrapper sent.
            Dim inValue As CalteNia.RS_SettingService.Get_UserSessionsRequest = New CalteNia.RS_SettingService.Get_UserSessionsRequest()
            Dim retVal As CalteNia.RS_SettingService.Get_UserSessionsResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).Get_UserSessions(inValue)
            ' The array comes straight from the response, and this method does no check on it.
            ' Guard for Nothing as well as for length zero before looping over it.
            Return retVal.Get_UserSessionsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RemoveUserSession(ByVal request As CalteNia.RS_SettingService.RemoveUserSessionRequest) As CalteNia.RS_SettingService.RemoveUserSessionResponse Implements CalteNia.RS_SettingService.ISettingService.RemoveUserSession
            ' Forwards the request, with both members already set in the order its contract
            ' defines.
            Return MyBase.Channel.RemoveUserSession(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are sent in the order set by the request's Order values, UserId then
        ''' clientIpAddress. The Boolean comes back from the service unchanged.
        ''' </summary>
        Function RemoveUserSession(ByVal UserId As String, ByVal clientIpAddress As String) As Boolean
            ' Uses the two-field request contract defined at the top of this namespace.
            Dim inValue As CalteNia.RS_SettingService.RemoveUserSessionRequest = New CalteNia.RS_SettingService.RemoveUserSessionRequest()
            ' UserId is copied into the field of the same name, which the contract sends first.
            inValue.UserId = UserId
            ' The address string is sent as given, and the client does no parsing or format check
            ' on it.
            inValue.clientIpAddress = clientIpAddress
            Dim retVal As CalteNia.RS_SettingService.RemoveUserSessionResponse = CType(Me,CalteNia.RS_SettingService.ISettingService).RemoveUserSession(inValue)
            ' Unwraps the Boolean. A False result and a service fault reach the caller by
            ' different routes, a return value for one and an exception for the other.
            Return retVal.RemoveUserSessionResult
        End Function
    End Class
End Namespace
