' Part of the stand-in for the application server (URServer): finds the handler of an operation.
' A service's own module (SecurityOps, SettingOps, UtilitiesOps, ...) answers the operations that
' need their own rule; the rest go to the generic rule: Get…[by…] reads the result's table filtered
' by the request's values (fields its typed table requires and the row leaves empty: blank), Update…/Save…/Add… applies the rows sent, Delete… deletes the rows the
' request's values name. An operation neither can answer comes back as a fault naming it.
Imports System.Reflection
Imports System.Text.RegularExpressions

Public Module Handlers

    Private ReadOnly _modules As New Dictionary(Of String, Type) From {
        {"SecurityService", GetType(SecurityOps)},
        {"SettingService", GetType(SettingOps)},
        {"UtilitiesService", GetType(UtilitiesOps)},
        {"GeneralService", GetType(GeneralOps)},
        {"AgentService", GetType(AgentOps)},
        {"AccountService", GetType(AccountOps)},
        {"TransactionService", GetType(TransactionOps)},
        {"ProcessingService", GetType(ProcessingOps)},
        {"ReportingService", GetType(ReportingOps)}}

    Public Function Run(ByVal c As OpCall) As Object
        Dim holder As Type = Nothing
        If _modules.TryGetValue(c.Service, holder) Then
            Dim m As MethodInfo = holder.GetMethod(c.Op, BindingFlags.Public Or BindingFlags.Static, Nothing, {GetType(OpCall)}, Nothing)
            If m IsNot Nothing Then Return m.Invoke(Nothing, {c})
        End If
        Return Generic(c)
    End Function

    Private Function Generic(ByVal c As OpCall) As Object
        Dim sent As DataTable = c.Table()
        If sent IsNot Nothing AndAlso Regex.IsMatch(c.Op, "^(Update|Save|Add|Insert)", RegexOptions.IgnoreCase) Then
            Dim n As Integer = ApplyRows(sent)
            Return ResultOf(c, n, sent)
        End If
        Dim resultType As Type = c.ResultType()
        If c.Op.StartsWith("Get", StringComparison.OrdinalIgnoreCase) AndAlso Not Regex.IsMatch(c.Op, "Prev|Last|Latest|Between|Before|After|Top|Range|Active|Sum|(?<!Ac)Count|Total|FilterOut|Not|Exclud", RegexOptions.IgnoreCase) AndAlso resultType IsNot Nothing AndAlso GetType(DataTable).IsAssignableFrom(resultType) Then
            Dim dt As DataTable = CType(c.NewResult(), DataTable)
            If Store.HasTable(dt.TableName) Then
                Dim where As String = Nothing
                Dim values As List(Of Object) = Nothing
                If MatchArgs(c, dt.TableName, where, values) Then Return TransactionOps.QueryFull(c, "SELECT * FROM " & Store.Q(dt.TableName) & If(where = "", "", " WHERE " & where), values.ToArray())
            End If
        End If
        If c.Op.StartsWith("Delete", StringComparison.OrdinalIgnoreCase) Then
            Dim table As String = Regex.Replace(c.Op.Substring(6), "(by|By).*$", "")
            Dim name As String = Store.TableNames().FirstOrDefault(Function(t) t.Equals(table, StringComparison.OrdinalIgnoreCase) OrElse t.Equals(table & "Calsavo", StringComparison.OrdinalIgnoreCase))
            Dim where As String = Nothing
            Dim values As List(Of Object) = Nothing
            If name IsNot Nothing AndAlso c.ArgNames.Count > 0 AndAlso MatchArgs(c, name, where, values) Then
                Return ResultOf(c, Store.Execute("DELETE FROM " & Store.Q(name) & " WHERE " & where, values.ToArray()), Nothing)
            End If
        End If
        Throw New NotSupportedException("The stand-in server does not answer " & c.Service & "." & c.Op)
    End Function

    ''' <summary>What an update answers: the table sent (now unchanged), True, or the count.</summary>
    Private Function ResultOf(ByVal c As OpCall, ByVal count As Integer, ByVal sent As DataTable) As Object
        Dim t As Type = c.ResultType()
        If t Is Nothing Then Return Nothing
        If sent IsNot Nothing AndAlso t.IsInstanceOfType(sent) Then
            sent.AcceptChanges()
            Return sent
        End If
        If t Is GetType(Boolean) Then Return True
        If t Is GetType(String) Then Return ""
        If t.IsPrimitive Then Return count
        Return Nothing
    End Function

    ''' <summary>
    ''' Applies the rows sent; the server sets the audit dates the client leaves empty (KeyInDate,
    ''' LastKeyInDate, CreatedDate).
    ''' </summary>
    Public Function ApplyRows(ByVal dt As DataTable) As Integer
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Added AndAlso r.RowState <> DataRowState.Modified Then Continue For
            For Each name As String In {"KeyInDate", "LastKeyInDate", "CreatedDate"}
                If dt.Columns.Contains(name) AndAlso dt.Columns(name).DataType Is GetType(Date) AndAlso IsDBNull(r(name)) Then
                    If name <> "CreatedDate" OrElse r.RowState = DataRowState.Added Then r(name) = Now
                End If
            Next
        Next
        Return Store.Apply(dt)
    End Function

    ''' <summary>
    ''' Maps each value of the request to a column of the table (v_sUserId → qUserID, sName → S_Name,
    ''' v_dtDate → Date ...) and builds the WHERE text. False when a value has no column.
    ''' </summary>
    Public Function MatchArgs(ByVal c As OpCall, ByVal table As String, ByRef where As String, ByRef values As List(Of Object)) As Boolean
        Dim parts As New List(Of String)
        values = New List(Of Object)
        For Each n As String In c.ArgNames
            Dim v As Object = c.Arg(n)
            If v IsNot Nothing AndAlso Not (TypeOf v Is String OrElse v.GetType().IsPrimitive OrElse TypeOf v Is Date OrElse TypeOf v Is Decimal) Then Return False
            Dim col As String = Nothing
            ' One value: the operation's name says first what it is (GetBankAccountsdfbyBankAcc: qBankAccount).
            Dim byName As Match = Regex.Match(c.Op, "[Bb]y([A-Za-z_]{3,})$")
            If c.ArgNames.Count = 1 AndAlso byName.Success Then col = KeyColumnFor(table, byName.Groups(1).Value)
            If col Is Nothing Then col = ColumnFor(table, n)
            If col Is Nothing Then Return False
            If v Is Nothing Then
                parts.Add(Store.Q(col) & " IS NULL")
            Else
                parts.Add(Store.Q(col) & " = @p" & values.Count & If(TypeOf v Is String, " COLLATE NOCASE", ""))
                values.Add(v)
            End If
        Next
        where = String.Join(" AND ", parts)
        Return True
    End Function

    Private Function ColumnFor(ByVal table As String, ByVal argName As String) As String
        Dim names As New List(Of String)
        Dim n As String = If(argName.StartsWith("v_", StringComparison.OrdinalIgnoreCase), argName.Substring(2), argName)
        names.Add(n)
        Dim m As Match = Regex.Match(n, "^(s|d|dt|i|b|n|str|int|dbl|o|r)([A-Z].*)$")
        If m.Success Then names.Add(m.Groups(2).Value)
        For Each cand As String In names.ToList()
            If cand.Length > 2 AndAlso cand.EndsWith("ID", StringComparison.OrdinalIgnoreCase) Then names.Add(cand.Substring(0, cand.Length - 2))
        Next
        Dim cols As List(Of String) = Store.Columns(table)
        ' 1. the same name (qName, X_Name)
        For Each cand As String In names
            For Each col As String In cols
                If col.Equals(cand, StringComparison.OrdinalIgnoreCase) OrElse col.Equals("q" & cand, StringComparison.OrdinalIgnoreCase) OrElse
                   col.EndsWith("_" & cand, StringComparison.OrdinalIgnoreCase) Then Return col
            Next
        Next
        ' 2. the one key column the name abbreviates (v_sFund: qFundCode, v_sAccCat: AccountCAT),
        ' 3. else the one column that starts with, then contains, the name (v_sDesc: ControlDescription).
        Dim last As String = names(Math.Min(1, names.Count - 1))
        If last.Length < 3 Then Return Nothing
        Dim keyHits As List(Of String) = Store.Keys(table).Where(Function(k) Abbreviates(last, k.TrimStart("q"c))).ToList()
        If keyHits.Count = 1 Then Return keyHits(0)
        Dim hits As List(Of String) = cols.Where(Function(k) k.TrimStart("q"c).StartsWith(last, StringComparison.OrdinalIgnoreCase)).ToList()
        If hits.Count = 0 Then hits = cols.Where(Function(k) k.IndexOf(last, StringComparison.OrdinalIgnoreCase) >= 0).ToList()
        Return If(hits.Count = 1, hits(0), Nothing)
    End Function

    Private Function KeyColumnFor(ByVal table As String, ByVal name As String) As String
        Dim col As String = Store.Columns(table).FirstOrDefault(Function(k) k.Equals(name, StringComparison.OrdinalIgnoreCase) OrElse k.Equals("q" & name, StringComparison.OrdinalIgnoreCase))
        If col IsNot Nothing Then Return col
        Dim keyHits As List(Of String) = Store.Keys(table).Where(Function(k) Abbreviates(name, k.TrimStart("q"c))).ToList()
        Return If(keyHits.Count = 1, keyHits(0), Nothing)
    End Function

    ''' <summary>True when the letters of abbr stand in order in full (AccCat in AccountCAT).</summary>
    Private Function Abbreviates(ByVal abbr As String, ByVal full As String) As Boolean
        If abbr.Length < 5 AndAlso Char.ToLowerInvariant(abbr(0)) <> Char.ToLowerInvariant(full(0)) Then Return False
        Dim j As Integer = 0
        For Each ch As Char In full
            If j < abbr.Length AndAlso Char.ToLowerInvariant(ch) = Char.ToLowerInvariant(abbr(j)) Then j += 1
        Next
        Return j = abbr.Length
    End Function

    ''' <summary>A failed rule: the client gets FaultException(Of ServiceFault) with this message.</summary>
    Public Function Rule(ByVal message As String) As Exception
        Return New RuleException(message)
    End Function

End Module
