Imports System.Globalization
Imports System.Threading
Imports Xunit

' Rules of the shared helpers that the screens rest on.
Public Class CoreTests
    ''' <summary>
    ''' GetMessage takes a message type and an argument. The test passes only if "Fund Code" lands
    ''' in the returned text and no "{0}" placeholder is left unfilled.
    ''' </summary>
    <Fact>
    Public Sub GetMessageFillsItsPlaceholders()
        Dim text As String = ValmeLor.FendarenMsg.GetMessage(ValmeLor.FendarenMsg.MessageType.ValidationTextNotEnteredFor, "Fund Code")
        Assert.Contains("Fund Code", text)
        Assert.DoesNotContain("{0}", text)
    End Sub

    <Fact>
    Public Sub MonthCloseDateRollsOverTheYearAndFitsShortMonths()
        ' The thread's culture is saved here and restored in the Finally block, so the culture
        ' changes below never leak into later tests on the same thread.
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo(ValmeLor.MdlGlobal.g_DefaultLocalization)
        Try
            ' With closing day 31 the day is fitted to each month's length. 15 Dec 2024 forward
            ' one month gives 31 Jan 2025, across the year. 15 Jan 2024 back one gives 31 Dec
            ' 2023. 10 Mar 2024 back one gives 29 Feb 2024, because February 2024 has only 29
            ' days.
            UnitReg.MdlGlobalVariable.g_MonthClosingDay = 31
            Assert.Equal(#1/31/2025#, UnitReg.ClassCommonFunction.GetLastOrNextMonthCloseDate(#12/15/2024#, 1))
            Assert.Equal(#12/31/2023#, UnitReg.ClassCommonFunction.GetLastOrNextMonthCloseDate(#1/15/2024#, -1))
            Assert.Equal(#2/29/2024#, UnitReg.ClassCommonFunction.GetLastOrNextMonthCloseDate(#3/10/2024#, -1))
            ' A machine that writes the month first (US settings) gets the same dates.
            Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
            ' Day 5 makes the expected 5 January different from 1 May, so reading day and month in
            ' swapped order would fail this assertion.
            UnitReg.MdlGlobalVariable.g_MonthClosingDay = 5
            Assert.Equal(#1/5/2025#, UnitReg.ClassCommonFunction.GetLastOrNextMonthCloseDate(#12/15/2024#, 1))
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub ConvertStrToDateReadsDayMonthNameYear()
        ' The text is read as day, month name and year. The VB literal is month/day/year, so both
        ' sides here are 1 January 3000.
        Assert.Equal(#1/1/3000#, ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000"))
    End Sub
End Class
