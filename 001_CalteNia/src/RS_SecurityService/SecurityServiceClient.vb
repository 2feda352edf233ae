Option Strict On
Option Explicit On


Namespace RS_SecurityService
    
    ''' <summary>
    ''' Proxy for ISecurityService, in the style of the other clients: a hidden member per
    ''' operation that forwards the request object to the channel, and a wrapper with plain
    ''' arguments for the operations the program calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SecurityServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_SecurityService.ISecurityService)
        Implements CalteNia.RS_SecurityService.ISecurityService
        
        ''' <summary>
        ''' The only constructor shown takes a binding and an endpoint address and hands both to
        ''' ClientBase, so the caller chooses the transport and the target.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Unwrapped operations like this one have no message class: the call goes straight to
        ''' ClientBase's Channel and blocks until the service replies. A service fault surfaces as
        ''' an exception.
        ''' </summary>
        Public Function GetAuthenticationPeriod() As Integer Implements CalteNia.RS_SecurityService.ISecurityService.GetAuthenticationPeriod
            Return MyBase.Channel.GetAuthenticationPeriod
        End Function
        
        ''' <summary>
        ''' Returns the Date the service sends, with no adjustment made in this class.
        ''' </summary>
        Public Function GetServerTime() As Date Implements CalteNia.RS_SecurityService.ISecurityService.GetServerTime
            Return MyBase.Channel.GetServerTime
        End Function
        
        ''' <summary>
        ''' Hidden implementation of the interface member. The public Authentication wrapper reaches
        ''' it through a cast to ISecurityService, so any change to how the request is sent belongs
        ''' here and serves both kinds of caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SecurityService_ISecurityService_Authentication(ByVal request As CalteNia.RS_SecurityService.AuthenticationRequest) As CalteNia.RS_SecurityService.AuthenticationResponse Implements CalteNia.RS_SecurityService.ISecurityService.Authentication
            Return MyBase.Channel.Authentication(request)
        End Function
        
        ''' <summary>
        ''' Packs the plain arguments into an AuthenticationRequest, sends it through the member
        ''' above and unpacks the result. r_sErrMesg travels both ways: the caller's value is sent,
        ''' then replaced by the one the service returns.
        ''' </summary>
        Public Function Authentication(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByRef r_sErrMesg As String, ByVal v_sVersion As String) As CalteNia.RS_SecurityService.ClassSecurityAuthenticationResult
            Dim inValue As CalteNia.RS_SecurityService.AuthenticationRequest = New CalteNia.RS_SecurityService.AuthenticationRequest()
            inValue.AuthenticationString = AuthenticationString
            inValue.v_sIPAddress = v_sIPAddress
            inValue.v_sMachineName = v_sMachineName
            inValue.r_sErrMesg = r_sErrMesg
            inValue.v_sVersion = v_sVersion
            ' If the channel throws, the exception leaves the method here, before the next line,
            ' so the caller's r_sErrMesg keeps the value it had.
            Dim retVal As CalteNia.RS_SecurityService.AuthenticationResponse = CType(Me,CalteNia.RS_SecurityService.ISecurityService).Authentication(inValue)
            ' On every completed call this overwrites the caller's message with whatever the
            ' response carries, which may be Nothing.
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.AuthenticationResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SecurityService_ISecurityService_AuthenticationByDomain(ByVal request As CalteNia.RS_SecurityService.AuthenticationByDomainRequest) As CalteNia.RS_SecurityService.AuthenticationByDomainResponse Implements CalteNia.RS_SecurityService.ISecurityService.AuthenticationByDomain
            Return MyBase.Channel.AuthenticationByDomain(request)
        End Function
        
        ''' <summary>
        ''' Same round trip as Authentication, with v_UseSSO added as its own request member. The
        ''' result is read from AuthenticationByDomainResult instead of AuthenticationResult.
        ''' </summary>
        Public Function AuthenticationByDomain(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByRef r_sErrMesg As String, ByVal v_UseSSO As Boolean, ByVal v_sVersion As String) As CalteNia.RS_SecurityService.ClassSecurityAuthenticationResult
            Dim inValue As CalteNia.RS_SecurityService.AuthenticationByDomainRequest = New CalteNia.RS_SecurityService.AuthenticationByDomainRequest()
            inValue.AuthenticationString = AuthenticationString
            inValue.v_sIPAddress = v_sIPAddress
            inValue.v_sMachineName = v_sMachineName
            inValue.r_sErrMesg = r_sErrMesg
            inValue.v_UseSSO = v_UseSSO
            inValue.v_sVersion = v_sVersion
            Dim retVal As CalteNia.RS_SecurityService.AuthenticationByDomainResponse = CType(Me,CalteNia.RS_SecurityService.ISecurityService).AuthenticationByDomain(inValue)
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.AuthenticationByDomainResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SecurityService_ISecurityService_GetUserFormPermission(ByVal request As CalteNia.RS_SecurityService.GetUserFormPermissionRequest) As CalteNia.RS_SecurityService.GetUserFormPermissionResponse Implements CalteNia.RS_SecurityService.ISecurityService.GetUserFormPermission
            Return MyBase.Channel.GetUserFormPermission(request)
        End Function
        
        ''' <summary>
        ''' The permission rows (qControlName, PropertiesName, PropertiesValue) of the user's roles
        ''' for one form.
        ''' </summary>
        Public Function GetUserFormPermission(ByVal v_sUserID As String, ByVal v_sWinform As String) As System.Data.DataTable
            ' The user ID and form name are set into members of order 0 and 1 of
            ' GetUserFormPermissionRequest.
            Dim inValue As CalteNia.RS_SecurityService.GetUserFormPermissionRequest = New CalteNia.RS_SecurityService.GetUserFormPermissionRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sWinform = v_sWinform
            ' The returned DataTable is untyped, so callers read its columns by name, unlike the
            ' typed dsCISecurity tables of the setting service.
            Dim retVal As CalteNia.RS_SecurityService.GetUserFormPermissionResponse = CType(Me,CalteNia.RS_SecurityService.ISecurityService).GetUserFormPermission(inValue)
            Return retVal.GetUserFormPermissionResult
        End Function
        
        ''' <summary>
        ''' The class has no plain-argument wrapper for DBEventLog, so a caller uses this member
        ''' with a new, empty DBEventLogRequest. The response carries no data.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SecurityService_ISecurityService_DBEventLog(ByVal request As CalteNia.RS_SecurityService.DBEventLogRequest) As CalteNia.RS_SecurityService.DBEventLogResponse Implements CalteNia.RS_SecurityService.ISecurityService.DBEventLog
            Return MyBase.Channel.DBEventLog(request)
        End Function
        
        ''' <summary>
        ''' As with DBEventLog, this operation is reached only through this member, with an empty
        ''' request and an empty response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SecurityService_ISecurityService_ImportUsersFromExternalServer(ByVal request As CalteNia.RS_SecurityService.ImportUsersFromExternalServerRequest) As CalteNia.RS_SecurityService.ImportUsersFromExternalServerResponse Implements CalteNia.RS_SecurityService.ISecurityService.ImportUsersFromExternalServer
            Return MyBase.Channel.ImportUsersFromExternalServer(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SecurityService_ISecurityService_Update_UserAuthenticationLog(ByVal request As CalteNia.RS_SecurityService.Update_UserAuthenticationLogRequest) As CalteNia.RS_SecurityService.Update_UserAuthenticationLogResponse Implements CalteNia.RS_SecurityService.ISecurityService.Update_UserAuthenticationLog
            Return MyBase.Channel.Update_UserAuthenticationLog(request)
        End Function
        
        ''' <summary>
        ''' This is a Sub because the response body is empty. The call still waits for the reply, so
        ''' a service fault arrives here as an exception rather than being lost.
        ''' </summary>
        Public Sub Update_UserAuthenticationLog(ByVal v_AuthenticationResult As CalteNia.RS_SecurityService.ClassSecurityAuthenticationResult, ByVal v_sUserID As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String)
            Dim inValue As CalteNia.RS_SecurityService.Update_UserAuthenticationLogRequest = New CalteNia.RS_SecurityService.Update_UserAuthenticationLogRequest()
            inValue.v_AuthenticationResult = v_AuthenticationResult
            inValue.v_sUserID = v_sUserID
            inValue.v_sIPAddress = v_sIPAddress
            inValue.v_sMachineName = v_sMachineName
            Dim retVal As CalteNia.RS_SecurityService.Update_UserAuthenticationLogResponse = CType(Me,CalteNia.RS_SecurityService.ISecurityService).Update_UserAuthenticationLog(inValue)
        End Sub
    End Class
End Namespace
