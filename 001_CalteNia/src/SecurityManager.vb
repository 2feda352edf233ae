Imports System.Reflection
Imports System.Text
Imports System.Windows.Forms

''' <summary>
''' The signed-in user and the helpers of sign-in and form permissions.
''' </summary>
Public Class SecurityManager

    ''' <summary>Set by the start once FormLogin has signed the user in.</summary>
    Public Shared Property CurrentUser As RS_SettingService.dsCISecurity._UsersRow

    ''' <summary>
    ''' The AuthenticationString sent to SecurityService: "user|password" in UTF-8, base64.
    ''' </summary>
    Public Shared Function BuildAuthenticationString(ByVal user As String, ByVal password As String) As String
        Return Convert.ToBase64String(Encoding.UTF8.GetBytes(user & "|" & password))
    End Function

    ''' <summary>
    ''' Applies the signed-in user's permissions for this form: each row names a control or ribbon
    ''' item (qControlName, a field of the form), a property (PropertiesName) and its value
    ''' (PropertiesValue).
    ''' </summary>
    Public Shared Sub ApplyFormPermission(ByVal frm As Form)
        Const flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase
        Dim dt As DataTable = URServices.SecurityService.GetUserFormPermission(CurrentUser.qUserID, frm.Name)
        For Each r As DataRow In dt.Rows
            Dim name As String = CStr(r("qControlName"))
            Dim fld As FieldInfo = frm.GetType().GetField(name, flags)
            ' WithEvents fields are compiled as _Name behind a property Name.
            If fld Is Nothing Then fld = frm.GetType().GetField("_" & name, flags)
            If fld Is Nothing Then Continue For
            Dim target As Object = fld.GetValue(frm)
            Dim prop As PropertyInfo = If(target Is Nothing, Nothing, target.GetType().GetProperty(CStr(r("PropertiesName"))))
            If prop Is Nothing Then Continue For
            Dim value As String = CStr(r("PropertiesValue"))
            Dim b As Boolean
            If prop.PropertyType.IsEnum Then
                ' Visibility of ribbon items is an enum (Always/Never); permissions store True/False.
                If Boolean.TryParse(value, b) Then value = If(b, "Always", "Never")
                prop.SetValue(target, [Enum].Parse(prop.PropertyType, value, True))
            Else
                prop.SetValue(target, Convert.ChangeType(value, prop.PropertyType, Globalization.CultureInfo.InvariantCulture))
            End If
        Next
    End Sub

End Class
