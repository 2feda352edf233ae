Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization

' Wrapped request/response messages of the RS_SecurityService operations, filled and read by the
' client wrappers beside them.
Namespace RS_SecurityService

    ''' <summary>
    ''' Each class here is one SOAP body. IsWrapped puts its members inside a single element named
    ''' by WrapperName, written in Order sequence. Renaming a field, changing its Order or changing
    ''' the wrapper name therefore changes what goes on the wire.
    ''' </summary>
    <MessageContract(WrapperName:="GetUserFormPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUserFormPermissionRequest
        ''' <summary>
        ''' XmlElement(IsNullable:=true) makes XmlSerializer write a Nothing string as an explicit
        ''' nil element instead of dropping it. The user ID is member 0 and the form name is member
        ''' 1.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sUserID As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public v_sWinform As String
    End Class

    <MessageContract(WrapperName:="GetUserFormPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUserFormPermissionResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUserFormPermissionResult As System.Data.DataTable
    End Class

    ''' <summary>
    ''' DBEventLog has no members in either direction, so its request and response bodies are each
    ''' only an empty wrapper element.
    ''' </summary>
    <MessageContract(WrapperName:="DBEventLog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DBEventLogRequest
    End Class

    <MessageContract(WrapperName:="DBEventLogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DBEventLogResponse
    End Class

    ''' <summary>
    ''' ImportUsersFromExternalServer likewise sends nothing but its wrapper element and gets an
    ''' empty response body back.
    ''' </summary>
    <MessageContract(WrapperName:="ImportUsersFromExternalServer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class ImportUsersFromExternalServerRequest
    End Class

    <MessageContract(WrapperName:="ImportUsersFromExternalServerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class ImportUsersFromExternalServerResponse
    End Class

    <MessageContract(WrapperName:="Update_UserAuthenticationLog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Update_UserAuthenticationLogRequest
        ''' <summary>
        ''' The authentication result is body member 0, ahead of the three strings, and unlike them
        ''' it carries no nullable marking. The client wrapper copies it straight from its caller.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public v_AuthenticationResult As ClassSecurityAuthenticationResult
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public v_sUserID As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2), XmlElement(IsNullable:=true)> Public v_sIPAddress As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=3), XmlElement(IsNullable:=true)> Public v_sMachineName As String
    End Class

    <MessageContract(WrapperName:="Update_UserAuthenticationLogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Update_UserAuthenticationLogResponse
    End Class

End Namespace
