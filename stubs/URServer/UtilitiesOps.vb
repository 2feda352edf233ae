' Part of the stand-in for the application server (URServer): UtilitiesService operations with
' rules of their own: the company's global row, the server clock, settings, and the operations that
' carry table names, column lists, criteria or SQL, run on the store (SqlText translates them).
Imports System.Text.RegularExpressions

Partial Public Module UtilitiesOps

    Public Function G_dtSysNow(ByVal c As OpCall) As Object
        Return Now
    End Function

    Public Function GetGlobalCalsavo(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "qCompanyID = @p0 COLLATE NOCASE", c.Str("v_ComID"))
    End Function

    Public Function GlobalData(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), Nothing)
    End Function

    Public Function UseFendarenServerAuthentication(ByVal c As OpCall) As Object
        Dim v As Boolean
        Return Boolean.TryParse(SecurityOps.Setting("UseFendarenServerAuthentication"), v) AndAlso v
    End Function

    Public Function GetCompanySetting(ByVal c As OpCall) As Object
        Return SecurityOps.Setting(c.Str("v_strSettingName"))
    End Function

    Public Function GetALLColDT(ByVal c As OpCall) As Object
        Return Lookup(c, True)
    End Function

    Public Function GetLookUpData(ByVal c As OpCall) As Object
        Return Lookup(c)
    End Function

    ''' <summary>
    ''' SELECT columns FROM table: v_sColumnsList ("a|b" or "a, b"; empty = all; GetALLColDT gives
    ''' all columns and searches the listed ones), v_sTableName (a table or a join), v_sKey searched
    ''' (LIKE) in the columns v_sFilterBy names (default: the listed columns), v_sCriteria added to
    ''' the WHERE, v_sOrderBy the order.
    ''' </summary>
    Private Function Lookup(ByVal c As OpCall, Optional ByVal allColumns As Boolean = False) As DataTable
        Dim sql As String = "SELECT " & If(allColumns, "*", SqlText.ColumnList(c.Str("v_sColumnsList"))) & " FROM " & SqlText.Translate(c.Str("v_sTableName"))
        Dim where As New List(Of String)
        Dim values As New List(Of Object)
        If c.Str("v_sKey").Trim() <> "" Then
            Dim cols As List(Of String) = If(c.Str("v_sFilterBy").Trim() <> "", SqlText.ColumnNames(c.Str("v_sFilterBy")), SqlText.ColumnNames(c.Str("v_sColumnsList")))
            If cols.Count = 0 Then cols = Store.Columns(c.Str("v_sTableName").Trim())
            If cols.Count > 0 Then
                where.Add("(" & String.Join(" OR ", cols.Select(Function(n) "CAST(" & n & " AS TEXT) LIKE '%' || @p0 || '%'")) & ")")
                values.Add(c.Str("v_sKey").Trim())
            End If
        End If
        If c.Str("v_sCriteria").Trim() <> "" Then where.Add("(" & SqlText.Translate(c.Str("v_sCriteria")) & ")")
        If where.Count > 0 Then sql &= " WHERE " & String.Join(" AND ", where)
        If c.Str("v_sOrderBy").Trim() <> "" Then sql &= " ORDER BY " & SqlText.Translate(c.Str("v_sOrderBy"))
        Return Store.Query(CType(c.NewResult(), DataTable), SqlText.Translate(sql), values.ToArray(), True)
    End Function

    ''' <summary>DELETE FROM v_sTableName WHERE v_sCol = v_skey [AND v_sCriteria].</summary>
    Public Function DeleteTableRow(ByVal c As OpCall) As Object
        Dim table As String = c.Str("v_sTableName").Trim()
        Dim col As String = c.Str("v_sCol").Trim()
        If Not Store.HasTable(table) OrElse Not Store.Columns(table).Contains(col, StringComparer.OrdinalIgnoreCase) Then
            Throw Rule("No column " & col & " in table " & table)
        End If
        Dim sql As String = "DELETE FROM " & Store.Q(table) & " WHERE " & Store.Q(col) & " = @p0"
        If c.Str("v_sCriteria").Trim() <> "" Then sql &= " AND (" & SqlText.Translate(c.Str("v_sCriteria")) & ")"
        Return Store.Execute(sql, c.Str("v_skey"))
    End Function

    ''' <summary>The v_Field of the v_Table row whose v_PKey is v_KeyRecord [AND v_ExtraCondition].</summary>
    Public Function GetDesc(ByVal c As OpCall) As Object
        Dim sql As String = "SELECT " & SqlText.ColumnList(c.Str("v_Field")) & " FROM " & SqlText.Translate(c.Str("v_Table")) & " WHERE " & SqlText.Translate(c.Str("v_PKey") & " = @p0")
        If c.Str("v_ExtraCondition").Trim() <> "" Then sql &= " AND (" & SqlText.Translate(c.Str("v_ExtraCondition")) & ")"
        Dim v As Object = Store.Scalar(sql & " LIMIT 1", c.Str("v_KeyRecord"))
        Return If(v Is Nothing OrElse IsDBNull(v), "", CStr(v))
    End Function

    ''' <summary>Runs the client's SQL on the store; a failure comes back in v_sErrMsg.</summary>
    Public Function RunSQL(ByVal c As OpCall) As Object
        Dim ds As New DataSet()
        Try
            Dim sql As String = SqlText.Translate(c.Str("v_SQL"))
            If Regex.IsMatch(sql, "^\s*(SELECT|WITH|PRAGMA)\b", RegexOptions.IgnoreCase) Then
                ds.Tables.Add(Store.Query(New DataTable("Table"), sql))
            Else
                Store.Execute(sql)
            End If
            c.SetOut("v_sErrMsg", "")
        Catch ex As Exception
            c.SetOut("v_sErrMsg", ex.Message)
        End Try
        Return ds
    End Function

    ''' <summary>The rate (g_dGSTRate) or fixed amount (g_dGSTFixAmt) of a tax code in force on a date.</summary>
    Public Function g_dGSTRate(ByVal c As OpCall) As Object
        Return TaxValue(c, "Rate")
    End Function

    Public Function g_dGSTFixAmt(ByVal c As OpCall) As Object
        Return TaxValue(c, "Fix")
    End Function

    Private Function TaxValue(ByVal c As OpCall, ByVal column As String) As Double
        Dim v As Object = Store.Scalar("SELECT " & column & " FROM aaAAATaxRateCalsavo WHERE qTaxCode = @p0 COLLATE NOCASE AND EffectiveDate <= @p1 ORDER BY EffectiveDate DESC LIMIT 1",
                                      c.Str("v_sTaxCode"), CDate(c.Arg("v_dtDate")))
        Return If(v Is Nothing OrElse IsDBNull(v), 0, CDbl(v))
    End Function

    ''' <summary>The business date moved by v_iRange working days.</summary>
    Public Function GetBizDate(ByVal c As OpCall) As Object
        Dim biz As Object = Store.Scalar("SELECT BizDate FROM GlobalCalsavo LIMIT 1")
        Return MoveWorkingDays(If(biz Is Nothing OrElse IsDBNull(biz), Today, CDate(biz)), CInt(c.Arg("v_iRange")), False)
    End Function

    ''' <summary>v_dtDate moved by v_iInterval working days (0: the date, or the next working day).</summary>
    Public Function GetWeekDay(ByVal c As OpCall) As Object
        Dim include As Boolean
        Boolean.TryParse(c.Str("v_bIncludeHoliday"), include)
        Return MoveWorkingDays(CDate(c.Arg("v_dtDate")), CInt(c.Arg("v_iInterval")), include)
    End Function

    ''' <summary>
    ''' Working days skip weekends when the company's SkipWeekendHoliday is set, and the stored
    ''' holidays unless includeHoliday.
    ''' </summary>
    Private Function MoveWorkingDays(ByVal d As Date, ByVal days As Integer, ByVal includeHoliday As Boolean) As Date
        Dim skip As Object = Store.Scalar("SELECT SkipWeekendHoliday FROM GlobalCalsavo LIMIT 1")
        Dim skipWeekend As Boolean = skip IsNot Nothing AndAlso Not IsDBNull(skip) AndAlso CBool(skip)
        Dim isWorking As Func(Of Date, Boolean) =
            Function(x)
                If skipWeekend AndAlso (x.DayOfWeek = DayOfWeek.Saturday OrElse x.DayOfWeek = DayOfWeek.Sunday) Then Return False
                If includeHoliday Then Return True
                Return CLng(Store.Scalar("SELECT (SELECT COUNT(*) FROM aaAAAHolidayCalsavo WHERE HolidayDate = @p0) + (SELECT COUNT(*) FROM aaAAACommonHolidayCalsavo WHERE ComHolidayDate = @p0)", x.Date)) = 0
            End Function
        d = d.Date
        If days = 0 Then
            While Not isWorking(d)
                d = d.AddDays(1)
            End While
            Return d
        End If
        Dim stepDays As Integer = Math.Sign(days)
        For i As Integer = 1 To Math.Abs(days)
            d = d.AddDays(stepDays)
            While Not isWorking(d)
                d = d.AddDays(stepDays)
            End While
        Next
        Return d
    End Function

    ''' <summary>Month end: records the closing date (ClosingDateHst) and the company's CloseDate and sequence.</summary>
    Public Function UpdateEOMGloablData(ByVal c As OpCall) As Object
        Dim d As Date = CDate(c.Arg("v_dtCloseDate")).Date
        Store.Execute("UPDATE GlobalCalsavo SET CloseDate = @p0, CurrCloseSequence = @p1", d, CInt(c.Arg("v_iSeq")))
        Store.Execute("INSERT OR IGNORE INTO ClosingDateHst (ClosingDate) VALUES (@p0)", d)
        Return Nothing
    End Function

    ''' <summary>An empty table with the stored table's columns.</summary>
    Public Function CreateDataTableByTableName(ByVal c As OpCall) As Object
        Dim table As String = c.Str("tableName").Trim()
        If Not Store.HasTable(table) Then Throw Rule("No table " & table)
        Return Store.Query(New DataTable(table), "SELECT * FROM " & Store.Q(table) & " WHERE 1 = 0")
    End Function

    ''' <summary>
    ''' The next number of the running-number prefix ModCode (aaAAARunningNoPrefCalsavo): CurRunNo + 1,
    ''' restarting at 1 in a new year (ResetByYear) or month (ResetByMth) of the business date;
    ''' written as prefix, separator, the year's last NoOfYear digits, the month when it resets
    ''' monthly, and the number padded to RunNoLength.
    ''' </summary>
    Public Function FendarenRunningNo(ByVal c As OpCall) As Object
        Dim prefix As String = c.Str("ModCode")
        Dim rows As DataTable = Store.Query(New DataTable(), "SELECT * FROM aaAAARunningNoPrefCalsavo WHERE qPrefix = @p0 COLLATE NOCASE", prefix)
        If rows.Rows.Count = 0 Then Throw Rule("No running number is set up for " & prefix)
        Dim r As DataRow = rows.Rows(0)
        Dim biz As Object = Store.Scalar("SELECT BizDate FROM GlobalCalsavo LIMIT 1")
        Dim d As Date = If(biz Is Nothing OrElse IsDBNull(biz), Today, CDate(biz))
        Dim num As Integer = CInt(Val(r("CurRunNo").ToString())) + 1
        If (Flag(r, "ResetByYear") AndAlso CInt(Val(r("FinYear").ToString())) <> d.Year) OrElse
           (Flag(r, "ResetByMth") AndAlso CInt(Val(r("FinMth").ToString())) <> d.Month) Then num = 1
        Store.Execute("UPDATE aaAAARunningNoPrefCalsavo SET CurRunNo = @p0, FinYear = @p1, FinMth = @p2 WHERE qPrefix = @p3", num, d.Year, d.Month, r("qPrefix"))
        Dim years As Integer = CInt(Val(r("NoOfYear").ToString()))
        Return CStr(r("qPrefix")) & r("PrefixSep").ToString() & If(years > 0, Right(d.Year.ToString(), years), "") &
               If(Flag(r, "ResetByMth"), d.Month.ToString("00"), "") & num.ToString(New String("0"c, Math.Max(1, CInt(Val(r("RunNoLength").ToString())))))
    End Function

    Private Function Flag(ByVal r As DataRow, ByVal column As String) As Boolean
        Dim b As Boolean
        Return r.Table.Columns.Contains(column) AndAlso Not IsDBNull(r(column)) AndAlso (Val(r(column).ToString()) <> 0 OrElse (Boolean.TryParse(r(column).ToString(), b) AndAlso b))
    End Function

    ''' <summary>The stored closing dates up to v_dtDate, latest first.</summary>
    Public Function GetPrevClosingDateHst(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "ClosingDate <= @p0 ORDER BY ClosingDate DESC", CDate(c.Arg("v_dtDate")))
    End Function

    Public Function GetProcessSequecebyRootScript(ByVal c As OpCall) As Object
        Dim roots As String() = c.Str("v_sRootScript").Split("|"c)
        Return Store.Fill(CType(c.NewResult(), DataTable),
                          "RootScript IN (" & String.Join(", ", roots.Select(Function(r, i) "@p" & i)) & ") AND Sequence > 0 ORDER BY Sequence", roots)
    End Function

    ''' <summary>
    ''' The last month-end closing date before v_dtDate: the latest stored ClosingDateHst, else the
    ''' company's month closing day (MthEndCloseDay) in the month before.
    ''' </summary>
    Public Function GetLastMthCloseDate(ByVal c As OpCall) As Object
        Dim d As Date = CDate(c.Arg("v_dtDate"))
        Dim v As Object = Store.Scalar("SELECT MAX(ClosingDate) FROM ClosingDateHst WHERE ClosingDate < @p0", d.Date)
        If v IsNot Nothing AndAlso Not IsDBNull(v) Then Return CDate(v)
        Dim day As Object = Store.Scalar("SELECT MthEndCloseDay FROM GlobalCalsavo LIMIT 1")
        Dim prev As Date = d.AddMonths(-1)
        Dim closeDay As Integer = If(day Is Nothing OrElse IsDBNull(day), Date.DaysInMonth(prev.Year, prev.Month), CInt(day))
        Return New Date(prev.Year, prev.Month, Math.Min(closeDay, Date.DaysInMonth(prev.Year, prev.Month)))
    End Function

End Module

Partial Public Module GeneralOps

    ''' <summary>The report definitions of a group; "AllReports" gives every one.</summary>
    Public Function GetReportTreeView(ByVal c As OpCall) As Object
        Dim grp As String = c.Str("v_sRepGrp")
        If grp.Equals("AllReports", StringComparison.OrdinalIgnoreCase) Then Return Store.Fill(CType(c.NewResult(), DataTable), "1 = 1 ORDER BY qRepGrp, qRepID")
        Return Store.Fill(CType(c.NewResult(), DataTable), "qRepGrp = @p0 COLLATE NOCASE ORDER BY qRepID", grp)
    End Function

    ''' <summary>
    ''' The report definitions of a type that the user's roles allow (RoleReportPermission): "Crystal
    ''' Report" those whose file is a Crystal report (.rpt), "Excel Report" those whose file is a workbook.
    ''' </summary>
    Public Function RoleReportPermission_GetByUser(ByVal c As OpCall) As Object
        Dim files As String = If(c.Str("ReportType").StartsWith("Excel", StringComparison.OrdinalIgnoreCase),
                                 "(W.RptPath LIKE '%.xls' OR W.RptPath LIKE '%.xlsx' OR W.RptPath LIKE '%.xlsm')", "W.RptPath LIKE '%.rpt'")
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT W.* FROM ReportWizardCalsavo W WHERE " & files & " AND W.qRepID IN (SELECT P.qRepId FROM RoleReportPermission P " &
            "INNER JOIN UserRole UR ON UR.qRole = P.qRole WHERE UR.qUserID = @p0 COLLATE NOCASE AND P.IsAllowed = 1) ORDER BY W.qRepID",
            c.Str("UserId"))
    End Function

    Public Function GetLastMonthCloseDate(ByVal c As OpCall) As Object
        Return UtilitiesOps.GetLastMthCloseDate(c)
    End Function

End Module

Partial Public Module AgentOps

    Public Function DeleteAgentCommCategory(ByVal c As OpCall) As Object
        Return Store.Execute("DELETE FROM AgentComCategoryCalsavo WHERE qAgentComCategory = @p0", c.Str("v_sAgentComm"))
    End Function

End Module
