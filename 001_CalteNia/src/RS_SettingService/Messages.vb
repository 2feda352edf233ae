Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization

' Wrapped request/response messages of the RS_SettingService operations, filled and read by the
' client wrappers beside them.
Namespace RS_SettingService

    ''' <summary>
    ''' Each class below is one wrapped SOAP body, with members inside the WrapperName element in
    ''' Order sequence. Under XmlSerializer the IsNullable marking writes a Nothing member as an
    ''' explicit nil element. Renaming a field, changing its Order or changing the wrapper name all
    ''' change the wire format.
    ''' </summary>
    <MessageContract(WrapperName:="GetUserByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUserByIDRequest
        ''' <summary>
        ''' A single user ID is the whole request. XML element names are case-sensitive, so the
        ''' exact spelling and casing of v_sUserId are part of the contract.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sUserId As String
    End Class

    ''' <summary>
    ''' Each response wrapper is the operation name plus Response, and its member, where there is
    ''' one, is the operation name plus Result. Every response in this file follows that pattern.
    ''' </summary>
    <MessageContract(WrapperName:="GetUserByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUserByIDResponse
        ''' <summary>
        ''' The user comes back as a typed dsCISecurity._UsersDataTable, the same type Update_User
        ''' takes. A caller can therefore edit the returned table and send it back without
        ''' conversion.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUserByIDResult As dsCISecurity._UsersDataTable
    End Class

    <MessageContract(WrapperName:="Update_User", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Update_UserRequest
        ''' <summary>
        ''' The table travels as one body member and is serialized whole, with every row it holds,
        ''' not only the ones that changed.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsCISecurity._UsersDataTable
    End Class

    ''' <summary>
    ''' Update_User returns nothing. Its response is an empty wrapper, so success shows only as the
    ''' absence of a fault.
    ''' </summary>
    <MessageContract(WrapperName:="Update_UserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Update_UserResponse
    End Class

    <MessageContract(WrapperName:="GetUserRolebyUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUserRolebyUserRequest
        ''' <summary>
        ''' Both user-role lookups send the user as v_sUser, while other requests call it v_sUserId,
        ''' v_sUserID or userId. Each name is its own wire element and must match its operation.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sUser As String
    End Class

    <MessageContract(WrapperName:="GetUserRolebyUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUserRolebyUserResponse
        ''' <summary>
        ''' Returns UserRoleDataTable, the type UpdateUserRole accepts, so these rows can be edited
        ''' and sent back.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUserRolebyUserResult As dsCISecurity.UserRoleDataTable
    End Class

    <MessageContract(WrapperName:="GetUserRoleViewbyUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUserRoleViewbyUserIDRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sUser As String
    End Class

    <MessageContract(WrapperName:="GetUserRoleViewbyUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUserRoleViewbyUserIDResponse
        ''' <summary>
        ''' The view lookup returns v_UserRoleDataTable, a different typed table from
        ''' UserRoleDataTable. Its rows cannot be passed to UpdateUserRole as they are.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUserRoleViewbyUserIDResult As dsCISecurity.v_UserRoleDataTable
    End Class

    <MessageContract(WrapperName:="UpdateUserRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateUserRoleRequest
        ''' <summary>
        ''' Takes the same UserRoleDataTable that GetUserRolebyUser returns, sent whole.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsCISecurity.UserRoleDataTable
    End Class

    <MessageContract(WrapperName:="UpdateUserRoleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateUserRoleResponse
    End Class

    ''' <summary>
    ''' HashPassword sends the clear password and a key as two strings, in that order, and gets its
    ''' result back as a single string member.
    ''' </summary>
    <MessageContract(WrapperName:="HashPassword", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class HashPasswordRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public passwordToHash As String
        ''' <summary>
        ''' The key is the second element, after passwordToHash. A Nothing key is written as nil
        ''' rather than omitted.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public key As String
    End Class

    <MessageContract(WrapperName:="HashPasswordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class HashPasswordResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public HashPasswordResult As String
    End Class

    <MessageContract(WrapperName:="User_ChangePassword", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class User_ChangePasswordRequest
        ''' <summary>
        ''' User_ChangePassword sends the user ID, the old password and the new password as members
        ''' of order 0 to 2, each as its own named element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public userId As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public oldPassword As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2), XmlElement(IsNullable:=true)> Public newPassword As String
    End Class

    <MessageContract(WrapperName:="User_ChangePasswordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class User_ChangePasswordResponse
        ''' <summary>
        ''' A Boolean cannot be Nothing, so it has no nullable marking. If the element were absent,
        ''' the field would keep its default of False.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public User_ChangePasswordResult As Boolean
    End Class

    ''' <summary>
    ''' Get_UserRestrictedPassword takes no parameters, so its request body is only the wrapper
    ''' element.
    ''' </summary>
    <MessageContract(WrapperName:="Get_UserRestrictedPassword", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Get_UserRestrictedPasswordRequest
    End Class

    <MessageContract(WrapperName:="Get_UserRestrictedPasswordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Get_UserRestrictedPasswordResponse
        ''' <summary>
        ''' Returns _UserRestrictedPasswordDataTable, the same type GetRSTPasswordByName returns, so
        ''' both results can be handled by the same code.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public Get_UserRestrictedPasswordResult As dsCISecurity._UserRestrictedPasswordDataTable
    End Class

    <MessageContract(WrapperName:="Get_UserPasswordHstByUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Get_UserPasswordHstByUserIDRequest
        ''' <summary>
        ''' The two history lookups take the same single v_sUserID member and return the same
        ''' _UserPasswordHstDataTable. Within these messages, only the wrapper names tell the two
        ''' operations apart.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sUserID As String
    End Class

    <MessageContract(WrapperName:="Get_UserPasswordHstByUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Get_UserPasswordHstByUserIDResponse
        ''' <summary>
        ''' Both history responses carry _UserPasswordHstDataTable, so Update_UserPasswordHst can
        ''' take either result back.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public Get_UserPasswordHstByUserIDResult As dsCISecurity._UserPasswordHstDataTable
    End Class

    <MessageContract(WrapperName:="Get_UserPasswordHstByUserIDAll", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Get_UserPasswordHstByUserIDAllRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sUserID As String
    End Class

    <MessageContract(WrapperName:="Get_UserPasswordHstByUserIDAllResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Get_UserPasswordHstByUserIDAllResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public Get_UserPasswordHstByUserIDAllResult As dsCISecurity._UserPasswordHstDataTable
    End Class

    <MessageContract(WrapperName:="Update_UserPasswordHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Update_UserPasswordHstRequest
        ''' <summary>
        ''' Sends the _UserPasswordHstDataTable type that both history lookups return, serialized
        ''' whole.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsCISecurity._UserPasswordHstDataTable
    End Class

    <MessageContract(WrapperName:="Update_UserPasswordHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Update_UserPasswordHstResponse
    End Class

    <MessageContract(WrapperName:="GetRSTPasswordByName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRSTPasswordByNameRequest
        ''' <summary>
        ''' The lookup value travels in a member named Pass. That element name is part of the
        ''' contract and differs from the wording of the operation name.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public Pass As String
    End Class

    <MessageContract(WrapperName:="GetRSTPasswordByNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRSTPasswordByNameResponse
        ''' <summary>
        ''' A table comes back rather than a single row, so a caller must handle zero or several
        ''' rows.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetRSTPasswordByNameResult As dsCISecurity._UserRestrictedPasswordDataTable
    End Class

    <MessageContract(WrapperName:="GetPermissionbyControlName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPermissionbyControlNameRequest
        ''' <summary>
        ''' The three permission lookups (by control name, by description, or all) each return
        ''' PermissionDataTable, the type UpdatePermission accepts.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sControlname As String
    End Class

    <MessageContract(WrapperName:="GetPermissionbyControlNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPermissionbyControlNameResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetPermissionbyControlNameResult As dsCISecurity.PermissionDataTable
    End Class

    <MessageContract(WrapperName:="GetPermissionbyDesc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPermissionbyDescRequest
        ''' <summary>
        ''' Like the control-name lookup, the description lookup returns a PermissionDataTable that
        ''' may hold zero or more rows.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sDesc As String
    End Class

    <MessageContract(WrapperName:="GetPermissionbyDescResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPermissionbyDescResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetPermissionbyDescResult As dsCISecurity.PermissionDataTable
    End Class

    ''' <summary>
    ''' GetAllPermission takes no parameters, so its request body is only the wrapper element.
    ''' </summary>
    <MessageContract(WrapperName:="GetAllPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAllPermissionRequest
    End Class

    <MessageContract(WrapperName:="GetAllPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAllPermissionResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAllPermissionResult As dsCISecurity.PermissionDataTable
    End Class

    <MessageContract(WrapperName:="GetRolePermissionViewbyRoleID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRolePermissionViewbyRoleIDRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRole As String
    End Class

    <MessageContract(WrapperName:="GetRolePermissionViewbyRoleIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRolePermissionViewbyRoleIDResponse
        ''' <summary>
        ''' The role-permission view returns v_RolePermissionDataTable, not RolePermissionDataTable,
        ''' so these rows are not the type UpdateRolePermission takes. GetRolePermissionbyID returns
        ''' that type.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetRolePermissionViewbyRoleIDResult As dsCISecurity.v_RolePermissionDataTable
    End Class

    <MessageContract(WrapperName:="UpdatePermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatePermissionRequest
        ''' <summary>
        ''' Takes the same PermissionDataTable the permission lookups return, sent whole as one
        ''' member.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsCISecurity.PermissionDataTable
    End Class

    <MessageContract(WrapperName:="UpdatePermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatePermissionResponse
    End Class

    ''' <summary>
    ''' GetAllRole, GetRolebyID and GetRolebyTitle each return RoleDataTable, the type UpdateRole
    ''' accepts.
    ''' </summary>
    <MessageContract(WrapperName:="GetAllRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAllRoleRequest
    End Class

    <MessageContract(WrapperName:="GetAllRoleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAllRoleResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAllRoleResult As dsCISecurity.RoleDataTable
    End Class

    <MessageContract(WrapperName:="GetRolebyID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRolebyIDRequest
        ''' <summary>
        ''' The role ID is a string member named v_sRole, the same name the role-permission view
        ''' request uses.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRole As String
    End Class

    <MessageContract(WrapperName:="GetRolebyIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRolebyIDResponse
        ''' <summary>
        ''' Even a lookup by one ID returns a RoleDataTable, so the caller reads the row out of the
        ''' table and must handle an empty one.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetRolebyIDResult As dsCISecurity.RoleDataTable
    End Class

    <MessageContract(WrapperName:="GetRolebyTitle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRolebyTitleRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sTitle As String
    End Class

    <MessageContract(WrapperName:="GetRolebyTitleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRolebyTitleResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetRolebyTitleResult As dsCISecurity.RoleDataTable
    End Class

    <MessageContract(WrapperName:="UpdateRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRoleRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsCISecurity.RoleDataTable
    End Class

    <MessageContract(WrapperName:="UpdateRoleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRoleResponse
    End Class

    <MessageContract(WrapperName:="GetRolePermissionbyID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRolePermissionbyIDRequest
        ''' <summary>
        ''' The role-permission lookup names its key v_sID, not v_sRole like the other role
        ''' requests.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sID As String
    End Class

    <MessageContract(WrapperName:="GetRolePermissionbyIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRolePermissionbyIDResponse
        ''' <summary>
        ''' Returns RolePermissionDataTable, the type UpdateRolePermission takes. This lookup,
        ''' rather than the view, therefore supplies rows that can be edited and sent back.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetRolePermissionbyIDResult As dsCISecurity.RolePermissionDataTable
    End Class

    <MessageContract(WrapperName:="UpdateRolePermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRolePermissionRequest
        ''' <summary>
        ''' The role-permission rows go back whole as one body member, like every other v_DT update
        ''' in this file.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsCISecurity.RolePermissionDataTable
    End Class

    <MessageContract(WrapperName:="UpdateRolePermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRolePermissionResponse
    End Class

    <MessageContract(WrapperName:="GetRoleReportPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRoleReportPermissionRequest
        ''' <summary>
        ''' Report permissions are keyed by a qRole string, and the refresh request below uses the
        ''' same member name.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public qRole As String
    End Class

    <MessageContract(WrapperName:="GetRoleReportPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRoleReportPermissionResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetRoleReportPermissionResult As dsCISecurity.RoleReportPermissionDataTable
    End Class

    <MessageContract(WrapperName:="UpdateRoleReportPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRoleReportPermissionRequest
        ''' <summary>
        ''' Takes the RoleReportPermissionDataTable type that GetRoleReportPermission returns.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsCISecurity.RoleReportPermissionDataTable
    End Class

    <MessageContract(WrapperName:="UpdateRoleReportPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRoleReportPermissionResponse
    End Class

    ''' <summary>
    ''' The refresh sends only the role and returns an empty body. Any change it makes must be read
    ''' back with GetRoleReportPermission.
    ''' </summary>
    <MessageContract(WrapperName:="RoleReportPermission_RefreshPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class RoleReportPermission_RefreshPermissionRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public qRole As String
    End Class

    <MessageContract(WrapperName:="RoleReportPermission_RefreshPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class RoleReportPermission_RefreshPermissionResponse
    End Class

    <MessageContract(WrapperName:="GetSettingCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSettingCategoryRequest
    End Class

    <MessageContract(WrapperName:="GetSettingCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSettingCategoryResponse
        ''' <summary>
        ''' Categories come back as _SettingCategoryDataTable. No category update message is
        ''' declared in this file, only setting updates.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSettingCategoryResult As dsCISecurity._SettingCategoryDataTable
    End Class

    <MessageContract(WrapperName:="GetSettingBySettingType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSettingBySettingTypeRequest
        ''' <summary>
        ''' Settings can be looked up by type (sType) or by name (sName). Both lookups return
        ''' _SettingDataTable, the type UpdateSetting sends.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public sType As String
    End Class

    <MessageContract(WrapperName:="GetSettingBySettingTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSettingBySettingTypeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSettingBySettingTypeResult As dsCISecurity._SettingDataTable
    End Class

    <MessageContract(WrapperName:="GetSettingBySettingName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSettingBySettingNameRequest
        ''' <summary>
        ''' The name lookup also returns a table, so a caller reading one setting must check that it
        ''' holds a row.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public sName As String
    End Class

    <MessageContract(WrapperName:="GetSettingBySettingNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSettingBySettingNameResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSettingBySettingNameResult As dsCISecurity._SettingDataTable
    End Class

    <MessageContract(WrapperName:="UpdateSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateSettingRequest
        ''' <summary>
        ''' This member is named d_DT, where the other update requests use v_DT. The element name is
        ''' part of the contract, so renaming the field changes the element that is sent.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public d_DT As dsCISecurity._SettingDataTable
    End Class

    <MessageContract(WrapperName:="UpdateSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateSettingResponse
    End Class

    ''' <summary>
    ''' Get_UserSessions takes no parameters; its request is only the wrapper element.
    ''' </summary>
    <MessageContract(WrapperName:="Get_UserSessions", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Get_UserSessionsRequest
    End Class

    <MessageContract(WrapperName:="Get_UserSessionsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Get_UserSessionsResponse
        ''' <summary>
        ''' Sessions come back as an array of UserSecurityInfo rather than a DataTable. XmlArray
        ''' allows a nil array, and XmlArrayItem qualifies each item element with a data-contract
        ''' namespace different from the wrapper namespace, so the item type must serialize into
        ''' that namespace.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlArray(IsNullable:=true), XmlArrayItem([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")> Public Get_UserSessionsResult() As UserSecurityInfo
    End Class

    <MessageContract(WrapperName:="RemoveUserSessionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class RemoveUserSessionResponse
        ''' <summary>
        ''' Like the password-change result, this Boolean has no nullable marking and would read as
        ''' False if the element were missing.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public RemoveUserSessionResult As Boolean
    End Class

End Namespace
