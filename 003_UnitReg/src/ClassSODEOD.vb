''' <summary>
''' No members are declared, so this class holds no state.
''' </summary>
Public Class ClassSODEOD

End Class
