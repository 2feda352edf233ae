Namespace RS_TransactionService
Partial Public Class dsTransaction
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvPerfFeeEqualisationTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvPerfFeeEqualisationTrnRow)
        
        Private columnqEventID As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqAccountCode As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnUnits As Global.System.Data.DataColumn
        
        Private columnAccountHWM As Global.System.Data.DataColumn
        
        Private columnFundHWM As Global.System.Data.DataColumn
        
        Private columnNAVPrice As Global.System.Data.DataColumn
        
        Private columnGrossPerfFeePrice As Global.System.Data.DataColumn
        
        Private columnPerfFeeRate As Global.System.Data.DataColumn
        
        Private columnHurdleRate As Global.System.Data.DataColumn
        
        Private columnPerfFeePayable As Global.System.Data.DataColumn
        
        Private columnHurdlePrice As Global.System.Data.DataColumn
        
        Private columnEqualCreditIssue As Global.System.Data.DataColumn
        
        Private columnEqualCreditLoss As Global.System.Data.DataColumn
        
        Private columnContRedemption As Global.System.Data.DataColumn
        
        Private columnTrueValuePerShare As Global.System.Data.DataColumn
        
        Private columnEqualCreditAmt As Global.System.Data.DataColumn
        
        Private columnEqualCreditUnit As Global.System.Data.DataColumn
        
        Private columnContRedeemAmt As Global.System.Data.DataColumn
        
        Private columnContRedeemUnit As Global.System.Data.DataColumn
        
        Private columnRedeemFlag As Global.System.Data.DataColumn
        
        Private columnUploadFlag As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnAccountName As Global.System.Data.DataColumn
        
        Private columnUnitRounding As Global.System.Data.DataColumn
        
        Private columnPriceRounding As Global.System.Data.DataColumn
        
        Private columnPerfFeePayableAmt As Global.System.Data.DataColumn
        
        Private columnRedeemTrnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContRedeemAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContRedeemAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContRedeemUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContRedeemUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RedeemFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedeemFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UploadFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AccountNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnitRoundingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitRounding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PriceRoundingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceRounding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PerfFeePayableAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeePayableAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RedeemTrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedeemTrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvPerfFeeEqualisationTrnRow
            Get
                Return CType(Me.Rows(index),pvPerfFeeEqualisationTrnRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvPerfFeeEqualisationTrnRowChanging As pvPerfFeeEqualisationTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvPerfFeeEqualisationTrnRowChanged As pvPerfFeeEqualisationTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvPerfFeeEqualisationTrnRowDeleting As pvPerfFeeEqualisationTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvPerfFeeEqualisationTrnRowDeleted As pvPerfFeeEqualisationTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpvPerfFeeEqualisationTrnRow(ByVal row As pvPerfFeeEqualisationTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpvPerfFeeEqualisationTrnRow(  _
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
                    ByVal AccountName As String,  _
                    ByVal UnitRounding As Integer,  _
                    ByVal PriceRounding As Integer,  _
                    ByVal PerfFeePayableAmt As Decimal,  _
                    ByVal RedeemTrnID As String) As pvPerfFeeEqualisationTrnRow
            Dim rowpvPerfFeeEqualisationTrnRow As pvPerfFeeEqualisationTrnRow = CType(Me.NewRow,pvPerfFeeEqualisationTrnRow)
            Dim columnValuesArray() As Object = New Object() {qEventID, ValueDate, AccDate, qMasterID, qAccountCode, qAgentCode, qFundCode, Units, AccountHWM, FundHWM, NAVPrice, GrossPerfFeePrice, PerfFeeRate, HurdleRate, PerfFeePayable, HurdlePrice, EqualCreditIssue, EqualCreditLoss, ContRedemption, TrueValuePerShare, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit, RedeemFlag, UploadFlag, KeyInBy, KeyInDate, AccountName, UnitRounding, PriceRounding, PerfFeePayableAmt, RedeemTrnID}
            rowpvPerfFeeEqualisationTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpvPerfFeeEqualisationTrnRow)
            Return rowpvPerfFeeEqualisationTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqEventID(ByVal qEventID As String) As pvPerfFeeEqualisationTrnRow
            Return CType(Me.Rows.Find(New Object() {qEventID}),pvPerfFeeEqualisationTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvPerfFeeEqualisationTrnDataTable = CType(MyBase.Clone,pvPerfFeeEqualisationTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvPerfFeeEqualisationTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnAccountName = MyBase.Columns("AccountName")
            Me.columnUnitRounding = MyBase.Columns("UnitRounding")
            Me.columnPriceRounding = MyBase.Columns("PriceRounding")
            Me.columnPerfFeePayableAmt = MyBase.Columns("PerfFeePayableAmt")
            Me.columnRedeemTrnID = MyBase.Columns("RedeemTrnID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventID = New Global.System.Data.DataColumn("qEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventID)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqAccountCode = New Global.System.Data.DataColumn("qAccountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAccountCode)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnAccountHWM = New Global.System.Data.DataColumn("AccountHWM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountHWM)
            Me.columnFundHWM = New Global.System.Data.DataColumn("FundHWM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundHWM)
            Me.columnNAVPrice = New Global.System.Data.DataColumn("NAVPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVPrice)
            Me.columnGrossPerfFeePrice = New Global.System.Data.DataColumn("GrossPerfFeePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossPerfFeePrice)
            Me.columnPerfFeeRate = New Global.System.Data.DataColumn("PerfFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnHurdleRate = New Global.System.Data.DataColumn("HurdleRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHurdleRate)
            Me.columnPerfFeePayable = New Global.System.Data.DataColumn("PerfFeePayable", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayable)
            Me.columnHurdlePrice = New Global.System.Data.DataColumn("HurdlePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHurdlePrice)
            Me.columnEqualCreditIssue = New Global.System.Data.DataColumn("EqualCreditIssue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditIssue)
            Me.columnEqualCreditLoss = New Global.System.Data.DataColumn("EqualCreditLoss", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditLoss)
            Me.columnContRedemption = New Global.System.Data.DataColumn("ContRedemption", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedemption)
            Me.columnTrueValuePerShare = New Global.System.Data.DataColumn("TrueValuePerShare", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrueValuePerShare)
            Me.columnEqualCreditAmt = New Global.System.Data.DataColumn("EqualCreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditAmt)
            Me.columnEqualCreditUnit = New Global.System.Data.DataColumn("EqualCreditUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditUnit)
            Me.columnContRedeemAmt = New Global.System.Data.DataColumn("ContRedeemAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemAmt)
            Me.columnContRedeemUnit = New Global.System.Data.DataColumn("ContRedeemUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemUnit)
            Me.columnRedeemFlag = New Global.System.Data.DataColumn("RedeemFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemFlag)
            Me.columnUploadFlag = New Global.System.Data.DataColumn("UploadFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadFlag)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnAccountName = New Global.System.Data.DataColumn("AccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountName)
            Me.columnUnitRounding = New Global.System.Data.DataColumn("UnitRounding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRounding)
            Me.columnPriceRounding = New Global.System.Data.DataColumn("PriceRounding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceRounding)
            Me.columnPerfFeePayableAmt = New Global.System.Data.DataColumn("PerfFeePayableAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayableAmt)
            Me.columnRedeemTrnID = New Global.System.Data.DataColumn("RedeemTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemTrnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventID}, true))
            Me.columnqEventID.AllowDBNull = false
            Me.columnqEventID.Unique = true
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
            Me.columnUploadFlag.MaxLength = 2
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnAccountName.AllowDBNull = false
            Me.columnAccountName.MaxLength = 200
            Me.columnUnitRounding.AllowDBNull = false
            Me.columnPriceRounding.AllowDBNull = false
            Me.columnPerfFeePayableAmt.AllowDBNull = false
            Me.columnRedeemTrnID.AllowDBNull = false
            Me.columnRedeemTrnID.MaxLength = 19
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpvPerfFeeEqualisationTrnRow() As pvPerfFeeEqualisationTrnRow
            Return CType(Me.NewRow,pvPerfFeeEqualisationTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pvPerfFeeEqualisationTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pvPerfFeeEqualisationTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pvPerfFeeEqualisationTrnRowChanged(Me, New pvPerfFeeEqualisationTrnRowChangeEvent(CType(e.Row,pvPerfFeeEqualisationTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pvPerfFeeEqualisationTrnRowChanging(Me, New pvPerfFeeEqualisationTrnRowChangeEvent(CType(e.Row,pvPerfFeeEqualisationTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pvPerfFeeEqualisationTrnRowDeleted(Me, New pvPerfFeeEqualisationTrnRowChangeEvent(CType(e.Row,pvPerfFeeEqualisationTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pvPerfFeeEqualisationTrnRowDeleting(Me, New pvPerfFeeEqualisationTrnRowChangeEvent(CType(e.Row,pvPerfFeeEqualisationTrnRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
