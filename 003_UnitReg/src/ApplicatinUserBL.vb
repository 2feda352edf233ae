''' <summary>
''' Declares a class that has no members, state or behaviour.
''' </summary>
Public Class ApplicatinUserBL

End Class
