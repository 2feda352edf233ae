Imports CalteNia

' The listing screens of users, roles and permissions (UcHomeCALSAVOListing): each names its table,
' the columns it shows (key first) and the dialog that adds or edits a record.

Public Class UcHomeCALSAVOUserManagement
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' The table name _Users starts with an underscore and goes unchanged to GetALLColDT and
        ' DeleteTableRow; qUserID is the key that Edit and Delete use.
        MyBase.New("User Management", "_Users", "qUserID|FirstName|LastName|JobTitle|Email|LastLogin|LastKeyInDate|LastKeyInBy", "User ID|First Name|Last Name|Job Title|Email|Last Login|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOUserManagement
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOUserManagement).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeCALSAVORoleManagement
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' The header has no " CALSAVO", so the description reads "Role Management Details
        ' Maintenance Screen".
        MyBase.New("Role Management", "Role", "qRole|Title|LastKeyInDate|LastKeyInBy", "Role|Title|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVORoleManagement
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVORoleManagement).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeCALSAVOPermission
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' Rows are keyed by qControlName alone, so Delete passes only the control name to
        ' DeleteTableRow, and setCode gets only that name.
        MyBase.New("Permission Management", "Permission", "qControlName|ControlDescription|Winform|PropertiesName|PropertiesValue|LastKeyInDate|LastKeyInBy", "Control Name|Description|Winform|Property|Value|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOPermission
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOPermission).setCode(CStr(v_Row(m_Key)))
    End Function
End Class
