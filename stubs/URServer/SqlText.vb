' Part of the stand-in for the application server (URServer): turns the few SQL Server idioms the
' client sends (TOP n, alias = expr, ISNULL, + joining strings, GETDATE(), INFORMATION_SCHEMA.TABLES,
' dd-MMM-yyyy and short (01/31/2026) date literals, the dbo. schema, a number compared with a string) into SQLite.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

Public NotInheritable Class SqlText

    Private Sub New()
    End Sub

    ''' <summary>Translates a whole statement or a WHERE/ORDER BY fragment.</summary>
    Public Shared Function Translate(ByVal sql As String) As String
        If String.IsNullOrEmpty(sql) Then Return sql
        Dim s As String = JoinStrings(sql)
        s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\bGETDATE\s*\(\s*\)", "datetime('now','localtime')", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\bINFORMATION_SCHEMA\.TABLES\b",
                          "(SELECT name AS TABLE_NAME, 'BASE TABLE' AS TABLE_TYPE FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%')",
                          RegexOptions.IgnoreCase)
        ' SQLite has no schemas: dbo.Table and [dbo].[Table] name the table itself.
        s = Regex.Replace(s, "(?<![\w.\]])\[?dbo\]?\.", "", RegexOptions.IgnoreCase)
        ' SQL Server compares a number with a string (1 = '1', 1 = @p0) as numbers; SQLite never finds them equal.
        s = Regex.Replace(s, "(?<![\w.@'])(\d+(?:\.\d+)?)\s*(=|<>|!=)\s*('(?:[^']|'')*'|@\w+)", "$1 $2 CAST($3 AS NUMERIC)")
        s = Regex.Replace(s, "('(?:[^']|'')*'|@\w+)\s*(=|<>|!=)\s*(\d+(?:\.\d+)?)(?![\w.])", "CAST($1 AS NUMERIC) $2 $3")
        ' Dates are stored as 'yyyy-MM-dd HH:mm:ss'; the client writes 'd-MMM-yyyy'.
        s = Regex.Replace(s, "'(\d{1,2}-[A-Za-z]{3}-\d{4})'",
                          Function(m)
                              Dim d As Date
                              If Date.TryParseExact(m.Groups(1).Value, "d-MMM-yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                                  Return "'" & d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
                              End If
                              Return m.Value
                          End Function)
        ' A date joined into the SQL as text comes in the client's short date form ('01/31/2026', time optional).
        s = Regex.Replace(s, "'(\d{1,2}/\d{1,2}/\d{4}(?: \d{1,2}:\d{2}(?::\d{2})?(?: ?[AP]M)?)?)'",
                          Function(m)
                              Dim d As Date
                              If Date.TryParse(m.Groups(1).Value, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then
                                  Return "'" & d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
                              End If
                              Return m.Value
                          End Function)
        Dim top As Match = Regex.Match(s, "^\s*SELECT\s+(DISTINCT\s+)?TOP\s*\(?\s*(\d+)\s*\)?\s+", RegexOptions.IgnoreCase)
        If top.Success Then
            s = "SELECT " & top.Groups(1).Value & s.Substring(top.Length) & " LIMIT " & top.Groups(2).Value
        End If
        Return s
    End Function

    ''' <summary>
    ''' A column list as the client gives it ("a|b|c" or "a, b"), each item translated; an item
    ''' "alias = expr" becomes "expr AS alias". Empty gives *.
    ''' </summary>
    Public Shared Function ColumnList(ByVal list As String) As String
        If String.IsNullOrWhiteSpace(list) Then Return "*"
        Dim items As List(Of String) = SplitTopLevel(list, If(list.Contains("|"), "|"c, ","c))
        Dim result As New List(Of String)
        For Each item As String In items
            Dim it As String = item.Trim()
            If it = "" Then Continue For
            Dim m As Match = Regex.Match(it, "^([A-Za-z_][A-Za-z0-9_]*)\s*=\s*(.+)$", RegexOptions.Singleline)
            If m.Success Then
                result.Add(Translate(m.Groups(2).Value) & " AS " & m.Groups(1).Value)
            Else
                result.Add(Translate(it))
            End If
        Next
        Return String.Join(", ", result)
    End Function

    ''' <summary>The bare column names of a column list (aliases included), for searching.</summary>
    Public Shared Function ColumnNames(ByVal list As String) As List(Of String)
        Dim names As New List(Of String)
        If String.IsNullOrWhiteSpace(list) Then Return names
        For Each item As String In SplitTopLevel(list, If(list.Contains("|"), "|"c, ","c))
            Dim m As Match = Regex.Match(item.Trim(), "^([A-Za-z_][A-Za-z0-9_]*\.)?([A-Za-z_][A-Za-z0-9_]*)$")
            If m.Success Then names.Add(item.Trim())
        Next
        Return names
    End Function

    ''' <summary>Splits on sep where it is outside quotes and parentheses.</summary>
    Public Shared Function SplitTopLevel(ByVal text As String, ByVal sep As Char) As List(Of String)
        Dim parts As New List(Of String)
        Dim depth As Integer = 0, inQuote As Boolean = False, start As Integer = 0
        For i As Integer = 0 To text.Length - 1
            Dim ch As Char = text(i)
            If ch = "'"c Then
                inQuote = Not inQuote
            ElseIf Not inQuote Then
                If ch = "("c Then depth += 1
                If ch = ")"c Then depth -= 1
                If ch = sep AndAlso depth = 0 Then
                    parts.Add(text.Substring(start, i - start))
                    start = i + 1
                End If
            End If
        Next
        parts.Add(text.Substring(start))
        Return parts
    End Function

    ''' <summary>A + that has a string literal on either side joins strings: it becomes ||.</summary>
    Private Shared Function JoinStrings(ByVal sql As String) As String
        Dim sb As New StringBuilder()
        Dim inQuote As Boolean = False
        For i As Integer = 0 To sql.Length - 1
            Dim ch As Char = sql(i)
            If ch = "'"c Then inQuote = Not inQuote
            If ch = "+"c AndAlso Not inQuote AndAlso (PrevChar(sql, i) = "'"c OrElse NextChar(sql, i) = "'"c) Then
                sb.Append("||")
            Else
                sb.Append(ch)
            End If
        Next
        Return sb.ToString()
    End Function

    Private Shared Function PrevChar(ByVal s As String, ByVal i As Integer) As Char
        For j As Integer = i - 1 To 0 Step -1
            If Not Char.IsWhiteSpace(s(j)) Then Return s(j)
        Next
        Return " "c
    End Function

    Private Shared Function NextChar(ByVal s As String, ByVal i As Integer) As Char
        For j As Integer = i + 1 To s.Length - 1
            If Not Char.IsWhiteSpace(s(j)) Then Return s(j)
        Next
        Return " "c
    End Function

End Class
