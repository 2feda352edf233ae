''' <summary>
''' Plain data holder whose settable properties carry an item's qItemId, name, ParentId, checked
''' flag and sub-folder flag.
''' </summary>
Public Class PagePermissionModel

    Public Property qItemId As String
    Public Property ItemName As String
    Public Property ParentId As String
    Public Property IsChecked As Boolean
    Public Property IsSubFolder As Boolean

End Class
