' Stand-in for the application server's database (URServer, not in this tree): an SQLite file in
' the data folder, reached through Mono's own Mono.Data.Sqlite. Its tables are made from CalteNia's
' typed DataTables (same table and column names, primary keys); seed.sql fills a new database.
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public NotInheritable Class Store

    Private Shared _conn As SqliteConnection
    Private Shared ReadOnly _lock As New Object
    ''' <summary>Stored columns of each table and view: name, then declared type.</summary>
    Private Shared ReadOnly _columns As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly _keys As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)

    Private Sub New()
    End Sub

    ''' <summary>Opens (or creates and seeds) DATAFOLDER/URServer.db.</summary>
    Public Shared Sub Open(ByVal dataFolder As String)
        Directory.CreateDirectory(dataFolder)
        Dim dbPath As String = Path.Combine(Path.GetFullPath(dataFolder), "URServer.db")
        Dim isNew As Boolean = Not File.Exists(dbPath)
        _conn = New SqliteConnection("Data Source=" & dbPath)
        _conn.Open()
        CreateTables(TypedTableSchemas())
        If isNew Then
            Try
                Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.sql")))
            Catch
                ' A half-seeded database would not be seeded again: leave none.
                _conn.Close()
                File.Delete(dbPath)
                Throw
            End Try
        End If
        ReadSchema()
    End Sub

    Public Shared Sub Close()
        If _conn IsNot Nothing Then _conn.Close()
    End Sub

    ''' <summary>
    ''' One DataTable per table name found in CalteNia's typed DataTables (the tables of its typed
    ''' DataSets); where a name stands in several datasets or namespaces, the columns are united.
    ''' Results of stored procedures and views (sp*, v_*) are not tables; seed.sql makes the views.
    ''' </summary>
    Private Shared Function TypedTableSchemas() As Dictionary(Of String, DataTable)
        Dim result As New Dictionary(Of String, DataTable)(StringComparer.OrdinalIgnoreCase)
        For Each t As Type In GetType(CalteNia.URServices).Assembly.GetTypes()
            If Not t.IsSubclassOf(GetType(DataTable)) OrElse t.IsAbstract OrElse t.IsGenericTypeDefinition OrElse t.GetConstructor(Type.EmptyTypes) Is Nothing Then Continue For
            Dim dt As DataTable
            Try
                dt = CType(Activator.CreateInstance(t), DataTable)
            Catch ex As Exception
                Console.Error.WriteLine("URServer: skipped table " & t.FullName & ": " & ex.GetBaseException().Message)
                Continue For
            End Try
            If Regex.IsMatch(dt.TableName, "^(sp|v_)", RegexOptions.IgnoreCase) OrElse dt.Columns.Count = 0 Then Continue For
            Dim known As DataTable = Nothing
            If Not result.TryGetValue(dt.TableName, known) Then
                known = New DataTable(dt.TableName)
                result.Add(dt.TableName, known)
            End If
            For Each col As DataColumn In dt.Columns
                If Not known.Columns.Contains(col.ColumnName) Then known.Columns.Add(col.ColumnName, col.DataType).AutoIncrement = col.AutoIncrement
            Next
            If known.PrimaryKey.Length = 0 AndAlso dt.PrimaryKey.Length > 0 Then
                known.PrimaryKey = dt.PrimaryKey.Select(Function(c) known.Columns(c.ColumnName)).ToArray()
            End If
        Next
        Return result
    End Function

    Private Shared Function SqlType(ByVal t As Type) As String
        Select Case Type.GetTypeCode(t)
            Case TypeCode.String, TypeCode.Char : Return "TEXT"
            Case TypeCode.Boolean : Return "BOOLEAN"
            Case TypeCode.Byte, TypeCode.SByte : Return "TINYINT"
            Case TypeCode.Int16, TypeCode.UInt16 : Return "SMALLINT"
            Case TypeCode.Int32, TypeCode.UInt32 : Return "INT"
            Case TypeCode.Int64, TypeCode.UInt64 : Return "INTEGER"
            Case TypeCode.Single, TypeCode.Double : Return "FLOAT"   ' Mono.Data.Sqlite reads REAL in single precision
            Case TypeCode.Decimal : Return "NUMERIC"
            Case TypeCode.DateTime : Return "DATETIME"
        End Select
        If t Is GetType(Guid) Then Return "GUID"
        If t Is GetType(Byte()) Then Return "BLOB"
        Return "TEXT"
    End Function

    ''' <summary>Creates the missing tables, and adds the missing columns of existing ones.</summary>
    Private Shared Sub CreateTables(ByVal tables As Dictionary(Of String, DataTable))
        ReadSchema()
        For Each dt As DataTable In tables.Values
            Dim stored As List(Of String) = Nothing
            If _columns.TryGetValue(dt.TableName, stored) Then
                For Each col As DataColumn In dt.Columns
                    If Not stored.Contains(col.ColumnName, StringComparer.OrdinalIgnoreCase) Then
                        Execute("ALTER TABLE " & Q(dt.TableName) & " ADD COLUMN " & Q(col.ColumnName) & " " & SqlType(col.DataType))
                    End If
                Next
                Continue For
            End If
            Dim sb As New StringBuilder("CREATE TABLE " & Q(dt.TableName) & " (")
            Dim auto As Boolean = dt.PrimaryKey.Length = 1 AndAlso dt.PrimaryKey(0).AutoIncrement
            For i As Integer = 0 To dt.Columns.Count - 1
                Dim col As DataColumn = dt.Columns(i)
                If i > 0 Then sb.Append(", ")
                sb.Append(Q(col.ColumnName) & " " & If(auto AndAlso col Is dt.PrimaryKey(0), "INTEGER PRIMARY KEY AUTOINCREMENT", SqlType(col.DataType)))
            Next
            If dt.PrimaryKey.Length > 0 AndAlso Not auto Then
                sb.Append(", PRIMARY KEY (" & String.Join(", ", dt.PrimaryKey.Select(Function(c) Q(c.ColumnName))) & ")")
            End If
            sb.Append(")")
            Execute(sb.ToString())
        Next
    End Sub

    Private Shared Sub ReadSchema()
        SyncLock _lock
            _columns.Clear()
            _keys.Clear()
            Dim names As New List(Of String)
            Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite%'", _conn), r = cmd.ExecuteReader()
                While r.Read()
                    names.Add(r.GetString(0))
                End While
            End Using
            For Each n As String In names
                Dim cols As New List(Of String), keys As New List(Of String)
                Using cmd As New SqliteCommand("PRAGMA table_info(" & Q(n) & ")", _conn), r = cmd.ExecuteReader()
                    While r.Read()
                        cols.Add(CStr(r("name")))
                        If CInt(r("pk")) > 0 Then keys.Add(CStr(r("name")))
                    End While
                End Using
                _columns(n) = cols
                _keys(n) = keys
            Next
        End SyncLock
    End Sub

    Public Shared Function Q(ByVal name As String) As String
        Return "[" & name.Replace("]", "]]") & "]"
    End Function

    Public Shared Function HasTable(ByVal name As String) As Boolean
        Return _columns.ContainsKey(name)
    End Function

    Public Shared Function Keys(ByVal table As String) As List(Of String)
        Dim k As List(Of String) = Nothing
        If _keys.TryGetValue(table, k) Then Return k
        Return New List(Of String)
    End Function

    Public Shared Function TableNames() As List(Of String)
        Return _columns.Keys.ToList()
    End Function

    Public Shared Function Columns(ByVal table As String) As List(Of String)
        Dim cols As List(Of String) = Nothing
        If _columns.TryGetValue(table, cols) Then Return cols
        Return New List(Of String)
    End Function

    Private Shared Function Command(ByVal sql As String, ByVal values() As Object) As SqliteCommand
        Dim cmd As New SqliteCommand(sql, _conn)
        For i As Integer = 0 To If(values Is Nothing, -1, values.Length - 1)
            cmd.Parameters.AddWithValue("@p" & i, DbValue(values(i)))
        Next
        Return cmd
    End Function

    ''' <summary>Dates are stored as 'yyyy-MM-dd HH:mm:ss' text, the form the date criteria use.</summary>
    Private Shared Function DbValue(ByVal v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Return v
    End Function

    ''' <summary>Runs statements; values go in as @p0, @p1, ...</summary>
    Public Shared Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        SyncLock _lock
            Using cmd As SqliteCommand = Command(sql, values)
                Return cmd.ExecuteNonQuery()
            End Using
        End SyncLock
    End Function

    Public Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        SyncLock _lock
            Using cmd As SqliteCommand = Command(sql, values)
                Return cmd.ExecuteScalar()
            End Using
        End SyncLock
    End Function

    ''' <summary>
    ''' Fills dt with the rows of a query. A typed table keeps its own columns (others are ignored);
    ''' a table without columns takes the query's.
    ''' </summary>
    Public Shared Function Query(Of T As DataTable)(ByVal dt As T, ByVal sql As String, ByVal ParamArray values() As Object) As T
        Return Query(dt, sql, values, dt.Columns.Count = 0)
    End Function

    ''' <summary>Fills dt with the rows of a query, adding the query's columns when addColumns.</summary>
    Public Shared Function Query(Of T As DataTable)(ByVal dt As T, ByVal sql As String, ByVal values() As Object, ByVal addColumns As Boolean) As T
        SyncLock _lock
            Using cmd As SqliteCommand = Command(sql, values), da As New SqliteDataAdapter(cmd)
                If addColumns Then AddFractionalColumns(dt, cmd)
                da.MissingSchemaAction = If(addColumns, MissingSchemaAction.Add, MissingSchemaAction.Ignore)
                da.Fill(dt)
            End Using
        End SyncLock
        Return dt
    End Function

    ''' <summary>
    ''' The adapter types a column without a declared type (SUM(...), a computed value) from its
    ''' first row, and a whole first value (Int64) cuts the fractional ones after it. Where a row of
    ''' such a column holds a fractional value, the query's columns dt lacks are added first, in
    ''' their order, that one as Double and the others as the adapter types them.
    ''' </summary>
    Private Shared Sub AddFractionalColumns(ByVal dt As DataTable, ByVal cmd As SqliteCommand)
        Dim names As New List(Of String), types As New List(Of Type)
        Dim fractional As Boolean = False
        Using r As SqliteDataReader = cmd.ExecuteReader()
            While r.Read()
                For i As Integer = 0 To r.FieldCount - 1
                    If names.Count = i Then
                        names.Add(r.GetName(i))
                        types.Add(r.GetFieldType(i))
                    End If
                    If types(i) Is GetType(Long) AndAlso TypeOf r.GetValue(i) Is Double Then
                        types(i) = GetType(Double)
                        fractional = True
                    End If
                Next
            End While
        End Using
        If Not fractional Then Return
        For i As Integer = 0 To names.Count - 1
            If Not dt.Columns.Contains(names(i)) Then dt.Columns.Add(names(i), types(i))
        Next
    End Sub

    ''' <summary>SELECT * FROM the table of dt [WHERE where].</summary>
    Public Shared Function Fill(Of T As DataTable)(ByVal dt As T, ByVal where As String, ByVal ParamArray values() As Object) As T
        Return Query(dt, "SELECT * FROM " & Q(dt.TableName) & If(String.IsNullOrEmpty(where), "", " WHERE " & where), values)
    End Function

    ''' <summary>
    ''' Applies the Added, Modified and Deleted rows of dt to its stored table, matching rows on the
    ''' table's primary key (on all original values where it has none). Returns the rows touched.
    ''' </summary>
    Public Shared Function Apply(ByVal dt As DataTable) As Integer
        If Not HasTable(dt.TableName) Then Throw New InvalidOperationException("No table " & dt.TableName & " in the store")
        Dim stored As List(Of String) = Columns(dt.TableName)
        Dim cols As List(Of DataColumn) = dt.Columns.Cast(Of DataColumn)().Where(Function(c) stored.Contains(c.ColumnName, StringComparer.OrdinalIgnoreCase)).ToList()
        Dim keys As List(Of DataColumn) = cols.Where(Function(c) _keys(dt.TableName).Contains(c.ColumnName, StringComparer.OrdinalIgnoreCase)).ToList()
        If keys.Count = 0 Then keys = cols
        Dim count As Integer = 0
        SyncLock _lock
            Using tx As SqliteTransaction = _conn.BeginTransaction()
                For Each r As DataRow In dt.Rows.Cast(Of DataRow)().ToList()
                    Dim values As New List(Of Object)
                    Dim sql As String
                    Select Case r.RowState
                        Case DataRowState.Added
                            Dim given As List(Of DataColumn) = cols.Where(Function(c) Not IsDBNull(r(c))).ToList()
                            values.AddRange(given.Select(Function(c) r(c)))
                            sql = "INSERT INTO " & Q(dt.TableName) & " (" & String.Join(", ", given.Select(Function(c) Q(c.ColumnName))) &
                                  ") VALUES (" & String.Join(", ", given.Select(Function(c, i) "@p" & i)) & ")"
                        Case DataRowState.Modified
                            values.AddRange(cols.Select(Function(c) r(c)))
                            sql = "UPDATE " & Q(dt.TableName) & " SET " & String.Join(", ", cols.Select(Function(c, i) Q(c.ColumnName) & " = @p" & i)) &
                                  " WHERE " & KeyMatch(r, keys, values)
                        Case DataRowState.Deleted
                            sql = "DELETE FROM " & Q(dt.TableName) & " WHERE " & KeyMatch(r, keys, values)
                        Case Else
                            Continue For
                    End Select
                    Using cmd As SqliteCommand = Command(sql, values.ToArray())
                        cmd.Transaction = tx
                        count += cmd.ExecuteNonQuery()
                    End Using
                Next
                tx.Commit()
            End Using
        End SyncLock
        Return count
    End Function

    Private Shared Function KeyMatch(ByVal r As DataRow, ByVal keys As List(Of DataColumn), ByVal values As List(Of Object)) As String
        Dim parts As New List(Of String)
        For Each c As DataColumn In keys
            parts.Add(Q(c.ColumnName) & " IS @p" & values.Count)
            values.Add(r(c, DataRowVersion.Original))
        Next
        Return String.Join(" AND ", parts)
    End Function

End Class
