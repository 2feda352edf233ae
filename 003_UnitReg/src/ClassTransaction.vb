''' <summary>
''' Empty body: the class defines no fields, properties or methods.
''' </summary>
Public Class ClassTransaction

End Class
