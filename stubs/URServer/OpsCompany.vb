' Part of the stand-in for the application server (URServer): the operations of the company,
' codes and settings screens that the generic rule cannot answer: holidays by country, state and
' date (common holidays are stored by country and day-month "ddMM", every year), and the order of
' the batch scripts of each root script (Sequence runs through all roots; 0 = not selected).

Partial Public Module UtilitiesOps

    Private Function DayMonth(ByVal d As Date) As String
        Return d.ToString("ddMM", Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Function GetCommonHoliday(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "qCountryID = @p0 COLLATE NOCASE ORDER BY ComHolidayDate", c.Str("v_CountryID"))
    End Function

    Public Function GetSingleCommonHoliday(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "qCountryID = @p0 COLLATE NOCASE AND ComHolidayDate = @p1", c.Str("v_CountryID"), DayMonth(CDate(c.Arg("v_Date"))))
    End Function

    Public Function AddCommonHoliday(ByVal c As OpCall) As Object
        Store.Execute("INSERT INTO aaAAACommonHolidayCalsavo (qCountryID, ComHolidayDate, ComHolidayDesc, KeyInDate, KeyInBy) VALUES (@p0, @p1, @p2, @p3, @p4)",
                      c.Str("v_CountryID"), DayMonth(CDate(c.Arg("v_HolidayDate"))), c.Str("v_Description"), Now, Nothing)
        Return Nothing
    End Function

    Public Function DeleteCommonHoliday(ByVal c As OpCall) As Object
        Store.Execute("DELETE FROM aaAAACommonHolidayCalsavo WHERE qCountryID = @p0 COLLATE NOCASE AND ComHolidayDate = @p1", c.Str("v_CountryID"), DayMonth(CDate(c.Arg("v_HolidayDate"))))
        Return Nothing
    End Function

    ''' <summary>The public holidays of a country and state in the year v_Year.</summary>
    Public Function GetHoliday(ByVal c As OpCall) As Object
        Dim y As Integer = CInt(c.Arg("v_Year"))
        Return Store.Fill(CType(c.NewResult(), DataTable), "qCountryID = @p0 COLLATE NOCASE AND qStateID = @p1 COLLATE NOCASE AND HolidayDate >= @p2 AND HolidayDate < @p3 ORDER BY HolidayDate",
                          c.Str("v_CountryID"), c.Str("v_StateID"), New Date(y, 1, 1), New Date(y + 1, 1, 1))
    End Function

    Public Function GetSingleHoliday(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "qCountryID = @p0 COLLATE NOCASE AND qStateID = @p1 COLLATE NOCASE AND HolidayDate = @p2",
                          c.Str("v_CountryID"), c.Str("v_StateID"), CDate(c.Arg("v_Date")).Date)
    End Function

    Public Function AddPublicHoliday(ByVal c As OpCall) As Object
        Store.Execute("INSERT INTO aaAAAHolidayCalsavo (qCountryID, qStateID, HolidayDate, HolidayDesc, KeyInDate, KeyInBy) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                      c.Str("v_CountryID"), c.Str("v_StateID"), CDate(c.Arg("v_HolidayDate")).Date, c.Str("v_Description"), Now, Nothing)
        Return Nothing
    End Function

    Public Function DeletePublicHoliday(ByVal c As OpCall) As Object
        Store.Execute("DELETE FROM aaAAAHolidayCalsavo WHERE qCountryID = @p0 COLLATE NOCASE AND qStateID = @p1 COLLATE NOCASE AND HolidayDate = @p2",
                      c.Str("v_CountryID"), c.Str("v_StateID"), CDate(c.Arg("v_HolidayDate")).Date)
        Return Nothing
    End Function

    ''' <summary>The scripts of a root that are not in its sequence.</summary>
    Public Function GetNonSelectedScriptByRootScript(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "RootScript = @p0 COLLATE NOCASE AND (Sequence IS NULL OR Sequence <= 0) ORDER BY qScriptID", c.Str("v_sRootScript"))
    End Function

    ''' <summary>All scripts of a root: those in the sequence in their order, then the others.</summary>
    Public Function GetAllProcessSequecebyRootScript(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "RootScript = @p0 COLLATE NOCASE ORDER BY CASE WHEN Sequence > 0 THEN 0 ELSE 1 END, Sequence, qScriptID", c.Str("v_sRootScript"))
    End Function

    ''' <summary>
    ''' The scripts sent (their order: Sequence) become the sequence of root v_sProcessTypeID, in
    ''' the place of its old one among the other roots; the root's other scripts leave it, and all
    ''' selected scripts are numbered again from 1.
    ''' </summary>
    Public Function UpdateProcessSequenceCalsavo(ByVal c As OpCall) As Object
        Dim root As String = c.Str("v_sProcessTypeID")
        Dim sent As List(Of String) = c.Table().Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).
            OrderBy(Function(r) CInt(Val(r("Sequence").ToString()))).Select(Function(r) CStr(r("qScriptID"))).ToList()
        Dim order As New List(Of String)
        Dim placed As Boolean = False
        For Each r As DataRow In Store.Query(New DataTable(), "SELECT qScriptID, RootScript FROM ProcessSequenceCalsavo WHERE Sequence > 0 ORDER BY Sequence").Rows
            If Not String.Equals(CStr(r("RootScript")), root, StringComparison.OrdinalIgnoreCase) Then
                order.Add(CStr(r("qScriptID")))
            ElseIf Not placed Then
                order.AddRange(sent)
                placed = True
            End If
        Next
        If Not placed Then order.AddRange(sent)
        Store.Execute("UPDATE ProcessSequenceCalsavo SET Sequence = 0 WHERE RootScript = @p0 COLLATE NOCASE", root)
        For i As Integer = 0 To order.Count - 1
            Store.Execute("UPDATE ProcessSequenceCalsavo SET Sequence = @p0 WHERE qScriptID = @p1", i + 1, order(i))
        Next
        Return True
    End Function

End Module

Partial Public Module GeneralOps

    Public Function GetCounterPartybyCPCode(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "qCPCode = @p0 COLLATE NOCASE", c.Str("v_sCPCode"))
    End Function

End Module
