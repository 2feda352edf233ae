' Defines typed ADO.NET tables nested in the dsAgent DataSet: an agent AUM history table, an agent
' master history table, and the XML schema hook of a third table. AgentAUMHstDataTable creates its
' columns and a three-part primary key in InitClass, rebinds its column fields by name in InitVars
' after cloning or deserialization, and reissues each DataTable row event as a typed event. Rows
' enter through AddAgentAUMHstRow, which takes the agent code from a parent AgentUplineRow, and
' are found again by CloseDate, agent code and fund code. Both GetTypedTableSchema methods build
' the complex type used in XML schema export, and they add the dsAgent schema to the caller's
' schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports CalteNia.RS_ReportingService


Namespace RS_ReportingService
Partial Public Class dsAgent
    Inherits DataSet
    
    Partial Public Class MasterAgentCalsavoDataTable
        Inherits TypedTableBase(Of MasterAgentCalsavoRow)
        
        ''' <summary>
        ''' Builds the schema type for this table and registers the dsAgent schema in xs without
        ''' adding it twice. The type is a sequence of any number of XML Schema elements followed by
        ''' one required diffgram element, both processed laxly, with fixed namespace and
        ''' tableTypeName attributes. If xs already holds schemas under the dataset's target
        ''' namespace, each one is serialized and compared byte for byte with the dataset schema. A
        ''' match returns the type at once and leaves xs unchanged. If nothing matches, or the
        ''' namespace is absent, the schema is added before returning.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh dsAgent instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsAgent = New dsAgent()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so any number
            ' of schema elements may precede the diffgram.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value ties the type to the dataset's namespace, so a reader can map the
            ' element back to dsAgent.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MasterAgentCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when the set already has schemas under this target
            ' namespace. Otherwise the schema is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is written once into s1, and every candidate is then
                    ' compared against that one serialization.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is truncated before each candidate, so bytes from a longer earlier
                        ' schema cannot linger past the new data.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop reads one byte from each stream per pass and stops at the
                            ' first difference. ReadByte still advances both positions on a
                            ' mismatch, so s1.Position then stays short of s1.Length. Example: two
                            ' 1200-byte streams that differ at byte index 300 stop with Position
                            ' 301, and the next schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema
                            ' already in xs is reused and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit path, including
                    ' the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema matched or none existed under the namespace, so xs
            ' now gains the dsAgent schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AgentAUMHstDataTable
        Inherits TypedTableBase(Of AgentAUMHstRow)
        
        ''' <summary>
        ''' The column fields are set by InitClass in the public constructor and rebound by name in
        ''' InitVars. The typed column properties and rows depend on these references.
        ''' </summary>
        Private columnCloseDate As DataColumn
        
        Private columnqAgentCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnTotalAUM As DataColumn
        
        Private columnTotalUnits As DataColumn
        
        Private columnTotalSales As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        ''' <summary>
        ''' Names the table and builds its schema. BeginInit and EndInit bracket InitClass, so
        ''' columns and constraints are set up as a batch and only applied when initialization ends.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AgentAUMHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing DataTable but creates no columns, so the
        ''' column fields stay unset until InitVars runs. Case sensitivity, locale and namespace are
        ''' copied only where the source table overrides its DataSet's value, which leaves the
        ''' others to follow the DataSet this table joins. Prefix and MinimumCapacity are always
        ''' copied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Reading table.DataSet assumes the source table belongs to a DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names rather than by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data. InitVars must
        ''' then bind the column fields, because InitClass does not run on this path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CloseDateColumn() As DataColumn
            Get
                Return Me.columnCloseDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalAUMColumn() As DataColumn
            Get
                Return Me.columnTotalAUM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalUnitsColumn() As DataColumn
            Get
                Return Me.columnTotalUnits
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalSalesColumn() As DataColumn
            Get
                Return Me.columnTotalSales
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Count is Rows.Count and includes rows marked deleted that have not yet been accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row to the typed row. An index outside 0 to Count-1 makes Rows(index)
        ''' throw before any cast happens.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AgentAUMHstRow
            Get
                Return CType(Me.Rows(index),AgentAUMHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the DataTable row events. They are raised from the OnRow
        ''' overrides below, after the base handlers have run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AgentAUMHstRowChanging As AgentAUMHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AgentAUMHstRowChanged As AgentAUMHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AgentAUMHstRowDeleting As AgentAUMHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AgentAUMHstRowDeleted As AgentAUMHstRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAgentAUMHstRow(ByVal row As AgentAUMHstRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values array follows the column order that InitClass creates. The agent code is left
        ''' as Nothing and filled from the first column of the parent AgentUplineRow. If no parent
        ''' is given, that slot stays unset, and Rows.Add rejects the row because qAgentCode does
        ''' not allow nulls. The array holds eight values, so the extra HistoryDate and qAccountCode
        ''' columns keep their null defaults.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAgentAUMHstRow(ByVal CloseDate As Date, ByVal parentAgentUplineRowByFK_AgentAUMHst_AgentCalsavo1 As AgentUplineRow, ByVal qFundCode As String, ByVal TotalAUM As Decimal, ByVal TotalUnits As Decimal, ByVal TotalSales As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As AgentAUMHstRow
            Dim rowAgentAUMHstRow As AgentAUMHstRow = CType(Me.NewRow,AgentAUMHstRow)
            Dim columnValuesArray() As Object = New Object() {CloseDate, Nothing, qFundCode, TotalAUM, TotalUnits, TotalSales, KeyInBy, KeyInDate}
            If (Not (parentAgentUplineRowByFK_AgentAUMHst_AgentCalsavo1) Is Nothing) Then
                ' Index 0 of the parent row is read positionally, so this depends on the agent
                ' code being the first column of AgentUplineRow.
                columnValuesArray(1) = parentAgentUplineRowByFK_AgentAUMHst_AgentCalsavo1(0)
            End If
            ' Setting ItemArray assigns the values in column order. Type conversion errors and
            ' MaxLength violations surface here or at Rows.Add.
            rowAgentAUMHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAgentAUMHstRow)
            Return rowAgentAUMHstRow
        End Function
        
        ''' <summary>
        ''' Rows.Find uses the primary key set in InitClass, so the values must be given in
        ''' CloseDate, qAgentCode, qFundCode order. It returns Nothing when no row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCloseDateqAgentCodeqFundCode(ByVal CloseDate As Date, ByVal qAgentCode As String, ByVal qFundCode As String) As AgentAUMHstRow
            Return CType(Me.Rows.Find(New Object() {CloseDate, qAgentCode, qFundCode}),AgentAUMHstRow)
        End Function
        
        ''' <summary>
        ''' Base Clone copies the schema into a new instance from CreateInstance. InitVars then
        ''' points each column field at the clone's own column objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As AgentAUMHstDataTable = CType(MyBase.Clone,AgentAUMHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives base operations such as Clone an instance of this typed table instead of a plain
        ''' DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New AgentAUMHstDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name, so renaming a column in InitClass without changing the
        ''' name here leaves that field set to Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCloseDate = MyBase.Columns("CloseDate")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnTotalAUM = MyBase.Columns("TotalAUM")
            Me.columnTotalUnits = MyBase.Columns("TotalUnits")
            Me.columnTotalSales = MyBase.Columns("TotalSales")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        ''' <summary>
        ''' Creates the eight typed columns in a fixed order that AddAgentAUMHstRow relies on. It
        ''' then adds two untyped columns and the primary key, and applies the null and length rules
        ''' to the typed columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCloseDate = New DataColumn("CloseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseDate)
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnTotalAUM = New DataColumn("TotalAUM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAUM)
            Me.columnTotalUnits = New DataColumn("TotalUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnits)
            Me.columnTotalSales = New DataColumn("TotalSales", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSales)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' HistoryDate and qAccountCode have no field or typed accessor and can be reached only
            ' by name through Columns. They take positions 8 and 9, after every typed column, and
            ' allow nulls by default.
            MyBase.Columns.Add("HistoryDate", GetType(Date))
            MyBase.Columns.Add("qAccountCode", GetType(String))
            ' Passing true makes this unique constraint the table's primary key, which is what
            ' FindByCloseDateqAgentCodeqFundCode searches. Adding a second row with the same date,
            ' agent and fund throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCloseDate, Me.columnqAgentCode, Me.columnqFundCode}, true))
            Me.columnCloseDate.AllowDBNull = false
            Me.columnqAgentCode.AllowDBNull = false
            ' The two code columns accept at most 15 characters and KeyInBy at most 50. Longer
            ' strings are rejected when assigned.
            Me.columnqAgentCode.MaxLength = 15
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnTotalAUM.AllowDBNull = false
            Me.columnTotalUnits.AllowDBNull = false
            Me.columnTotalSales.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row with this table's schema. The caller must fill the non-null
        ''' columns before AddAgentAUMHstRow accepts it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAgentAUMHstRow() As AgentAUMHstRow
            Return CType(Me.NewRow,AgentAUMHstRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, which makes every row created by the table an AgentAUMHstRow, so the
        ''' casts in Item and the event handlers hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New AgentAUMHstRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(AgentAUMHstRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first. The typed event fires only when at least one handler is
        ''' attached, wrapping the same row and action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AgentAUMHstRowChangedEvent) Is Nothing) Then
                RaiseEvent AgentAUMHstRowChanged(Me, New AgentAUMHstRowChangeEvent(CType(e.Row,AgentAUMHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AgentAUMHstRowChangingEvent) Is Nothing) Then
                RaiseEvent AgentAUMHstRowChanging(Me, New AgentAUMHstRowChangeEvent(CType(e.Row,AgentAUMHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AgentAUMHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent AgentAUMHstRowDeleted(Me, New AgentAUMHstRowChangeEvent(CType(e.Row,AgentAUMHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleting is raised before the row is marked deleted, so handlers can still read its
        ''' current values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AgentAUMHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent AgentAUMHstRowDeleting(Me, New AgentAUMHstRowChangeEvent(CType(e.Row,AgentAUMHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and detaches it at once, rather than only marking it deleted
        ''' until changes are accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAgentAUMHstRow(ByVal row As AgentAUMHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Follows the same schema rules as MasterAgentCalsavoDataTable.GetTypedTableSchema. Only the
        ''' tableTypeName value differs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As dsAgent = New dsAgent()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This attribute value is the only difference from MasterAgentCalsavoDataTable's
            ' version of the method.
            attribute2.FixedValue = "AgentAUMHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' As in the sibling method, the byte comparison below keeps repeated schema export
            ' from adding the same dsAgent schema to xs more than once.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An exhausted s1 means an identical schema is already registered, so
                            ' the type is returned without touching xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MasterAgentHstDataTable
        Inherits TypedTableBase(Of MasterAgentHstRow)
        
        ''' <summary>
        ''' Column fields for the agent master history table, one for each history column. The
        ''' constructor's InitClass call is what sets them.
        ''' </summary>
        Private columnHistoryDate As DataColumn
        
        Private columnqAgentCode As DataColumn
        
        Private columnqSubAgentCode As DataColumn
        
        Private columnsaleComRate As DataColumn
        
        Private columntrailerRate As DataColumn
        
        Private columnstartDate As DataColumn
        
        Private columnStatus As DataColumn
        
        Private columnLastKeyInBy As DataColumn
        
        Private columnlastKeyInDate As DataColumn
        
        ''' <summary>
        ''' Names the table MasterAgentHst and builds its columns inside BeginInit and EndInit, the
        ''' same way as the AUM history table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MasterAgentHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Typed row events for the master history table. They follow the same changing, changed,
        ''' deleting and deleted pattern as AgentAUMHstDataTable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MasterAgentHstRowChanging As MasterAgentHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MasterAgentHstRowChanged As MasterAgentHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MasterAgentHstRowDeleting As MasterAgentHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MasterAgentHstRowDeleted As MasterAgentHstRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
