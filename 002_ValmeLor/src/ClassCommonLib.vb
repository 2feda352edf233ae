Imports System.Globalization

''' <summary>
''' Common conversions shared by the program's screens.
''' </summary>
Public Module ClassCommonLib

    ''' <summary>
    ''' Converts a date written as day-month name-year (e.g. "1-Jan-3000") into a Date, whatever
    ''' the current culture.
    ''' </summary>
    Public Function ConvertStrToDate(ByVal sDate As String) As Date
        Return Date.ParseExact(sDate.Trim(), {"d-MMM-yyyy", "dd-MMM-yyyy", "d-MMMM-yyyy"}, CultureInfo.InvariantCulture, DateTimeStyles.None)
    End Function

End Module
