' Holds part of a typed DataSet: a table of performance fee equalisation transaction rows, and the
' constructor of a second table built from a stored procedure result. InitClass defines the 30
' columns in a fixed order, marks every one as not null and makes qEventID the unique primary key.
' InitVars binds the column fields to those columns again after a clone. Rows are made through
' NewRow, which calls NewRowFromBuilder, so every row is a PerfFeeEqualisationTrnRow. The On...
' overrides pass each base row event on as a typed event. GetTypedTableSchema gives the XML schema
' for serialization and adds the dataset schema to the set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_TransactionService
Partial Public Class dsTransaction
    Inherits DataSet
    
    Partial Public Class PerfFeeEqualisationTrnDataTable
        Inherits TypedTableBase(Of PerfFeeEqualisationTrnRow)
        
        ''' <summary>
        ''' Key column. InitClass creates it, and InitVars looks it up again by name so that a
        ''' cloned table uses its own column object.
        ''' </summary>
        Private columnqEventID As DataColumn
        
        Private columnValueDate As DataColumn
        
        Private columnAccDate As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnqAccountCode As DataColumn
        
        Private columnqAgentCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        ''' <summary>
        ''' Unit and amount columns (Units and the ...Amt and ...Unit columns) are Decimal, while
        ''' the price, rate and high-water-mark columns are Double, so the two groups round
        ''' differently.
        ''' </summary>
        Private columnUnits As DataColumn
        
        Private columnAccountHWM As DataColumn
        
        Private columnFundHWM As DataColumn
        
        Private columnNAVPrice As DataColumn
        
        Private columnGrossPerfFeePrice As DataColumn
        
        Private columnPerfFeeRate As DataColumn
        
        Private columnHurdleRate As DataColumn
        
        Private columnPerfFeePayable As DataColumn
        
        Private columnHurdlePrice As DataColumn
        
        Private columnEqualCreditIssue As DataColumn
        
        Private columnEqualCreditLoss As DataColumn
        
        Private columnContRedemption As DataColumn
        
        Private columnTrueValuePerShare As DataColumn
        
        Private columnEqualCreditAmt As DataColumn
        
        Private columnEqualCreditUnit As DataColumn
        
        Private columnContRedeemAmt As DataColumn
        
        Private columnContRedeemUnit As DataColumn
        
        ''' <summary>
        ''' RedeemFlag is the table's only Boolean column. It sits at position 24 of the value array
        ''' built in AddPerfFeeEqualisationTrnRow.
        ''' </summary>
        Private columnRedeemFlag As DataColumn
        
        Private columnUploadFlag As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        ''' <summary>
        ''' Limited to 19 characters in InitClass, the same limit as qEventID.
        ''' </summary>
        Private columnRedeemTrnID As DataColumn
        
        Private columnPerfFeePayableAmt As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PerfFeeEqualisationTrnRow
            Get
                ' Casts the base row to the typed row. The cast always works because
                ' NewRowFromBuilder creates every row. An index outside 0 to Rows.Count - 1 fails
                ' inside Rows.
                Return CType(Me.Rows(index),PerfFeeEqualisationTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised only from the matching On... overrides, and only
        ''' when a handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PerfFeeEqualisationTrnRowChanging As PerfFeeEqualisationTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PerfFeeEqualisationTrnRowChanged As PerfFeeEqualisationTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PerfFeeEqualisationTrnRowDeleting As PerfFeeEqualisationTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PerfFeeEqualisationTrnRowDeleted As PerfFeeEqualisationTrnRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPerfFeeEqualisationTrnRow(ByVal row As PerfFeeEqualisationTrnRow)
            ' The row should come from NewPerfFeeEqualisationTrnRow on this table, with every
            ' column filled. Every column rejects nulls, and a qEventID that is already present
            ' breaks the unique constraint when the row is added.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPerfFeeEqualisationTrnRow( _
                    ByVal qEventID As String,  _
                    ByVal ValueDate As Date,  _
                    ByVal AccDate As Date,  _
                    ByVal qMasterID As String,  _
                    ByVal qAccountCode As String,  _
                    ByVal qAgentCode As String,  _
                    ByVal qFundCode As String,  _
                    ByVal Units As Decimal,  _
                    ByVal AccountHWM As Double,  _
                    ByVal FundHWM As Double,  _
                    ByVal NAVPrice As Double,  _
                    ByVal GrossPerfFeePrice As Double,  _
                    ByVal PerfFeeRate As Double,  _
                    ByVal HurdleRate As Double,  _
                    ByVal PerfFeePayable As Double,  _
                    ByVal HurdlePrice As Double,  _
                    ByVal EqualCreditIssue As Double,  _
                    ByVal EqualCreditLoss As Double,  _
                    ByVal ContRedemption As Double,  _
                    ByVal TrueValuePerShare As Double,  _
                    ByVal EqualCreditAmt As Decimal,  _
                    ByVal EqualCreditUnit As Decimal,  _
                    ByVal ContRedeemAmt As Decimal,  _
                    ByVal ContRedeemUnit As Decimal,  _
                    ByVal RedeemFlag As Boolean,  _
                    ByVal UploadFlag As String,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal RedeemTrnID As String,  _
                    ByVal PerfFeePayableAmt As Decimal) As PerfFeeEqualisationTrnRow
            ' The new row starts out detached. Its values are set first, and the row is then added
            ' in one step, so the constraints are checked against a complete row.
            Dim rowPerfFeeEqualisationTrnRow As PerfFeeEqualisationTrnRow = CType(Me.NewRow,PerfFeeEqualisationTrnRow)
            ' The order must match the column order in InitClass. qEventID is index 0, Units index
            ' 7, RedeemFlag index 24 and PerfFeePayableAmt index 29, which gives 30 values for 30
            ' columns. Swapping two arguments of the same type would put values in the wrong
            ' columns without any error.
            Dim columnValuesArray() As Object = New Object() {qEventID, ValueDate, AccDate, qMasterID, qAccountCode, qAgentCode, qFundCode, Units, AccountHWM, FundHWM, NAVPrice, GrossPerfFeePrice, PerfFeeRate, HurdleRate, PerfFeePayable, HurdlePrice, EqualCreditIssue, EqualCreditLoss, ContRedemption, TrueValuePerShare, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit, RedeemFlag, UploadFlag, KeyInBy, KeyInDate, RedeemTrnID, PerfFeePayableAmt}
            ' Strings longer than a column's MaxLength are rejected when ItemArray is assigned.
            ' For example, a 20-character qEventID exceeds the limit of 19. A Nothing string
            ' leaves its column empty, which the not-null rule rejects on Add.
            rowPerfFeeEqualisationTrnRow.ItemArray = columnValuesArray
            ' This is where uniqueness and not-null are enforced. A failure here leaves the row
            ' detached and the table unchanged.
            Me.Rows.Add(rowPerfFeeEqualisationTrnRow)
            Return rowPerfFeeEqualisationTrnRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqEventID(ByVal qEventID As String) As PerfFeeEqualisationTrnRow
            ' Rows.Find works only because the constraint in InitClass marks qEventID as the
            ' primary key. It returns Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {qEventID}),PerfFeeEqualisationTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure through CreateInstance, so the cast to the typed
            ' table succeeds.
            Dim cln As PerfFeeEqualisationTrnDataTable = CType(MyBase.Clone,PerfFeeEqualisationTrnDataTable)
            ' The clone's column fields must point at the clone's own DataColumn objects, not the
            ' source's. InitVars looks each one up by name.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Called by the base Clone and Copy so that they produce this typed table and not a
            ' plain DataTable.
            Return New PerfFeeEqualisationTrnDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by name, so these strings must match the names used in InitClass
            ' exactly. A name that is not present leaves its field as Nothing.
            Me.columnqEventID = MyBase.Columns("qEventID")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqAccountCode = MyBase.Columns("qAccountCode")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnAccountHWM = MyBase.Columns("AccountHWM")
            Me.columnFundHWM = MyBase.Columns("FundHWM")
            Me.columnNAVPrice = MyBase.Columns("NAVPrice")
            Me.columnGrossPerfFeePrice = MyBase.Columns("GrossPerfFeePrice")
            Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
            Me.columnHurdleRate = MyBase.Columns("HurdleRate")
            Me.columnPerfFeePayable = MyBase.Columns("PerfFeePayable")
            Me.columnHurdlePrice = MyBase.Columns("HurdlePrice")
            Me.columnEqualCreditIssue = MyBase.Columns("EqualCreditIssue")
            Me.columnEqualCreditLoss = MyBase.Columns("EqualCreditLoss")
            Me.columnContRedemption = MyBase.Columns("ContRedemption")
            Me.columnTrueValuePerShare = MyBase.Columns("TrueValuePerShare")
            Me.columnEqualCreditAmt = MyBase.Columns("EqualCreditAmt")
            Me.columnEqualCreditUnit = MyBase.Columns("EqualCreditUnit")
            Me.columnContRedeemAmt = MyBase.Columns("ContRedeemAmt")
            Me.columnContRedeemUnit = MyBase.Columns("ContRedeemUnit")
            Me.columnRedeemFlag = MyBase.Columns("RedeemFlag")
            Me.columnUploadFlag = MyBase.Columns("UploadFlag")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnRedeemTrnID = MyBase.Columns("RedeemTrnID")
            Me.columnPerfFeePayableAmt = MyBase.Columns("PerfFeePayableAmt")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their positions. The value array in
            ' AddPerfFeeEqualisationTrnRow depends on this order, so inserting or reordering a
            ' column here means changing that array too.
            Me.columnqEventID = New DataColumn("qEventID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventID)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqAccountCode = New DataColumn("qAccountCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAccountCode)
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' Decimal keeps unit quantities exact. The price columns below use Double.
            Me.columnUnits = New DataColumn("Units", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnAccountHWM = New DataColumn("AccountHWM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountHWM)
            Me.columnFundHWM = New DataColumn("FundHWM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundHWM)
            Me.columnNAVPrice = New DataColumn("NAVPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVPrice)
            Me.columnGrossPerfFeePrice = New DataColumn("GrossPerfFeePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossPerfFeePrice)
            Me.columnPerfFeeRate = New DataColumn("PerfFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnHurdleRate = New DataColumn("HurdleRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHurdleRate)
            Me.columnPerfFeePayable = New DataColumn("PerfFeePayable", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayable)
            Me.columnHurdlePrice = New DataColumn("HurdlePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHurdlePrice)
            Me.columnEqualCreditIssue = New DataColumn("EqualCreditIssue", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditIssue)
            Me.columnEqualCreditLoss = New DataColumn("EqualCreditLoss", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditLoss)
            Me.columnContRedemption = New DataColumn("ContRedemption", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedemption)
            Me.columnTrueValuePerShare = New DataColumn("TrueValuePerShare", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrueValuePerShare)
            Me.columnEqualCreditAmt = New DataColumn("EqualCreditAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditAmt)
            Me.columnEqualCreditUnit = New DataColumn("EqualCreditUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditUnit)
            Me.columnContRedeemAmt = New DataColumn("ContRedeemAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemAmt)
            Me.columnContRedeemUnit = New DataColumn("ContRedeemUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemUnit)
            Me.columnRedeemFlag = New DataColumn("RedeemFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemFlag)
            Me.columnUploadFlag = New DataColumn("UploadFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadFlag)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnRedeemTrnID = New DataColumn("RedeemTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemTrnID)
            Me.columnPerfFeePayableAmt = New DataColumn("PerfFeePayableAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayableAmt)
            ' The last argument, True, makes this constraint the primary key. That is the key
            ' FindByqEventID searches.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventID}, true))
            ' From here on, every column is set to disallow DBNull. A row therefore needs all 30
            ' values before it can be added.
            Me.columnqEventID.AllowDBNull = false
            ' The column is also marked Unique, which matches Constraint1 on the same column.
            Me.columnqEventID.Unique = true
            ' String limits are set below: 19 for the two IDs, 50 for qMasterID and KeyInBy, 15
            ' for each code, and 2 for UploadFlag. A longer value is rejected when it is assigned.
            Me.columnqEventID.MaxLength = 19
            Me.columnValueDate.AllowDBNull = false
            Me.columnAccDate.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 50
            Me.columnqAccountCode.AllowDBNull = false
            Me.columnqAccountCode.MaxLength = 15
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnUnits.AllowDBNull = false
            Me.columnAccountHWM.AllowDBNull = false
            Me.columnFundHWM.AllowDBNull = false
            Me.columnNAVPrice.AllowDBNull = false
            Me.columnGrossPerfFeePrice.AllowDBNull = false
            Me.columnPerfFeeRate.AllowDBNull = false
            Me.columnHurdleRate.AllowDBNull = false
            Me.columnPerfFeePayable.AllowDBNull = false
            Me.columnHurdlePrice.AllowDBNull = false
            Me.columnEqualCreditIssue.AllowDBNull = false
            Me.columnEqualCreditLoss.AllowDBNull = false
            Me.columnContRedemption.AllowDBNull = false
            Me.columnTrueValuePerShare.AllowDBNull = false
            Me.columnEqualCreditAmt.AllowDBNull = false
            Me.columnEqualCreditUnit.AllowDBNull = false
            Me.columnContRedeemAmt.AllowDBNull = false
            Me.columnContRedeemUnit.AllowDBNull = false
            Me.columnRedeemFlag.AllowDBNull = false
            Me.columnUploadFlag.AllowDBNull = false
            ' UploadFlag holds at most two characters.
            Me.columnUploadFlag.MaxLength = 2
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnRedeemTrnID.AllowDBNull = false
            Me.columnRedeemTrnID.MaxLength = 19
            Me.columnPerfFeePayableAmt.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPerfFeeEqualisationTrnRow() As PerfFeeEqualisationTrnRow
            ' The row returned is detached and empty. The caller must fill every column before
            ' passing it to AddPerfFeeEqualisationTrnRow, because none of them allow nulls.
            Return CType(Me.NewRow,PerfFeeEqualisationTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this, which is why every cast to PerfFeeEqualisationTrnRow in
            ' this table succeeds.
            Return New PerfFeeEqualisationTrnRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type to use when it builds arrays of rows.
            Return GetType(PerfFeeEqualisationTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' the typed event is raised.
            MyBase.OnRowChanged(e)
            ' The check skips creating the event arguments when no typed handler is attached.
            If (Not (Me.PerfFeeEqualisationTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent PerfFeeEqualisationTrnRowChanged(Me, New PerfFeeEqualisationTrnRowChangeEvent(CType(e.Row,PerfFeeEqualisationTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed. An exception thrown by a handler propagates
            ' to the code making the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.PerfFeeEqualisationTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent PerfFeeEqualisationTrnRowChanging(Me, New PerfFeeEqualisationTrnRowChangeEvent(CType(e.Row,PerfFeeEqualisationTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after a row is deleted. The row is cast to the typed row type and passed on
            ' with the base event's action.
            MyBase.OnRowDeleted(e)
            If (Not (Me.PerfFeeEqualisationTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent PerfFeeEqualisationTrnRowDeleted(Me, New PerfFeeEqualisationTrnRowChangeEvent(CType(e.Row,PerfFeeEqualisationTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the deletion. The row is cast to the typed row type and passed on with
            ' the base event's action.
            MyBase.OnRowDeleting(e)
            If (Not (Me.PerfFeeEqualisationTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent PerfFeeEqualisationTrnRowDeleting(Me, New PerfFeeEqualisationTrnRowChangeEvent(CType(e.Row,PerfFeeEqualisationTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePerfFeeEqualisationTrnRow(ByVal row As PerfFeeEqualisationTrnRow)
            ' Rows.Remove takes the row out of the table. It does not mark it as Deleted the way
            ' DataRow.Delete does, so a later update has no deletion to send for it.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Builds a complex type that describes this table for XML serialization. The type also
            ' holds a schema section and a diffgram section.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new dataset is created only to read its namespace and serializable schema.
            Dim ds As dsTransaction = New dsTransaction()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The schema section may appear any number of times or not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one element from the diffgram namespace is required after the schema
            ' section.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute values tie the type to this dataset's namespace and to the
            ' table's type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PerfFeeEqualisationTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to the set only when the set does not already hold an
            ' identical one. The rest of the method checks for that.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is written once to s1 as the reference. Each candidate is
                    ' written to s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is cleared for each candidate so that bytes from an earlier schema do
                        ' not remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first avoids the byte loop for schemas that cannot
                        ' match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step until the first byte that differs or
                            ' the end of s1. For example, with 5-byte streams that differ at the
                            ' fourth byte, the loop stops with Position at 4, not 5, and the next
                            ' schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to Length means every byte matched, so an identical
                            ' schema is already in the set.
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips the Add at the end, which would otherwise
                                ' put the same schema in the set twice.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams, whether the method returns early,
                    ' finishes the loop or fails.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set has no schema for this namespace or no byte-identical one, so
            ' the dataset schema is added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spGenPerfFeeEqualisationDataTable
        Inherits TypedTableBase(Of spGenPerfFeeEqualisationRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            ' The base constructor runs first. TableName is then set before the columns are
            ' defined.
            MyBase.New
            Me.TableName = "spGenPerfFeeEqualisation"
            ' BeginInit and EndInit surround InitClass so that the columns and constraints are set
            ' up during initialization and applied together at EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
