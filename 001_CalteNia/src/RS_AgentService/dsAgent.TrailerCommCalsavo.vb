' Defines two strongly typed tables of the dsAgent DataSet, so callers can use typed rows, column
' accessors and events instead of plain DataTable calls. TrailerCommCalsavoDataTable builds eleven
' columns in a fixed order. A four-column unique key on EffectiveDate, qFundComCategory,
' qAgentComCategory and Rank is also the primary key, which is what Find and duplicate checks rely
' on. Its column fields are filled when InitClass builds the schema and are bound again by name in
' InitVars after Clone, so the accessors always point at the table's own columns. Base row events
' are passed on as typed events. GetTypedTableSchema describes the table for XML serialization and
' adds the DataSet schema to a schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_AgentService
Partial Public Class dsAgent
    Inherits DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TrailerCommCalsavoDataTable
        Inherits TypedTableBase(Of TrailerCommCalsavoRow)
        
        ''' <summary>
        ''' Column fields are set by InitClass, or by InitVars through a lookup by name. Every typed
        ''' accessor and the Find and Add helpers read these fields, so they must point at columns
        ''' of this instance.
        ''' </summary>
        Private columnEffectiveDate As DataColumn
        
        ''' <summary>
        ''' Part of the composite key and limited to 3 characters by InitClass. An assigned string
        ''' of 4 or more characters is rejected when it is set.
        ''' </summary>
        Private columnqFundComCategory As DataColumn
        
        ''' <summary>
        ''' Part of the composite key and limited to 5 characters. The full AddTrailerCommCalsavoRow
        ''' overload fills it from the first column of a parent AgentComCategoryCalsavoRow, not from
        ''' a string argument.
        ''' </summary>
        Private columnqAgentComCategory As DataColumn
        
        ''' <summary>
        ''' Last part of the four-column key. Two rows may share date and categories only if their
        ''' Rank values differ.
        ''' </summary>
        Private columnRank As DataColumn
        
        ''' <summary>
        ''' Required string of at most 3 characters. It is not part of the key.
        ''' </summary>
        Private columnqTrailerComType As DataColumn
        
        ''' <summary>
        ''' Required Short value. It is stored as given with no range check in this table.
        ''' </summary>
        Private columnBaseFlag As DataColumn
        
        ''' <summary>
        ''' TrailerRate, Threshold and ThTrailerRate are required Decimal columns with no default. A
        ''' row cannot be added until all three hold values.
        ''' </summary>
        Private columnTrailerRate As DataColumn
        
        Private columnThreshold As DataColumn
        
        Private columnThTrailerRate As DataColumn
        
        ''' <summary>
        ''' Required, at most 50 characters. LastKeyInDate next to it is a required Date.
        ''' </summary>
        Private columnLastKeyInBy As DataColumn
        
        Private columnLastKeyInDate As DataColumn
        
        ''' <summary>
        ''' Returns the cached field without a lookup. After Clone it is right only because Clone
        ''' calls InitVars on the copy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastKeyInByColumn() As DataColumn
            Get
                Return Me.columnLastKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastKeyInDateColumn() As DataColumn
            Get
                Return Me.columnLastKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that AcceptChanges has not yet
        ''' removed. It is hidden from designer property grids.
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
        ''' Casts the base row at that position to the typed row. An index outside 0 to Count - 1
        ''' throws from the Rows collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrailerCommCalsavoRow
            Get
                Return CType(Me.Rows(index),TrailerCommCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below only when at least one
        ''' handler is attached, and always after the base DataTable events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TrailerCommCalsavoRowChanging As TrailerCommCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TrailerCommCalsavoRowChanged As TrailerCommCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TrailerCommCalsavoRowDeleting As TrailerCommCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TrailerCommCalsavoRowDeleted As TrailerCommCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTrailerCommCalsavoRow(ByVal row As TrailerCommCalsavoRow)
            ' The row must come from this table's NewRow or NewTrailerCommCalsavoRow. The non-null,
            ' length and unique rules are checked here, so a bad row fails on add.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. The parent row stands in for the
        ''' qAgentComCategory value, so the new row gets its parent's first column as its key part.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTrailerCommCalsavoRow(ByVal EffectiveDate As Date, ByVal qFundComCategory As String, ByVal parentAgentComCategoryCalsavoRowByFK_TrailerCommCalsavo_AgentComCategoryCalsavo As AgentComCategoryCalsavoRow, ByVal Rank As Integer, ByVal qTrailerComType As String, ByVal BaseFlag As Short, ByVal TrailerRate As Decimal, ByVal Threshold As Decimal, ByVal ThTrailerRate As Decimal, ByVal LastKeyInBy As String, ByVal LastKeyInDate As Date) As TrailerCommCalsavoRow
            ' NewRow goes through NewRowFromBuilder, which creates a TrailerCommCalsavoRow, so
            ' this cast cannot fail.
            Dim rowTrailerCommCalsavoRow As TrailerCommCalsavoRow = CType(Me.NewRow,TrailerCommCalsavoRow)
            ' The array order must match the column order that InitClass used, because ItemArray
            ' assigns by position. Slot 2 is qAgentComCategory and starts as Nothing until the
            ' parent is read.
            Dim columnValuesArray() As Object = New Object() {EffectiveDate, qFundComCategory, Nothing, Rank, qTrailerComType, BaseFlag, TrailerRate, Threshold, ThTrailerRate, LastKeyInBy, LastKeyInDate}
            ' With no parent row, slot 2 stays Nothing. ItemArray then gives that column its
            ' default, DBNull, and the Add below fails because qAgentComCategory does not allow
            ' nulls.
            If (parentAgentComCategoryCalsavoRowByFK_TrailerCommCalsavo_AgentComCategoryCalsavo Is Nothing) = false Then
                ' Copies item 0 of the parent row. For example, a parent whose first column holds
                ' "AB1" makes "AB1" this row's qAgentComCategory.
                columnValuesArray(2) = parentAgentComCategoryCalsavoRowByFK_TrailerCommCalsavo_AgentComCategoryCalsavo(0)
            End If
            ' Assigns all eleven values in one step. A value that cannot be converted to its
            ' column's type, or a string longer than its MaxLength, throws here before the row is
            ' added.
            rowTrailerCommCalsavoRow.ItemArray = columnValuesArray
            ' The unique key is checked here. Adding a second row with the same EffectiveDate,
            ' qFundComCategory, qAgentComCategory and Rank throws a ConstraintException and leaves
            ' that row detached.
            Me.Rows.Add(rowTrailerCommCalsavoRow)
            Return rowTrailerCommCalsavoRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the primary key set up in InitClass. It returns Nothing when no row
        ''' matches and never searches by any other column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByEffectiveDateqFundComCategoryqAgentComCategoryRank(ByVal EffectiveDate As Date, ByVal qFundComCategory As String, ByVal qAgentComCategory As String, ByVal Rank As Integer) As TrailerCommCalsavoRow
            ' The values must be in key column order: date, fund category, agent category, rank.
            ' For example, Find(d, "F01", "A1", 2) matches only the row holding exactly those four
            ' values.
            Return CType(Me.Rows.Find(New Object() {EffectiveDate, qFundComCategory, qAgentComCategory, Rank}),TrailerCommCalsavoRow)
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema and constraints but not the rows, making the new instance
        ''' through CreateInstance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As TrailerCommCalsavoDataTable = CType(MyBase.Clone,TrailerCommCalsavoDataTable)
            ' Binds the copy's column fields to the copy's own Columns collection by name, so its
            ' accessors and Find use its columns and not this table's.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy create this typed class, which is what makes the cast in
        ''' Clone succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New TrailerCommCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each field by column name. A name that is not in Columns leaves its field Nothing,
        ''' because the string indexer returns Nothing for an unknown name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
            Me.columnqFundComCategory = MyBase.Columns("qFundComCategory")
            Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
            Me.columnRank = MyBase.Columns("Rank")
            Me.columnqTrailerComType = MyBase.Columns("qTrailerComType")
            Me.columnBaseFlag = MyBase.Columns("BaseFlag")
            Me.columnTrailerRate = MyBase.Columns("TrailerRate")
            Me.columnThreshold = MyBase.Columns("Threshold")
            Me.columnThTrailerRate = MyBase.Columns("ThTrailerRate")
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
        End Sub
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes each column's ordinal.
        ''' AddTrailerCommCalsavoRow's value array and any ItemArray use depend on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEffectiveDate = New DataColumn("EffectiveDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDate)
            Me.columnqFundComCategory = New DataColumn("qFundComCategory", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundComCategory)
            Me.columnqAgentComCategory = New DataColumn("qAgentComCategory", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentComCategory)
            Me.columnRank = New DataColumn("Rank", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnqTrailerComType = New DataColumn("qTrailerComType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrailerComType)
            Me.columnBaseFlag = New DataColumn("BaseFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseFlag)
            Me.columnTrailerRate = New DataColumn("TrailerRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrailerRate)
            Me.columnThreshold = New DataColumn("Threshold", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThreshold)
            Me.columnThTrailerRate = New DataColumn("ThTrailerRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThTrailerRate)
            Me.columnLastKeyInBy = New DataColumn("LastKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New DataColumn("LastKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
            ' The final True makes this constraint the table's PrimaryKey. That enables Rows.Find
            ' and forces the four key columns to refuse nulls, alongside the AllowDBNull settings
            ' below.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEffectiveDate, Me.columnqFundComCategory, Me.columnqAgentComCategory, Me.columnRank}, true))
            ' From here on, every column refuses DBNull. A row from NewTrailerCommCalsavoRow must
            ' have all eleven values set before it can be added.
            Me.columnEffectiveDate.AllowDBNull = false
            Me.columnqFundComCategory.AllowDBNull = false
            ' MaxLength only applies to string columns. Assigning "ABCD" here throws, while "ABC"
            ' is accepted.
            Me.columnqFundComCategory.MaxLength = 3
            Me.columnqAgentComCategory.AllowDBNull = false
            Me.columnqAgentComCategory.MaxLength = 5
            Me.columnRank.AllowDBNull = false
            Me.columnqTrailerComType.AllowDBNull = false
            Me.columnqTrailerComType.MaxLength = 3
            Me.columnBaseFlag.AllowDBNull = false
            Me.columnTrailerRate.AllowDBNull = false
            Me.columnThreshold.AllowDBNull = false
            Me.columnThTrailerRate.AllowDBNull = false
            Me.columnLastKeyInBy.AllowDBNull = false
            Me.columnLastKeyInBy.MaxLength = 50
            Me.columnLastKeyInDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's schema but is not yet in Rows. It must be
        ''' filled and then passed to AddTrailerCommCalsavoRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTrailerCommCalsavoRow() As TrailerCommCalsavoRow
            Return CType(Me.NewRow,TrailerCommCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this to make each row object, which is why every row in this table
        ''' is a TrailerCommCalsavoRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TrailerCommCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type to use when it creates typed row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(TrailerCommCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain DataTable subscribers see the change before typed
        ''' subscribers. The typed event carries the same row and action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing when nobody has subscribed, so the wrapper object
            ' is only built when a handler exists.
            If (Not (Me.TrailerCommCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent TrailerCommCalsavoRowChanged(Me, New TrailerCommCalsavoRowChangeEvent(CType(e.Row,TrailerCommCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. An exception thrown by a typed handler here stops
        ''' that change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrailerCommCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent TrailerCommCalsavoRowChanging(Me, New TrailerCommCalsavoRowChangeEvent(CType(e.Row,TrailerCommCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked Deleted. Reading column values of that row then needs the
        ''' Original version.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrailerCommCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrailerCommCalsavoRowDeleted(Me, New TrailerCommCalsavoRowChangeEvent(CType(e.Row,TrailerCommCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's current values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrailerCommCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrailerCommCalsavoRowDeleting(Me, New TrailerCommCalsavoRowChangeEvent(CType(e.Row,TrailerCommCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row completely instead of marking it Deleted. The row therefore
        ''' drops out of change tracking, and a later save pass cannot see a deletion for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveTrailerCommCalsavoRow(ByVal row As TrailerCommCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns the XML schema type for this table. It is a sequence that allows any number of
        ''' inline XML Schema elements followed by one diffgram element, plus fixed attributes
        ''' naming the DataSet namespace and the table type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dsAgent is built only to read its namespace and its serializable schema. No
            ' data is loaded.
            Dim ds As dsAgent = New dsAgent()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear any
            ' number of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only when a matching schema is known, and
            ' otherwise accepts them.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is expected, because MaxOccurs keeps its default of 1
            ' here.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace value comes from the DataSet instance, so it follows whatever
            ' namespace dsAgent declares.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TrailerCommCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Before adding, it checks whether the set already holds this schema under the same
            ' target namespace, so repeated calls do not add duplicates.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Writes the DataSet schema once to s1. Each candidate schema is then written
                    ' to s2 and compared byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Empties s2 before each candidate so bytes from an earlier schema are not
                        ' compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte loop runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the first differing
                            ' byte. If s1 reaches its end, every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A full match means an identical schema is already in the set, so the
                            ' type is returned without adding. A second call with the same set
                            ' ends here.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return, so both memory streams are
                    ' closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte. The
            ' DataSet schema is added and the same type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AgentCalsavoDataTable
        Inherits TypedTableBase(Of AgentCalsavoRow)
        
        ''' <summary>
        ''' The AgentCalsavo table keeps one field per column in the same way. The accessors below
        ''' return these fields directly.
        ''' </summary>
        Private columnqAgentCode As DataColumn
        
        Private columnqAgentComCategory As DataColumn
        
        Private columnqAgentType As DataColumn
        
        Private columnqAgencyCode As DataColumn
        
        Private columnAgentName As DataColumn
        
        Private columnFUTMRegoDate As DataColumn
        
        Private columnFUTMRenewalDate As DataColumn
        
        Private columnFMUTM As DataColumn
        
        Private columnStartDate As DataColumn
        
        Private columnStatus As DataColumn
        
        Private columnIncorporationNo As DataColumn
        
        Private columnContactPerson As DataColumn
        
        Private columnDesignation As DataColumn
        
        Private columnICNumber As DataColumn
        
        Private columnTel As DataColumn
        
        Private columnMobile As DataColumn
        
        Private columnEmail As DataColumn
        
        Private columnSecContactPerson As DataColumn
        
        Private columnSecDesignation As DataColumn
        
        Private columnSecICNumber As DataColumn
        
        Private columnSecTel As DataColumn
        
        Private columnSecMobile As DataColumn
        
        Private columnSecEmail As DataColumn
        
        Private columnAddress As DataColumn
        
        Private columnMailAddress As DataColumn
        
        Private columnRecruiter As DataColumn
        
        Private columnUpline As DataColumn
        
        Private columnRank As DataColumn
        
        Private columnTrailerFlag As DataColumn
        
        Private columnBankAccount1 As DataColumn
        
        Private columnBankAccount2 As DataColumn
        
        Private columnGSTRegNo As DataColumn
        
        Private columnGSTRegDate As DataColumn
        
        Private columnBaseRateOvr As DataColumn
        
        Private columnCrSettlementLag As DataColumn
        
        Private columnSubAgentType As DataColumn
        
        Private columnqCompanyID As DataColumn
        
        Private columnFXSource As DataColumn
        
        Private columnLastKeyInBy As DataColumn
        
        Private columnLastKeyInDate As DataColumn
        
        ''' <summary>
        ''' Sets the table name before building the schema. InitClass runs between BeginInit and
        ''' EndInit so that setup is applied as one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AgentCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without creating columns.
        ''' table.DataSet must not be Nothing, because each comparison reads it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet. Settings left at the DataSet's value keep following the
            ' DataSet this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form. Two cultures with the same name count as
            ' equal, and the locale is not copied in that case.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used during deserialization. The base constructor restores columns and rows from the
        ''' serialization info, then InitVars binds the typed fields to those restored columns by
        ''' name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field set during schema setup. Use it in place of a Columns lookup by string
        ''' so a renamed column fails at compile time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAgentComCategoryColumn() As DataColumn
            Get
                Return Me.columnqAgentComCategory
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAgentTypeColumn() As DataColumn
            Get
                Return Me.columnqAgentType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAgencyCodeColumn() As DataColumn
            Get
                Return Me.columnqAgencyCode
            End Get
        End Property
        
        ''' <summary>
        ''' AgentName, like the other accessors here, returns its cached column. After a Clone of
        ''' this table, it only points at the copy's column if that copy's fields are bound again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AgentNameColumn() As DataColumn
            Get
                Return Me.columnAgentName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FUTMRegoDateColumn() As DataColumn
            Get
                Return Me.columnFUTMRegoDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FUTMRenewalDateColumn() As DataColumn
            Get
                Return Me.columnFUTMRenewalDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FMUTMColumn() As DataColumn
            Get
                Return Me.columnFMUTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Status column object itself, which callers can use for filtering, sorting or
        ''' reading row values by column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IncorporationNoColumn() As DataColumn
            Get
                Return Me.columnIncorporationNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContactPersonColumn() As DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DesignationColumn() As DataColumn
            Get
                Return Me.columnDesignation
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
