' Provides typed access to the agent account history table and to the sp_CreateAgentPair table
' inside the dsAgent DataSet. AgentAccountHstDataTable builds 23 non-null columns in InitClass,
' keyed on closeDate plus qAgentCode, and keeps a field for each column. InitVars refills those
' fields by column name whenever the table is rebuilt without InitClass, as Clone does. Rows are
' built through NewRow and added through AddAgentAccountHstRow, looked up with
' FindBycloseDateqAgentCode, and reported through typed row events. GetTypedTableSchema supplies
' the XML schema type for the table and registers the DataSet schema in the caller's schema set at
' most once.
Namespace RS_AgentService
    
    Partial Public Class dsAgent
        Inherits Global.System.Data.DataSet
        
        Partial Public Class AgentAccountHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of AgentAccountHstRow)
            
            ''' <summary>
            ''' Cached reference to the closeDate column, the first half of the table's primary key.
            ''' It is set by InitClass on construction and reset by InitVars after cloning, and it
            ''' must stay in step with the column of the same name.
            ''' </summary>
            Private columncloseDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Second half of the primary key. InitClass limits it to 15 characters and makes it
            ''' non-null.
            ''' </summary>
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnPrevCloseDate As Global.System.Data.DataColumn
            
            Private columnlastPaidDate As Global.System.Data.DataColumn
            
            Private columnSaleVolume As Global.System.Data.DataColumn
            
            Private columnSaleVolwComm As Global.System.Data.DataColumn
            
            Private columnBaseComm As Global.System.Data.DataColumn
            
            Private columnTrailerComm As Global.System.Data.DataColumn
            
            Private columnOverrideSaleComm As Global.System.Data.DataColumn
            
            Private columnOverrideTrailerComm As Global.System.Data.DataColumn
            
            Private columnTotalCommEarn As Global.System.Data.DataColumn
            
            Private columnCommGST As Global.System.Data.DataColumn
            
            Private columnCommPaid As Global.System.Data.DataColumn
            
            Private columnBFTrailerComm As Global.System.Data.DataColumn
            
            Private columnBFOvrTrailerComm As Global.System.Data.DataColumn
            
            Private columnBFOverrideComm As Global.System.Data.DataColumn
            
            Private columnBFBaseComm As Global.System.Data.DataColumn
            
            Private columnBFCommGST As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Like every column field here, this one is Nothing until InitClass or InitVars
            ''' assigns it, so the matching Column property returns Nothing before then.
            ''' </summary>
            Private columnBFCummEarn As Global.System.Data.DataColumn
            
            Private columnBFCummPaid As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' InitClass limits this column to 50 characters. A longer value is rejected when it is
            ''' assigned to the row.
            ''' </summary>
            Private columnLastKeyInBy As Global.System.Data.DataColumn
            
            Private columnLastKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' InitClass limits Currency to 3 characters, and it is the last column, so it is the
            ''' final entry in the value array built by AddAgentAccountHstRow.
            ''' </summary>
            Private columnCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Returns the cached column object rather than looking it up by name, so callers see
            ''' whatever InitClass or InitVars last stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BFCummEarnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBFCummEarn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BFCummPaidColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBFCummPaid
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LastKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LastKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not been
            ''' accepted yet. Browsable(false) keeps it out of designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes straight into Rows, so an index outside 0 to Count - 1 throws. The cast
            ''' holds for rows this table created, because NewRowFromBuilder always builds
            ''' AgentAccountHstRow objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AgentAccountHstRow
                Get
                    Return CType(Me.Rows(index),AgentAccountHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRowChanging, OnRowChanged, OnRowDeleting
            ''' and OnRowDeleted overrides, each after the base handler has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AgentAccountHstRowChanging As AgentAccountHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AgentAccountHstRowChanged As AgentAccountHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AgentAccountHstRowDeleting As AgentAccountHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AgentAccountHstRowDeleted As AgentAccountHstRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddAgentAccountHstRow(ByVal row As AgentAccountHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. Each argument is required because every
            ''' column is non-null, and the argument order is the column order set in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddAgentAccountHstRow( _
                        ByVal closeDate As Date,  _
                        ByVal qAgentCode As String,  _
                        ByVal PrevCloseDate As Date,  _
                        ByVal lastPaidDate As Date,  _
                        ByVal SaleVolume As Decimal,  _
                        ByVal SaleVolwComm As Decimal,  _
                        ByVal BaseComm As Decimal,  _
                        ByVal TrailerComm As Decimal,  _
                        ByVal OverrideSaleComm As Decimal,  _
                        ByVal OverrideTrailerComm As Decimal,  _
                        ByVal TotalCommEarn As Decimal,  _
                        ByVal CommGST As Decimal,  _
                        ByVal CommPaid As Decimal,  _
                        ByVal BFTrailerComm As Decimal,  _
                        ByVal BFOvrTrailerComm As Decimal,  _
                        ByVal BFOverrideComm As Decimal,  _
                        ByVal BFBaseComm As Decimal,  _
                        ByVal BFCommGST As Decimal,  _
                        ByVal BFCummEarn As Decimal,  _
                        ByVal BFCummPaid As Decimal,  _
                        ByVal LastKeyInBy As String,  _
                        ByVal LastKeyInDate As Date,  _
                        ByVal Currency As String) As AgentAccountHstRow
                Dim rowAgentAccountHstRow As AgentAccountHstRow = CType(Me.NewRow,AgentAccountHstRow)
                ' Position in this array is column ordinal. For example, element 0 goes to
                ' closeDate and element 22 goes to Currency, so reordering the Columns.Add calls
                ' in InitClass silently shifts values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {closeDate, qAgentCode, PrevCloseDate, lastPaidDate, SaleVolume, SaleVolwComm, BaseComm, TrailerComm, OverrideSaleComm, OverrideTrailerComm, TotalCommEarn, CommGST, CommPaid, BFTrailerComm, BFOvrTrailerComm, BFOverrideComm, BFBaseComm, BFCommGST, BFCummEarn, BFCummPaid, LastKeyInBy, LastKeyInDate, Currency}
                ' Assigning ItemArray converts and checks each value against its column. An
                ' over-long qAgentCode, LastKeyInBy or Currency throws here, before the row is
                ' added.
                rowAgentAccountHstRow.ItemArray = columnValuesArray
                ' The primary key is checked on add. A second call with the same closeDate and
                ' qAgentCode throws a ConstraintException, and no row is added.
                Me.Rows.Add(rowAgentAccountHstRow)
                Return rowAgentAccountHstRow
            End Function
            
            ''' <summary>
            ''' Relies on the primary key that InitClass sets through Constraint1. The key values
            ''' must be given in key order, closeDate then qAgentCode, and the result is Nothing
            ''' when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindBycloseDateqAgentCode(ByVal closeDate As Date, ByVal qAgentCode As String) As AgentAccountHstRow
                Return CType(Me.Rows.Find(New Object() {closeDate, qAgentCode}),AgentAccountHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but not this class's column fields, so InitVars
                ' rebinds them by name. Without that call every Column property on the clone would
                ' return Nothing.
                Dim cln As AgentAccountHstDataTable = CType(MyBase.Clone,AgentAccountHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone uses this to create its copy, which is why the CType to
                ' AgentAccountHstDataTable in Clone succeeds.
                Return New AgentAccountHstDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columncloseDate = MyBase.Columns("closeDate")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnPrevCloseDate = MyBase.Columns("PrevCloseDate")
                Me.columnlastPaidDate = MyBase.Columns("lastPaidDate")
                Me.columnSaleVolume = MyBase.Columns("SaleVolume")
                Me.columnSaleVolwComm = MyBase.Columns("SaleVolwComm")
                Me.columnBaseComm = MyBase.Columns("BaseComm")
                Me.columnTrailerComm = MyBase.Columns("TrailerComm")
                Me.columnOverrideSaleComm = MyBase.Columns("OverrideSaleComm")
                Me.columnOverrideTrailerComm = MyBase.Columns("OverrideTrailerComm")
                Me.columnTotalCommEarn = MyBase.Columns("TotalCommEarn")
                Me.columnCommGST = MyBase.Columns("CommGST")
                Me.columnCommPaid = MyBase.Columns("CommPaid")
                Me.columnBFTrailerComm = MyBase.Columns("BFTrailerComm")
                Me.columnBFOvrTrailerComm = MyBase.Columns("BFOvrTrailerComm")
                Me.columnBFOverrideComm = MyBase.Columns("BFOverrideComm")
                Me.columnBFBaseComm = MyBase.Columns("BFBaseComm")
                Me.columnBFCommGST = MyBase.Columns("BFCommGST")
                Me.columnBFCummEarn = MyBase.Columns("BFCummEarn")
                Me.columnBFCummPaid = MyBase.Columns("BFCummPaid")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnCurrency = MyBase.Columns("Currency")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                Me.columncloseDate = New Global.System.Data.DataColumn("closeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncloseDate)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnPrevCloseDate = New Global.System.Data.DataColumn("PrevCloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrevCloseDate)
                Me.columnlastPaidDate = New Global.System.Data.DataColumn("lastPaidDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnlastPaidDate)
                Me.columnSaleVolume = New Global.System.Data.DataColumn("SaleVolume", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSaleVolume)
                Me.columnSaleVolwComm = New Global.System.Data.DataColumn("SaleVolwComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSaleVolwComm)
                Me.columnBaseComm = New Global.System.Data.DataColumn("BaseComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseComm)
                Me.columnTrailerComm = New Global.System.Data.DataColumn("TrailerComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerComm)
                Me.columnOverrideSaleComm = New Global.System.Data.DataColumn("OverrideSaleComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideSaleComm)
                Me.columnOverrideTrailerComm = New Global.System.Data.DataColumn("OverrideTrailerComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideTrailerComm)
                Me.columnTotalCommEarn = New Global.System.Data.DataColumn("TotalCommEarn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalCommEarn)
                Me.columnCommGST = New Global.System.Data.DataColumn("CommGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommGST)
                Me.columnCommPaid = New Global.System.Data.DataColumn("CommPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommPaid)
                Me.columnBFTrailerComm = New Global.System.Data.DataColumn("BFTrailerComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFTrailerComm)
                Me.columnBFOvrTrailerComm = New Global.System.Data.DataColumn("BFOvrTrailerComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFOvrTrailerComm)
                Me.columnBFOverrideComm = New Global.System.Data.DataColumn("BFOverrideComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFOverrideComm)
                Me.columnBFBaseComm = New Global.System.Data.DataColumn("BFBaseComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFBaseComm)
                Me.columnBFCommGST = New Global.System.Data.DataColumn("BFCommGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCommGST)
                Me.columnBFCummEarn = New Global.System.Data.DataColumn("BFCummEarn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCummEarn)
                Me.columnBFCummPaid = New Global.System.Data.DataColumn("BFCummPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCummPaid)
                Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                ' Passing true makes this unique constraint the table's PrimaryKey, which
                ' Rows.Find in FindBycloseDateqAgentCode needs. Without it Find would throw
                ' because the table has no key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncloseDate, Me.columnqAgentCode}, true))
                ' No column in this table accepts DBNull, and none is given a default. A row from
                ' NewAgentAccountHstRow therefore has to have every column set before it can be
                ' added.
                Me.columncloseDate.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnPrevCloseDate.AllowDBNull = false
                Me.columnlastPaidDate.AllowDBNull = false
                Me.columnSaleVolume.AllowDBNull = false
                Me.columnSaleVolwComm.AllowDBNull = false
                Me.columnBaseComm.AllowDBNull = false
                Me.columnTrailerComm.AllowDBNull = false
                Me.columnOverrideSaleComm.AllowDBNull = false
                Me.columnOverrideTrailerComm.AllowDBNull = false
                Me.columnTotalCommEarn.AllowDBNull = false
                Me.columnCommGST.AllowDBNull = false
                Me.columnCommPaid.AllowDBNull = false
                Me.columnBFTrailerComm.AllowDBNull = false
                Me.columnBFOvrTrailerComm.AllowDBNull = false
                Me.columnBFOverrideComm.AllowDBNull = false
                Me.columnBFBaseComm.AllowDBNull = false
                Me.columnBFCommGST.AllowDBNull = false
                Me.columnBFCummEarn.AllowDBNull = false
                Me.columnBFCummPaid.AllowDBNull = false
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnCurrency.AllowDBNull = false
                Me.columnCurrency.MaxLength = 3
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewAgentAccountHstRow() As AgentAccountHstRow
                Return CType(Me.NewRow,AgentAccountHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow, so every row this table creates is an
                ' AgentAccountHstRow, which the casts elsewhere in the class depend on.
                Return New AgentAccountHstRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use when it creates typed row arrays.
                Return GetType(AgentAccountHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are notified
                ' before the typed event fires with the same row and action.
                MyBase.OnRowChanged(e)
                RaiseEvent AgentAccountHstRowChanged(Me, New AgentAccountHstRowChangeEvent(CType(e.Row,AgentAccountHstRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed. The typed event carries the same row and
                ' DataRowAction as the untyped RowChanging.
                MyBase.OnRowChanging(e)
                RaiseEvent AgentAccountHstRowChanging(Me, New AgentAccountHstRowChangeEvent(CType(e.Row,AgentAccountHstRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this typed event fires, the row is already in the Deleted state.
                MyBase.OnRowDeleted(e)
                RaiseEvent AgentAccountHstRowDeleted(Me, New AgentAccountHstRowChangeEvent(CType(e.Row,AgentAccountHstRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires while the row is still intact, so handlers can still read its current
                ' values.
                MyBase.OnRowDeleting(e)
                RaiseEvent AgentAccountHstRowDeleting(Me, New AgentAccountHstRowChangeEvent(CType(e.Row,AgentAccountHstRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveAgentAccountHstRow(ByVal row As AgentAccountHstRow)
                ' Rows.Remove takes the row out of the collection and does not leave it in the
                ' Deleted state. A later data-adapter update will therefore not delete it from the
                ' database, whereas calling Delete on the row would.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dsAgent is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsAgent = New dsAgent()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue let any number of schema elements,
                ' including none, come before the data.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, means exactly one DiffGram
                ' element must follow.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace value comes from the DataSet, so the table type stays tied
                ' to whatever namespace dsAgent declares.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "AgentAccountHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already registered under the same target namespace can be
                ' duplicates. When there are none, control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once, and each candidate in xs is
                        ' compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so that bytes left from the
                            ' previous schema cannot lengthen it or spoil the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so the byte scan
                            ' is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the end of s1 or at the first differing byte. For example, with
                                ' two 100-byte streams that differ at the 40th byte, s1 stops at
                                ' Position 40, which is short of 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already registered and the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and any exception, so both memory streams
                        ' are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched byte for byte, or when none existed
                ' for the namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CreateAgentPairDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CreateAgentPairRow)
            
            ''' <summary>
            ''' Sets the table name before building the schema. InitClass runs between BeginInit and
            ''' EndInit so the table is in initialization mode while its schema is being set up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_CreateAgentPair"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' source's DataSet. Settings that match are left for this table to take from
                ' whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, even when they match the
                ' DataSet's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Counts every entry in Rows, including deleted rows not yet accepted.
            ''' Browsable(false) hides it in designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows. An index outside 0 to Count - 1 throws, just as it does on
            ''' the untyped collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CreateAgentPairRow
                Get
                    Return CType(Me.Rows(index),sp_CreateAgentPairRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
