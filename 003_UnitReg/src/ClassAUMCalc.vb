''' <summary>
''' Public class that holds only a private agent string and a private date.
''' </summary>
Public Class ClassAUMCalc

    Private sAgent As String
    Private dtdate As Date

End Class
