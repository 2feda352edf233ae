' Stand-in for CrystalDecisions.CrystalReports.Engine (the Crystal Reports engine). There is no
' report renderer here, so this plain stand-in, written from the program's callers, keeps what it
' is given and renders that as text (or a one-font PDF):
' - Load(path) reads the file. Its text is the report template: "{?Name}" marks a parameter (as in
'   Crystal formulas) and "{Table.Field}" a database field; the tables so named are Database.Tables.
'   A binary file is kept but not rendered.
' - SetParameterValue, ApplyLogOnInfo and SetDataSource give the values, logon and rows that the
'   rendering shows; a template line with fields is repeated once per row of the data given.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component
        Private Shared ReadOnly ParamPattern As New Regex("\{\?([^}]+)\}")
        Private Shared ReadOnly FieldPattern As New Regex("\{([A-Za-z_][\w ]*)\.([^}]+)\}")

        Private _template As String = ""
        Private _isText As Boolean
        Private _data As DataSet

        Public ReadOnly Property FilePath As String = ""
        Public ReadOnly Property ParameterFields As New ParameterFields
        Public ReadOnly Property Database As New Database
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As DataDefinition
        Public ReadOnly Property ReportClientDocument As ReportAppServer.ReportClientDocument

        Public Sub New()
            DataDefinition = New DataDefinition(ParameterFields)
            ReportClientDocument = New ReportAppServer.ReportClientDocument(Me)
        End Sub

        ''' <summary>Reads the report file; its parameters and tables come from the template's markers.</summary>
        Public Sub Load(ByVal filename As String)
            ' A missing file raises FileNotFoundException in this stub, unlike Crystal Reports,
            ' whose Load raises its own LoadSaveReportException.
            If Not File.Exists(filename) Then Throw New FileNotFoundException("Load report failed.", filename)
            _FilePath = filename
            _template = File.ReadAllText(filename)
            ' Report files are read as text here. A file holding a NUL character, as compiled .rpt
            ' files do, yields no parameters, tables or body, whereas Crystal Reports loads and
            ' renders such files.
            _isText = _template.IndexOf(ChrW(0)) < 0
            ParameterFields.Clear()
            Database.Tables.Clear()
            If Not _isText Then Return
            For Each m As Match In ParamPattern.Matches(_template)
                AddParameter(m.Groups(1).Value)
            Next
            For Each m As Match In FieldPattern.Matches(_template)
                AddTable(m.Groups(1).Value)
            Next
        End Sub

        ''' <summary>Drops the loaded report: its template, parameters, tables and data.</summary>
        Public Sub Close()
            _template = ""
            _data = Nothing
            ParameterFields.Clear()
            Database.Tables.Clear()
        End Sub

        Private Function AddParameter(ByVal name As String) As ParameterField
            Dim field As ParameterField = ParameterFields(name)
            If field Is Nothing Then
                field = New ParameterField With {.Name = name}
                ParameterFields.Add(field)
            End If
            Return field
        End Function

        Private Sub AddTable(ByVal name As String)
            If Database.Tables(name) Is Nothing Then Database.Tables.Add(New Table(name))
        End Sub

        ''' <summary>Sets a parameter's current value (an array gives several values).</summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            ' An unknown name adds a new parameter in this stub. Crystal Reports throws when the
            ' report defines no parameter of that name.
            Dim field As ParameterField = AddParameter(name)
            field.CurrentValues.Clear()
            If TypeOf val Is Array AndAlso Not TypeOf val Is String Then
                For Each v As Object In DirectCast(val, Array)
                    field.CurrentValues.Add(New ParameterDiscreteValue With {.Value = v})
                Next
            Else
                field.CurrentValues.Add(New ParameterDiscreteValue With {.Value = val})
            End If
        End Sub

        ''' <summary>Gives the report its rows: a DataSet, a DataTable or a DataView.</summary>
        Public Sub SetDataSource(ByVal dataSource As Object)
            If TypeOf dataSource Is DataSet Then
                _data = DirectCast(dataSource, DataSet)
            Else
                ' Anything other than a DataSet, DataView or DataTable fails this cast, although
                ' Crystal Reports also accepts an IDataReader or an IEnumerable of objects.
                Dim table As DataTable = If(TypeOf dataSource Is DataView, DirectCast(dataSource, DataView).ToTable(), DirectCast(dataSource, DataTable))
                _data = If(table.DataSet, New DataSet())
                If table.DataSet Is Nothing Then _data.Tables.Add(table)
            End If
            For Each t As DataTable In _data.Tables
                AddTable(t.TableName)
            Next
        End Sub

        ''' <summary>The rows given through SetDataSource (none when no data was given).</summary>
        Friend Function RowCount() As Integer
            If _data Is Nothing Then Return 0
            Dim n As Integer = 0
            For Each t As DataTable In _data.Tables
                n += t.Rows.Count
            Next
            Return n
        End Function

        Private Function ParameterText(ByVal field As ParameterField) As String
            If field Is Nothing OrElse field.CurrentValues.Count = 0 Then Return ""
            Dim parts As New List(Of String)
            For Each v As ParameterValue In field.CurrentValues
                Dim dv As ParameterDiscreteValue = TryCast(v, ParameterDiscreteValue)
                If dv IsNot Nothing Then parts.Add(Convert.ToString(dv.Value))
            Next
            Return String.Join(", ", parts)
        End Function

        Private Function FindTable(ByVal name As String) As DataTable
            If _data Is Nothing Then Return Nothing
            If _data.Tables.Contains(name) Then Return _data.Tables(name)
            Return If(_data.Tables.Count = 1, _data.Tables(0), Nothing)
        End Function

        ''' <summary>The report as lines of text: the template filled in, then the parameters, logon and data given.</summary>
        Public Function RenderLines() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add(Path.GetFileNameWithoutExtension(FilePath))
            lines.Add("")
            If _isText Then
                For Each templateLine As String In _template.Replace(vbCrLf, vbLf).Split(ChrW(10))
                    Dim line As String = ParamPattern.Replace(templateLine, Function(m) ParameterText(ParameterFields(m.Groups(1).Value)))
                    Dim fm As Match = FieldPattern.Match(line)
                    If Not fm.Success Then
                        lines.Add(line)
                        Continue For
                    End If
                    Dim table As DataTable = FindTable(fm.Groups(1).Value)
                    If table Is Nothing Then Continue For
                    For Each row As DataRow In table.Rows
                        lines.Add(FieldPattern.Replace(line, Function(m) If(row.Table.Columns.Contains(m.Groups(2).Value), Convert.ToString(row(m.Groups(2).Value)), "")))
                    Next
                Next
            End If
            lines.Add("")
            lines.Add("Parameters:")
            For Each field As ParameterField In ParameterFields
                lines.Add("  " & field.Name & " = " & ParameterText(field))
            Next
            For Each t As Table In Database.Tables
                Dim ci As ConnectionInfo = t.LogOnInfo.ConnectionInfo
                lines.Add("Table " & t.Name & ": server " & ci.ServerName & ", database " & ci.DatabaseName & ", user " & ci.UserID)
            Next
            If _data IsNot Nothing Then
                For Each t As DataTable In _data.Tables
                    lines.Add("Data " & t.TableName & " (" & t.Rows.Count & " rows):")
                    For Each row As DataRow In t.Rows
                        lines.Add("  " & String.Join(" | ", Array.ConvertAll(row.ItemArray, Function(o) Convert.ToString(o))))
                    Next
                Next
            End If
            Return lines
        End Function

        Public Function ExportToStream(ByVal formatType As ExportFormatType) As Stream
            Dim lines As List(Of String) = RenderLines()
            Dim bytes As Byte()
            ' Only PDF gets its own output here. Every other format gives the rendered lines as
            ' UTF-8 text, where Crystal Reports exports the formatted report in the chosen format.
            If formatType = ExportFormatType.PortableDocFormat Then
                bytes = PdfWriter.Write(lines)
            Else
                bytes = Encoding.UTF8.GetBytes(String.Join(Environment.NewLine, lines))
            End If
            Return New MemoryStream(bytes)
        End Function
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits List(Of Table)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Table
            Get
                Return Find(Function(t) String.Equals(t.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class Table
        Private _logOnInfo As New TableLogOnInfo

        Public Sub New(ByVal name As String)
            Me.Name = name
            _logOnInfo.TableName = name
        End Sub

        Public ReadOnly Property Name As String

        Public ReadOnly Property LogOnInfo As TableLogOnInfo
            Get
                Return _logOnInfo
            End Get
        End Property

        Public Sub ApplyLogOnInfo(ByVal logonInfo As TableLogOnInfo)
            ' The logon is only stored and later listed by RenderLines. No database connection is
            ' made with it, unlike Crystal Reports, which uses it to read the table.
            _logOnInfo = logonInfo
        End Sub
    End Class

    Public Class ReportDefinition
        ''' <summary>
        ''' Load never fills Sections in this stub, so code that walks a report's sections and
        ''' report objects finds none, whereas a loaded Crystal report lists its sections.
        ''' </summary>
        Public ReadOnly Property Sections As New Sections
    End Class

    Public Class Sections
        Inherits List(Of Section)
    End Class

    Public Class Section
        Public Property Name As String = ""
        Public ReadOnly Property ReportObjects As New ReportObjects
    End Class

    Public Class ReportObjects
        Inherits List(Of ReportObject)
    End Class

    Public Class ReportObject
        Public Property Name As String = ""
        Public Overridable ReadOnly Property Kind As ReportObjectKind = ReportObjectKind.TextObject
    End Class

    ''' <summary>A subreport placed in a section: the report document it opens.</summary>
    Public Class SubreportObject
        Inherits ReportObject
        Private ReadOnly _document As ReportDocument

        Public Sub New(ByVal subreportName As String, ByVal document As ReportDocument)
            Me.SubreportName = subreportName
            _document = document
        End Sub

        Public ReadOnly Property SubreportName As String

        Public Overrides ReadOnly Property Kind As ReportObjectKind
            Get
                Return ReportObjectKind.SubreportObject
            End Get
        End Property

        Public Function OpenSubreport(ByVal name As String) As ReportDocument
            ' The name is ignored: the document given to the constructor is returned, where
            ' Crystal Reports opens the subreport of that name.
            Return _document
        End Function
    End Class

    Public Class DataDefinition
        Public Sub New(ByVal fields As ParameterFields)
            ParameterFields = New ParameterFieldDefinitions(fields)
        End Sub

        Public ReadOnly Property ParameterFields As ParameterFieldDefinitions
    End Class

    ''' <summary>The report's parameter definitions, read from its ParameterFields.</summary>
    Public Class ParameterFieldDefinitions
        Private ReadOnly _fields As ParameterFields

        Public Sub New(ByVal fields As ParameterFields)
            _fields = fields
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _fields.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ParameterFieldDefinition
            Get
                Return New ParameterFieldDefinition(_fields(index))
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Private ReadOnly _field As ParameterField

        Public Sub New(ByVal field As ParameterField)
            _field = field
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _field.Name
            End Get
        End Property

        Public ReadOnly Property ReportName As String
            Get
                Return _field.ReportName
            End Get
        End Property
    End Class

    ''' <summary>Writes text lines as a plain PDF (Courier, 60 lines a page).</summary>
    Friend NotInheritable Class PdfWriter
        Public Shared Function Write(ByVal lines As List(Of String)) As Byte()
            Const PerPage As Integer = 60
            Dim pageCount As Integer = Math.Max(1, CInt(Math.Ceiling(lines.Count / PerPage)))
            Dim objects As New List(Of String)
            ' 1 catalog, 2 pages, 3 font, then a page and a content stream per page
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
            Dim kids As New StringBuilder
            For p As Integer = 0 To pageCount - 1
                kids.Append(4 + p * 2).Append(" 0 R ")
            Next
            objects.Add("<< /Type /Pages /Kids [" & kids.ToString() & "] /Count " & pageCount & " >>")
            objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier >>")
            For p As Integer = 0 To pageCount - 1
                Dim content As New StringBuilder("BT /F1 10 Tf 40 800 Td 12 TL" & vbLf)
                For i As Integer = p * PerPage To Math.Min(lines.Count, (p + 1) * PerPage) - 1
                    Dim text As String = lines(i).Replace("\", "\\").Replace("(", "\(").Replace(")", "\)")
                    content.Append("(").Append(text).Append(") Tj T*").Append(vbLf)
                Next
                content.Append("ET")
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + p * 2) & " 0 R >>")
                Dim body As String = content.ToString()
                objects.Add("<< /Length " & Encoding.GetEncoding("ISO-8859-1").GetByteCount(body) & " >>" & vbLf & "stream" & vbLf & body & vbLf & "endstream")
            Next
            Dim latin1 As Encoding = Encoding.GetEncoding("ISO-8859-1")
            Dim ms As New MemoryStream
            Dim offsets As New List(Of Long)
            Dim put As Action(Of String) = Sub(s As String)
                                               Dim b As Byte() = latin1.GetBytes(s)
                                               ms.Write(b, 0, b.Length)
                                           End Sub
            put("%PDF-1.4" & vbLf)
            For i As Integer = 0 To objects.Count - 1
                offsets.Add(ms.Position)
                put((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Long = ms.Position
            put("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o As Long In offsets
                put(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            put("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return ms.ToArray()
        End Function
    End Class

End Namespace
