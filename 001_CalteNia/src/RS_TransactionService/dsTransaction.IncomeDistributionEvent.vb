' Defines the typed table of income distribution event rows that sits inside the dsTransaction
' dataset. InitClass builds a fixed set of columns and caches each one in a private field, so the
' rest of the class can reach a column without looking it up by name. Rows enter through the two
' AddIncomeDistributionEventRow overloads or through NewIncomeDistributionEventRow, are keyed and
' found by qEventID, and leave through RemoveIncomeDistributionEventRow. The base DataTable's
' change and delete notifications are raised again as typed events carrying an
' IncomeDistributionEventRow. Clone depends on InitVars to rebind the cached column fields, and
' GetTypedTableSchema supplies the XML schema type used when the table is serialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_TransactionService
    
    Partial Public Class dsTransaction
        Inherits DataSet
        
        Partial Public Class IncomeDistributionEventDataTable
            Inherits TypedTableBase(Of IncomeDistributionEventRow)
            
            ''' <summary>
            ''' qEventID column. The constraint added in InitClass makes it the table's primary key,
            ''' so it is non-null, unique and at most 15 characters, and it is the only column
            ''' FindByqEventID searches on.
            ''' </summary>
            Private columnqEventID As DataColumn
            
            ''' <summary>
            ''' Each column field is assigned in InitClass when the column is created and assigned
            ''' again by InitVars. It must refer to a column owned by this table instance, which is
            ''' why Clone calls InitVars on the copy.
            ''' </summary>
            Private columnDescription As DataColumn
            
            Private columnDistType As DataColumn
            
            ''' <summary>
            ''' DistNo is the only Int32 column. The other numeric columns are either Double (the
            ''' per-unit, price, NAV and rate columns) or Decimal (the amount and unit-count
            ''' columns).
            ''' </summary>
            Private columnDistNo As DataColumn
            
            Private columnqFundCode As DataColumn
            
            ''' <summary>
            ''' EntitlementDate, ExDate, PaymentDate and ReInvestDate are all DateTime columns that
            ''' InitClass marks as non-null.
            ''' </summary>
            Private columnEntitlementDate As DataColumn
            
            Private columnExDate As DataColumn
            
            Private columnPaymentDate As DataColumn
            
            Private columnReInvestDate As DataColumn
            
            ''' <summary>
            ''' GrossDistPerUnit, DistributionPerUnit, TaxRate, NewUnitPrice, NAVBeforeDistribution
            ''' and WTHTaxRate are Double. Arithmetic that mixes them with the Decimal amount
            ''' columns needs an explicit conversion between the two types.
            ''' </summary>
            Private columnGrossDistPerUnit As DataColumn
            
            Private columnDistributionPerUnit As DataColumn
            
            Private columnTotalUnits As DataColumn
            
            Private columnTaxRate As DataColumn
            
            Private columnReinvestAmt As DataColumn
            
            Private columnDividendEqualization As DataColumn
            
            Private columnTotalDistribution As DataColumn
            
            Private columnTaxableIncome As DataColumn
            
            Private columnLocalTaxation As DataColumn
            
            Private columnForeignTaxation As DataColumn
            
            Private columnNonAllowableExp As DataColumn
            
            Private columnNonTaxableInc As DataColumn
            
            Private columnNetDistAmount As DataColumn
            
            Private columnNewUnitPrice As DataColumn
            
            Private columnNAVBeforeDistribution As DataColumn
            
            Private columnWTHTaxRate As DataColumn
            
            Private columnWTHTaxAmt As DataColumn
            
            Private columnReinvestUnit As DataColumn
            
            Private columnWTHTaxUnit As DataColumn
            
            ''' <summary>
            ''' Status holds at most 5 characters and StatusDesc at most 100. Both are required.
            ''' </summary>
            Private columnStatus As DataColumn
            
            Private columnStatusDesc As DataColumn
            
            ''' <summary>
            ''' LastExecRecCount and TotalRecords are stored as Decimal, not as an integer type.
            ''' </summary>
            Private columnLastExecRecCount As DataColumn
            
            Private columnTotalRecords As DataColumn
            
            ''' <summary>
            ''' LastKeyInBy, LastKeyInDate, LastApprovedBy and LastApprovedDate are all non-null.
            ''' The long Add overload has no defaults, so every caller must supply all four.
            ''' </summary>
            Private columnLastKeyInBy As DataColumn
            
            Private columnLastKeyInDate As DataColumn
            
            Private columnLastApprovedBy As DataColumn
            
            Private columnLastApprovedDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As IncomeDistributionEventRow
                Get
                    ' Rows(index) throws for an index outside 0 to Count-1. Rows this table
                    ' creates come from NewRowFromBuilder, so the cast to
                    ' IncomeDistributionEventRow holds for them.
                    Return CType(Me.Rows(index),IncomeDistributionEventRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the OnRowChanging, OnRowChanged, OnRowDeleting and
            ''' OnRowDeleted overrides below, each after the base handler has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event IncomeDistributionEventRowChanging As IncomeDistributionEventRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event IncomeDistributionEventRowChanged As IncomeDistributionEventRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event IncomeDistributionEventRowDeleting As IncomeDistributionEventRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event IncomeDistributionEventRowDeleted As IncomeDistributionEventRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddIncomeDistributionEventRow(ByVal row As IncomeDistributionEventRow)
                ' Rows.Add checks the table's constraints as the row is attached. A null in a
                ' required column, a duplicate qEventID, or a row that belongs to another table
                ' all throw, and in that case the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddIncomeDistributionEventRow( _
                        ByVal qEventID As String,  _
                        ByVal Description As String,  _
                        ByVal DistType As String,  _
                        ByVal DistNo As Integer,  _
                        ByVal qFundCode As String,  _
                        ByVal EntitlementDate As Date,  _
                        ByVal ExDate As Date,  _
                        ByVal PaymentDate As Date,  _
                        ByVal ReInvestDate As Date,  _
                        ByVal GrossDistPerUnit As Double,  _
                        ByVal DistributionPerUnit As Double,  _
                        ByVal TotalUnits As Decimal,  _
                        ByVal TaxRate As Double,  _
                        ByVal ReinvestAmt As Decimal,  _
                        ByVal DividendEqualization As Decimal,  _
                        ByVal TotalDistribution As Decimal,  _
                        ByVal TaxableIncome As Decimal,  _
                        ByVal LocalTaxation As Decimal,  _
                        ByVal ForeignTaxation As Decimal,  _
                        ByVal NonAllowableExp As Decimal,  _
                        ByVal NonTaxableInc As Decimal,  _
                        ByVal NetDistAmount As Decimal,  _
                        ByVal NewUnitPrice As Double,  _
                        ByVal NAVBeforeDistribution As Double,  _
                        ByVal WTHTaxRate As Double,  _
                        ByVal WTHTaxAmt As Decimal,  _
                        ByVal ReinvestUnit As Decimal,  _
                        ByVal WTHTaxUnit As Decimal,  _
                        ByVal Status As String,  _
                        ByVal StatusDesc As String,  _
                        ByVal LastExecRecCount As Decimal,  _
                        ByVal TotalRecords As Decimal,  _
                        ByVal LastKeyInBy As String,  _
                        ByVal LastKeyInDate As Date,  _
                        ByVal LastApprovedBy As String,  _
                        ByVal LastApprovedDate As Date) As IncomeDistributionEventRow
                ' NewRow goes through NewRowFromBuilder, so this is a typed row that is still
                ' detached from the table.
                Dim rowIncomeDistributionEventRow As IncomeDistributionEventRow = CType(Me.NewRow,IncomeDistributionEventRow)
                ' Values are matched to columns by position, so this array must follow the column
                ' order in InitClass. For example, DistNo is at index 3 and lands in the fourth
                ' column added. The array has 36 values, so the 37th column, FundCoID, keeps
                ' whatever NewRow gave it.
                Dim columnValuesArray() As Object = New Object() {qEventID, Description, DistType, DistNo, qFundCode, EntitlementDate, ExDate, PaymentDate, ReInvestDate, GrossDistPerUnit, DistributionPerUnit, TotalUnits, TaxRate, ReinvestAmt, DividendEqualization, TotalDistribution, TaxableIncome, LocalTaxation, ForeignTaxation, NonAllowableExp, NonTaxableInc, NetDistAmount, NewUnitPrice, NAVBeforeDistribution, WTHTaxRate, WTHTaxAmt, ReinvestUnit, WTHTaxUnit, Status, StatusDesc, LastExecRecCount, TotalRecords, LastKeyInBy, LastKeyInDate, LastApprovedBy, LastApprovedDate}
                rowIncomeDistributionEventRow.ItemArray = columnValuesArray
                ' Attaching the row is where the primary key and non-null rules are enforced. If
                ' Add throws, the row stays detached and the function returns nothing.
                Me.Rows.Add(rowIncomeDistributionEventRow)
                Return rowIncomeDistributionEventRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqEventID(ByVal qEventID As String) As IncomeDistributionEventRow
                ' Rows.Find uses the primary key declared in InitClass. The key has a single
                ' column, so the key array has one element. When no row matches, Find returns
                ' Nothing and the cast keeps it as Nothing.
                Return CType(Me.Rows.Find(New Object() {qEventID}),IncomeDistributionEventRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the rows, and it creates the new table
                ' through CreateInstance, so this cast succeeds. InitVars then re-reads every
                ' column by name so the clone's cached fields point at the clone's own columns.
                Dim cln As IncomeDistributionEventDataTable = CType(MyBase.Clone,IncomeDistributionEventDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Both the base Clone and other copy operations call this, so they produce this
                ' subtype rather than a plain DataTable.
                Return New IncomeDistributionEventDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Looking up a column by a name the collection does not hold returns Nothing
                ' rather than throwing. Each name here must therefore match the name used in
                ' InitClass exactly, or the field is silently left empty.
                Me.columnqEventID = MyBase.Columns("qEventID")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnDistType = MyBase.Columns("DistType")
                Me.columnDistNo = MyBase.Columns("DistNo")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnEntitlementDate = MyBase.Columns("EntitlementDate")
                Me.columnExDate = MyBase.Columns("ExDate")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnReInvestDate = MyBase.Columns("ReInvestDate")
                Me.columnGrossDistPerUnit = MyBase.Columns("GrossDistPerUnit")
                Me.columnDistributionPerUnit = MyBase.Columns("DistributionPerUnit")
                Me.columnTotalUnits = MyBase.Columns("TotalUnits")
                Me.columnTaxRate = MyBase.Columns("TaxRate")
                Me.columnReinvestAmt = MyBase.Columns("ReinvestAmt")
                Me.columnDividendEqualization = MyBase.Columns("DividendEqualization")
                Me.columnTotalDistribution = MyBase.Columns("TotalDistribution")
                Me.columnTaxableIncome = MyBase.Columns("TaxableIncome")
                Me.columnLocalTaxation = MyBase.Columns("LocalTaxation")
                Me.columnForeignTaxation = MyBase.Columns("ForeignTaxation")
                Me.columnNonAllowableExp = MyBase.Columns("NonAllowableExp")
                Me.columnNonTaxableInc = MyBase.Columns("NonTaxableInc")
                Me.columnNetDistAmount = MyBase.Columns("NetDistAmount")
                Me.columnNewUnitPrice = MyBase.Columns("NewUnitPrice")
                Me.columnNAVBeforeDistribution = MyBase.Columns("NAVBeforeDistribution")
                Me.columnWTHTaxRate = MyBase.Columns("WTHTaxRate")
                Me.columnWTHTaxAmt = MyBase.Columns("WTHTaxAmt")
                Me.columnReinvestUnit = MyBase.Columns("ReinvestUnit")
                Me.columnWTHTaxUnit = MyBase.Columns("WTHTaxUnit")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnStatusDesc = MyBase.Columns("StatusDesc")
                Me.columnLastExecRecCount = MyBase.Columns("LastExecRecCount")
                Me.columnTotalRecords = MyBase.Columns("TotalRecords")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
                Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
                ' FundCoID is rebound here like the other columns, even though neither Add
                ' overload assigns it a value.
                Me.columnFundCoID = MyBase.Columns("FundCoID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes their positions, which the
                ' ItemArray in the long Add overload depends on. MappingType.Element makes each
                ' column serialize as a child XML element of the row.
                Me.columnqEventID = New DataColumn("qEventID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventID)
                Me.columnDescription = New DataColumn("Description", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnDistType = New DataColumn("DistType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistType)
                Me.columnDistNo = New DataColumn("DistNo", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistNo)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnEntitlementDate = New DataColumn("EntitlementDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEntitlementDate)
                Me.columnExDate = New DataColumn("ExDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnPaymentDate = New DataColumn("PaymentDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnReInvestDate = New DataColumn("ReInvestDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvestDate)
                Me.columnGrossDistPerUnit = New DataColumn("GrossDistPerUnit", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossDistPerUnit)
                Me.columnDistributionPerUnit = New DataColumn("DistributionPerUnit", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistributionPerUnit)
                Me.columnTotalUnits = New DataColumn("TotalUnits", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnits)
                Me.columnTaxRate = New DataColumn("TaxRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnReinvestAmt = New DataColumn("ReinvestAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReinvestAmt)
                Me.columnDividendEqualization = New DataColumn("DividendEqualization", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDividendEqualization)
                Me.columnTotalDistribution = New DataColumn("TotalDistribution", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalDistribution)
                Me.columnTaxableIncome = New DataColumn("TaxableIncome", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxableIncome)
                Me.columnLocalTaxation = New DataColumn("LocalTaxation", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalTaxation)
                Me.columnForeignTaxation = New DataColumn("ForeignTaxation", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignTaxation)
                Me.columnNonAllowableExp = New DataColumn("NonAllowableExp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonAllowableExp)
                Me.columnNonTaxableInc = New DataColumn("NonTaxableInc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonTaxableInc)
                Me.columnNetDistAmount = New DataColumn("NetDistAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetDistAmount)
                Me.columnNewUnitPrice = New DataColumn("NewUnitPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewUnitPrice)
                Me.columnNAVBeforeDistribution = New DataColumn("NAVBeforeDistribution", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVBeforeDistribution)
                Me.columnWTHTaxRate = New DataColumn("WTHTaxRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxRate)
                Me.columnWTHTaxAmt = New DataColumn("WTHTaxAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxAmt)
                Me.columnReinvestUnit = New DataColumn("ReinvestUnit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReinvestUnit)
                Me.columnWTHTaxUnit = New DataColumn("WTHTaxUnit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxUnit)
                Me.columnStatus = New DataColumn("Status", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnStatusDesc = New DataColumn("StatusDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatusDesc)
                Me.columnLastExecRecCount = New DataColumn("LastExecRecCount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastExecRecCount)
                Me.columnTotalRecords = New DataColumn("TotalRecords", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalRecords)
                Me.columnLastKeyInBy = New DataColumn("LastKeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New DataColumn("LastKeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnLastApprovedBy = New DataColumn("LastApprovedBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedBy)
                Me.columnLastApprovedDate = New DataColumn("LastApprovedDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedDate)
                ' FundCoID is added last and, unlike the other columns, gets no AllowDBNull or
                ' MaxLength setting below. It therefore keeps the DataColumn defaults: nulls are
                ' allowed and there is no length limit.
                Me.columnFundCoID = New DataColumn("FundCoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCoID)
                ' Passing true makes this unique constraint the primary key, which FindByqEventID
                ' needs. A second row with the same qEventID throws a ConstraintException when it
                ' is attached.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventID}, true))
                ' These two settings restate for qEventID what the primary-key constraint already
                ' enforces.
                Me.columnqEventID.AllowDBNull = false
                Me.columnqEventID.Unique = true
                Me.columnqEventID.MaxLength = 15
                ' Every column except FundCoID is made non-null below. A row built with
                ' NewIncomeDistributionEventRow must therefore have each of these columns filled
                ' before it is added, or Rows.Add throws.
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 100
                Me.columnDistType.AllowDBNull = false
                Me.columnDistType.MaxLength = 50
                Me.columnDistNo.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnEntitlementDate.AllowDBNull = false
                Me.columnExDate.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnReInvestDate.AllowDBNull = false
                Me.columnGrossDistPerUnit.AllowDBNull = false
                Me.columnDistributionPerUnit.AllowDBNull = false
                Me.columnTotalUnits.AllowDBNull = false
                Me.columnTaxRate.AllowDBNull = false
                Me.columnReinvestAmt.AllowDBNull = false
                Me.columnDividendEqualization.AllowDBNull = false
                Me.columnTotalDistribution.AllowDBNull = false
                Me.columnTaxableIncome.AllowDBNull = false
                Me.columnLocalTaxation.AllowDBNull = false
                Me.columnForeignTaxation.AllowDBNull = false
                Me.columnNonAllowableExp.AllowDBNull = false
                Me.columnNonTaxableInc.AllowDBNull = false
                Me.columnNetDistAmount.AllowDBNull = false
                Me.columnNewUnitPrice.AllowDBNull = false
                Me.columnNAVBeforeDistribution.AllowDBNull = false
                Me.columnWTHTaxRate.AllowDBNull = false
                Me.columnWTHTaxAmt.AllowDBNull = false
                Me.columnReinvestUnit.AllowDBNull = false
                Me.columnWTHTaxUnit.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Five characters is the limit for Status, so longer codes are rejected.
                Me.columnStatus.MaxLength = 5
                Me.columnStatusDesc.AllowDBNull = false
                Me.columnStatusDesc.MaxLength = 100
                Me.columnLastExecRecCount.AllowDBNull = false
                Me.columnTotalRecords.AllowDBNull = false
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnLastApprovedBy.AllowDBNull = false
                Me.columnLastApprovedBy.MaxLength = 50
                Me.columnLastApprovedDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewIncomeDistributionEventRow() As IncomeDistributionEventRow
                ' Returns a detached row whose columns are unset, since InitClass gives none of
                ' them a default value. The caller fills the row and then passes it to the
                ' AddIncomeDistributionEventRow(row) overload.
                Return CType(Me.NewRow,IncomeDistributionEventRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, which is how every row created by this table becomes
                ' an IncomeDistributionEventRow.
                Return New IncomeDistributionEventRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, for example when it builds typed
                ' row arrays.
                Return GetType(IncomeDistributionEventRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the untyped DataTable.RowChanged event
                ' run before the typed handlers.
                MyBase.OnRowChanged(e)
                ' Tests the delegate field that Visual Basic creates behind the event, so no
                ' event-args object is allocated when no typed handler is attached.
                If (Not (Me.IncomeDistributionEventRowChangedEvent) Is Nothing) Then
                    RaiseEvent IncomeDistributionEventRowChanged(Me, New IncomeDistributionEventRowChangeEvent(CType(e.Row,IncomeDistributionEventRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.IncomeDistributionEventRowChangingEvent) Is Nothing) Then
                    ' The typed event-args object wraps the same row and action the base event
                    ' received. Only the type of the row differs.
                    RaiseEvent IncomeDistributionEventRowChanging(Me, New IncomeDistributionEventRowChangeEvent(CType(e.Row,IncomeDistributionEventRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.IncomeDistributionEventRowDeletedEvent) Is Nothing) Then
                    ' By the time this event fires the row is in the deleted state, so handlers
                    ' can no longer read its current values. OnRowDeleting is the point where
                    ' those values are still available.
                    RaiseEvent IncomeDistributionEventRowDeleted(Me, New IncomeDistributionEventRowChangeEvent(CType(e.Row,IncomeDistributionEventRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.IncomeDistributionEventRowDeletingEvent) Is Nothing) Then
                    ' e.Action tells the handler which operation triggered the event.
                    RaiseEvent IncomeDistributionEventRowDeleting(Me, New IncomeDistributionEventRowChangeEvent(CType(e.Row,IncomeDistributionEventRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveIncomeDistributionEventRow(ByVal row As IncomeDistributionEventRow)
                ' Rows.Remove takes the row out of the table outright, rather than marking it
                ' deleted the way row.Delete does. No pending delete is left on the table for a
                ' later update to find.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the complex type for this table as a sequence of two wildcards, plus two
                ' fixed attributes that name the dataset namespace and this table's type name.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new dsTransaction is created here only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsTransaction = New dsTransaction()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' such as an inline schema, and validates them laxly.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' MaxOccurs is left at its default of 1, so together with MinOccurs 1 this
                ' wildcard requires exactly one diffgram element.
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
                attribute2.FixedValue = "IncomeDistributionEventDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' dsSchema is added to the set only when no byte-identical schema with the same
                ' target namespace is already present. If the namespace is absent altogether, the
                ' comparison is skipped.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate from the
                        ' set is then serialized into s2 so the two can be compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write keeps bytes from the previous
                            ' candidate from lingering in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length settles the comparison without reading any
                            ' bytes. For example, 1200 bytes against 1199 moves straight on to the
                            ' next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or when s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reaching its end means every byte matched. An identical
                                ' schema is already in the set, so the type is returned without
                                ' adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path out of the Try,
                        ' including the early Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace is absent from the set or no schema under it
                ' matches byte for byte. Only in those cases is the dataset schema added before
                ' the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
