''' <summary>
''' Shared helpers that compute a month-closing date one month before or after a given date from the
''' global closing day, and that pick a default date of either system time or business date.
''' </summary>
Public Class ClassCommonFunction

    Public Declare Function GetWindowThreadProcessId Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer

    Public Shared Function GetRate() As Double
        GetRate = 0
    End Function

    Public Shared Function GetLastOrNextMonthCloseDate(ByVal v_dtDate As Date, ByVal v_iLastNext As Integer) As Date
        Dim v_iMonth As Integer
        Dim v_iYear As Integer
        Dim v_iMaxDay As Integer
        ' v_iLastNext is expected to be -1 or +1. For example, December plus 1 gives 13, which is
        ' rolled to January of the next year.
        v_iMonth = v_dtDate.Month + v_iLastNext
        v_iYear = v_dtDate.Year
        If v_iMonth > 13 Then
            Throw New Exception("Only allow +- one month")
        End If

        If v_iMonth = 13 Then
            v_iMonth = 1
            v_iYear += 1
        ElseIf v_iMonth = 0 Then
            v_iMonth = 12
            v_iYear -= 1
        End If
        ' Clamps the closing day to the month's length, so a closing day of 31 in a 30-day month
        ' gives the 30th.
        v_iMaxDay = DateTime.DaysInMonth(v_iYear, v_iMonth)
        If g_MonthClosingDay > v_iMaxDay Then
            GetLastOrNextMonthCloseDate = New Date(v_iYear, v_iMonth, v_iMaxDay)
        Else
            GetLastOrNextMonthCloseDate = New Date(v_iYear, v_iMonth, CInt(g_MonthClosingDay))
        End If
    End Function

    Public Shared Function GetDateDefaultVal(ByVal v_sDateStr As String) As Date
        Dim v_dtVariable As Date

        v_dtVariable = CalteNia.URServices.UtilitiesService.G_dtSysNow()
        ' The match is case-insensitive, and any other string keeps the system time.
        Select Case UCase(v_sDateStr)
            Case "CHKBIZDT"
                v_dtVariable = g_dtBizDate
        End Select
        Return v_dtVariable
    End Function
End Class
