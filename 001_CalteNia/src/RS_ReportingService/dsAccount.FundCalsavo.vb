' Holds fund records as a strongly typed table of 41 columns, keyed by qFundCode, and every column
' rejects DBNull. InitClass creates the columns in a fixed order and stores each one in a field,
' and the column properties return those fields. After Clone, InitVars looks each field up again
' by column name, so the fields point at the copy's columns rather than the source's.
' AddFundCalsavoRow packs its arguments into an array in that same column order and fills six of
' the slots from parent rows. Rows.Add then enforces the not-null, length and key rules.
' FindByqFundCode depends on the primary key that InitClass declares on qFundCode.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ReportingService
    
    Partial Public Class dsAccount
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FundCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of FundCalsavoRow)
            
            ''' <summary>
            ''' Returns the String column at ordinal 25, which rejects DBNull and holds at most 20
            ''' characters. DebuggerNonUserCode on this member and the ones after it makes the
            ''' debugger step over them when only user code is being debugged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SubCustodianColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubCustodian
                End Get
            End Property
            
            ''' <summary>
            ''' This column holds the key copied from the BankAccountCalsavo parent row in
            ''' AddFundCalsavoRow, at ordinal 26, and allows up to 20 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qBankAccountCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The column returned is whichever one InitVars last bound by name, so on a
                    ' cloned table it is the clone's own column and not the source table's.
                    Return Me.columnqBankAccountCode
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column at ordinal 27, filled directly from the SettlementLag argument of
            ''' AddFundCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SettlementLagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettlementLag
                End Get
            End Property
            
            ''' <summary>
            ''' Date column at ordinal 28 that rejects DBNull. A Date argument of Nothing arrives as
            ''' Date.MinValue rather than DBNull, so it still passes the not-null rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LaunchDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLaunchDate
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at ordinal 29. Like the other numeric columns it has no MaxLength and
            ''' is limited only by the not-null rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MinFundSizeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMinFundSize
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at ordinal 30, filled from the MinInvestment argument of
            ''' AddFundCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MinInvestmentColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMinInvestment
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at ordinal 31, the last of three Decimal columns in a row that start
            ''' at ordinal 29.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MinAccBalanceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMinAccBalance
                End Get
            End Property
            
            ''' <summary>
            ''' Column at ordinal 32, typed as Date despite its name, so any value written to it
            ''' through ItemArray must convert to a date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property InitialOfferPeriodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInitialOfferPeriod
                End Get
            End Property
            
            ''' <summary>
            ''' Date column at ordinal 33 that rejects DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Date column at ordinal 34 that stores a full Date value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FinancialYearEndColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFinancialYearEnd
                End Get
            End Property
            
            ''' <summary>
            ''' String column at ordinal 35 that holds at most 50 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DistributionPolicyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistributionPolicy
                End Get
            End Property
            
            ''' <summary>
            ''' String column at ordinal 36 with the same 50-character limit as DistributionPolicy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property InvestmentPolicyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInvestmentPolicy
                End Get
            End Property
            
            ''' <summary>
            ''' Column at ordinal 37, stored as Double rather than Decimal like ManagerFee or
            ''' FeederCom.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TrailerRate1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrailerRate1
                End Get
            End Property
            
            ''' <summary>
            ''' Double column at ordinal 38, the second of two trailer-rate slots that come just
            ''' before LastKeyInBy and LastKeyInDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TrailerRate2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrailerRate2
                End Get
            End Property
            
            ''' <summary>
            ''' String column at ordinal 39 that holds at most 50 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LastKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Date column at ordinal 40: the last column, and the last element of the value array
            ''' in AddFundCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LastKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, so it also counts rows marked Deleted that have not yet been
            ''' accepted, because those stay in Rows. Browsable(false) keeps this property out of
            ''' designer property grids.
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
            ''' Returns the row at a zero-based position in Rows. An index outside 0 to Count - 1
            ''' makes the row collection throw IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FundCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events that all share one handler type, declared as before-and-after pairs
            ''' for change and for delete.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FundCalsavoRowChanging As FundCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FundCalsavoRowChanged As FundCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FundCalsavoRowDeleting As FundCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FundCalsavoRowDeleted As FundCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was built beforehand. Rows.Add throws ArgumentException if the row
            ''' already belongs to a table. It throws a constraint exception if the row repeats an
            ''' existing qFundCode or leaves any column DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddFundCalsavoRow(ByVal row As FundCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, then returns the attached row. Each plain
            ''' argument goes into the slot at its column's ordinal. Each parent-row argument
            ''' instead supplies the value at its parent's column 0. The parameters follow the
            ''' column order in InitClass, so adding or moving a column there means changing both
            ''' this parameter list and the array below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddFundCalsavoRow( _
                        ByVal qFundCode As String,  _
                        ByVal FundName As String,  _
                        ByVal FundCurrency As String,  _
                        ByVal AltFundCode As String,  _
                        ByVal StartDate As Date,  _
                        ByVal Status As String,  _
                        ByVal MaxUnits As Decimal,  _
                        ByVal ManagerFee As Decimal,  _
                        ByVal SwitchFlag As Boolean,  _
                        ByVal parentFundComCategoryCalsavoRowByFK_FundCalsavo_FundComCategoryCalsavo As FundComCategoryCalsavoRow,  _
                        ByVal parentTrailerComTypeCalsavoRowByFK_FundCalsavo_TrailerComTypeCalsavo As TrailerComTypeCalsavoRow,  _
                        ByVal PriceRounding As Integer,  _
                        ByVal FeederManager As String,  _
                        ByVal FeederCom As Decimal,  _
                        ByVal FeederTrailerRate As Double,  _
                        ByVal parentFundClassCalsavoRowByFK_FundCalsavo_FundCatCalsavo As FundClassCalsavoRow,  _
                        ByVal parentFundTypeCalsavoRowByFK_FundCalsavo_FundTypeCalsavo As FundTypeCalsavoRow,  _
                        ByVal parentFundStructureCalsavoRowByFK_FundCalsavo_FundStructureCalsavo As FundStructureCalsavoRow,  _
                        ByVal FundUniverse As String,  _
                        ByVal IslamicFlag As Boolean,  _
                        ByVal Benchmark As String,  _
                        ByVal FundTenure As Integer,  _
                        ByVal Manager As String,  _
                        ByVal Trustee As String,  _
                        ByVal Custodian As String,  _
                        ByVal SubCustodian As String,  _
                        ByVal parentBankAccountCalsavoRowByFK_FundCalsavo_BankAccountCalsavo As BankAccountCalsavoRow,  _
                        ByVal SettlementLag As Integer,  _
                        ByVal LaunchDate As Date,  _
                        ByVal MinFundSize As Decimal,  _
                        ByVal MinInvestment As Decimal,  _
                        ByVal MinAccBalance As Decimal,  _
                        ByVal InitialOfferPeriod As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal FinancialYearEnd As Date,  _
                        ByVal DistributionPolicy As String,  _
                        ByVal InvestmentPolicy As String,  _
                        ByVal TrailerRate1 As Double,  _
                        ByVal TrailerRate2 As Double,  _
                        ByVal LastKeyInBy As String,  _
                        ByVal LastKeyInDate As Date) As FundCalsavoRow
                ' NewRow returns a detached row that already has this table's schema. It joins
                ' Rows only at the Add at the end, so an exception before then leaves the table
                ' unchanged.
                Dim rowFundCalsavoRow As FundCalsavoRow = CType(Me.NewRow,FundCalsavoRow)
                ' Slots 9, 10, 15, 16, 17 and 26 start as Nothing because those columns get their
                ' values from parent rows below. For example, SubCustodian lands in slot 25,
                ' SettlementLag in slot 27, and the bank account slot sits between them.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, FundCurrency, AltFundCode, StartDate, Status, MaxUnits, ManagerFee, SwitchFlag, Nothing, Nothing, PriceRounding, FeederManager, FeederCom, FeederTrailerRate, Nothing, Nothing, Nothing, FundUniverse, IslamicFlag, Benchmark, FundTenure, Manager, Trustee, Custodian, SubCustodian, Nothing, SettlementLag, LaunchDate, MinFundSize, MinInvestment, MinAccBalance, InitialOfferPeriod, MaturityDate, FinancialYearEnd, DistributionPolicy, InvestmentPolicy, TrailerRate1, TrailerRate2, LastKeyInBy, LastKeyInDate}
                ' A parent argument can be Nothing. In that case its slot stays Nothing and the
                ' column gets no value, which the column's not-null rule rejects when the row is
                ' added.
                If (Not (parentFundComCategoryCalsavoRowByFK_FundCalsavo_FundComCategoryCalsavo) Is Nothing) Then
                    ' Copies the parent's column 0 value into ordinal 9 (qFundComCategory). That
                    ' column allows three characters, so a longer parent value is rejected when
                    ' ItemArray is assigned.
                    columnValuesArray(9) = parentFundComCategoryCalsavoRowByFK_FundCalsavo_FundComCategoryCalsavo(0)
                End If
                If (Not (parentTrailerComTypeCalsavoRowByFK_FundCalsavo_TrailerComTypeCalsavo) Is Nothing) Then
                    ' Copies the parent's column 0 value into ordinal 10 (qTrailerComType), which
                    ' also allows three characters.
                    columnValuesArray(10) = parentTrailerComTypeCalsavoRowByFK_FundCalsavo_TrailerComTypeCalsavo(0)
                End If
                If (Not (parentFundClassCalsavoRowByFK_FundCalsavo_FundCatCalsavo) Is Nothing) Then
                    ' Copies into ordinal 15 (qFundClassCode). That column's MaxLength is 1, so
                    ' the parent's column 0 value must be a single character.
                    columnValuesArray(15) = parentFundClassCalsavoRowByFK_FundCalsavo_FundCatCalsavo(0)
                End If
                If (Not (parentFundTypeCalsavoRowByFK_FundCalsavo_FundTypeCalsavo) Is Nothing) Then
                    ' Copies into ordinal 16 (qFundType), which also allows a single character.
                    columnValuesArray(16) = parentFundTypeCalsavoRowByFK_FundCalsavo_FundTypeCalsavo(0)
                End If
                If (Not (parentFundStructureCalsavoRowByFK_FundCalsavo_FundStructureCalsavo) Is Nothing) Then
                    ' Copies into ordinal 17 (qFundStructure), the third single-character code
                    ' column.
                    columnValuesArray(17) = parentFundStructureCalsavoRowByFK_FundCalsavo_FundStructureCalsavo(0)
                End If
                If (Not (parentBankAccountCalsavoRowByFK_FundCalsavo_BankAccountCalsavo) Is Nothing) Then
                    ' Fills the slot left empty between SubCustodian at ordinal 25 and
                    ' SettlementLag at ordinal 27.
                    columnValuesArray(26) = parentBankAccountCalsavoRowByFK_FundCalsavo_BankAccountCalsavo(0)
                End If
                ' Assigning ItemArray writes all 41 values in one pass and converts each one to
                ' its column's type. A string longer than its column's MaxLength throws here,
                ' before the row reaches the table; for example, a 16-character qFundCode breaks
                ' the limit of 15. An array with more elements than the table has columns throws
                ' ArgumentException.
                rowFundCalsavoRow.ItemArray = columnValuesArray
                ' Add enforces the remaining rules: qFundCode must not match a row already in the
                ' table, and no column may hold DBNull.
                Me.Rows.Add(rowFundCalsavoRow)
                ' The returned row now belongs to Rows and has RowState Added until AcceptChanges
                ' is called.
                Return rowFundCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key, which is qFundCode alone because of the
            ''' constraint set in InitClass. Rows.Find returns Nothing when no row has that code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As FundCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qFundCode}),FundCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema, including columns and constraints, but not the rows. MyBase.Clone
            ''' gets the new table instance from CreateInstance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As FundCalsavoDataTable = CType(MyBase.Clone,FundCalsavoDataTable)
                ' InitVars looks each field up again by name in the clone's Columns, so the
                ' clone's column properties return the clone's own DataColumn objects.
                cln.InitVars
                Return cln
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base-class copying builds new tables through this method. Returning
                ' FundCalsavoDataTable keeps the CType in Clone valid; a plain DataTable there would
                ' make that cast throw InvalidCastException.
                Return New FundCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Sets each field by looking up its column by name. DataColumnCollection returns
            ''' Nothing for an unknown name, so a name that differs from the one InitClass uses
            ''' leaves that field Nothing, and the matching property then returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnAltFundCode = MyBase.Columns("AltFundCode")
                Me.columnStartDate = MyBase.Columns("StartDate")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnMaxUnits = MyBase.Columns("MaxUnits")
                Me.columnManagerFee = MyBase.Columns("ManagerFee")
                Me.columnSwitchFlag = MyBase.Columns("SwitchFlag")
                Me.columnqFundComCategory = MyBase.Columns("qFundComCategory")
                Me.columnqTrailerComType = MyBase.Columns("qTrailerComType")
                Me.columnPriceRounding = MyBase.Columns("PriceRounding")
                Me.columnFeederManager = MyBase.Columns("FeederManager")
                Me.columnFeederCom = MyBase.Columns("FeederCom")
                Me.columnFeederTrailerRate = MyBase.Columns("FeederTrailerRate")
                Me.columnqFundClassCode = MyBase.Columns("qFundClassCode")
                Me.columnqFundType = MyBase.Columns("qFundType")
                Me.columnqFundStructure = MyBase.Columns("qFundStructure")
                Me.columnFundUniverse = MyBase.Columns("FundUniverse")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                Me.columnBenchmark = MyBase.Columns("Benchmark")
                Me.columnFundTenure = MyBase.Columns("FundTenure")
                Me.columnManager = MyBase.Columns("Manager")
                Me.columnTrustee = MyBase.Columns("Trustee")
                Me.columnCustodian = MyBase.Columns("Custodian")
                Me.columnSubCustodian = MyBase.Columns("SubCustodian")
                Me.columnqBankAccountCode = MyBase.Columns("qBankAccountCode")
                Me.columnSettlementLag = MyBase.Columns("SettlementLag")
                Me.columnLaunchDate = MyBase.Columns("LaunchDate")
                Me.columnMinFundSize = MyBase.Columns("MinFundSize")
                Me.columnMinInvestment = MyBase.Columns("MinInvestment")
                Me.columnMinAccBalance = MyBase.Columns("MinAccBalance")
                Me.columnInitialOfferPeriod = MyBase.Columns("InitialOfferPeriod")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnFinancialYearEnd = MyBase.Columns("FinancialYearEnd")
                Me.columnDistributionPolicy = MyBase.Columns("DistributionPolicy")
                Me.columnInvestmentPolicy = MyBase.Columns("InvestmentPolicy")
                Me.columnTrailerRate1 = MyBase.Columns("TrailerRate1")
                Me.columnTrailerRate2 = MyBase.Columns("TrailerRate2")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this exact order, which fixes each column's ordinal.
                ' AddFundCalsavoRow relies on those ordinals for its value array, for example ordinal
                ' 26 for qBankAccountCode.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Each column is added right after it is created. MappingType.Element makes the
                ' column serialize as a child element when the table is written as XML.
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnAltFundCode = New Global.System.Data.DataColumn("AltFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAltFundCode)
                Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartDate)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnMaxUnits = New Global.System.Data.DataColumn("MaxUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaxUnits)
                Me.columnManagerFee = New Global.System.Data.DataColumn("ManagerFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManagerFee)
                Me.columnSwitchFlag = New Global.System.Data.DataColumn("SwitchFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchFlag)
                Me.columnqFundComCategory = New Global.System.Data.DataColumn("qFundComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundComCategory)
                Me.columnqTrailerComType = New Global.System.Data.DataColumn("qTrailerComType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrailerComType)
                Me.columnPriceRounding = New Global.System.Data.DataColumn("PriceRounding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceRounding)
                Me.columnFeederManager = New Global.System.Data.DataColumn("FeederManager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeederManager)
                Me.columnFeederCom = New Global.System.Data.DataColumn("FeederCom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeederCom)
                Me.columnFeederTrailerRate = New Global.System.Data.DataColumn("FeederTrailerRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeederTrailerRate)
                Me.columnqFundClassCode = New Global.System.Data.DataColumn("qFundClassCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundClassCode)
                Me.columnqFundType = New Global.System.Data.DataColumn("qFundType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundType)
                Me.columnqFundStructure = New Global.System.Data.DataColumn("qFundStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundStructure)
                Me.columnFundUniverse = New Global.System.Data.DataColumn("FundUniverse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundUniverse)
                Me.columnIslamicFlag = New Global.System.Data.DataColumn("IslamicFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                Me.columnBenchmark = New Global.System.Data.DataColumn("Benchmark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBenchmark)
                Me.columnFundTenure = New Global.System.Data.DataColumn("FundTenure", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundTenure)
                Me.columnManager = New Global.System.Data.DataColumn("Manager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManager)
                Me.columnTrustee = New Global.System.Data.DataColumn("Trustee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrustee)
                Me.columnCustodian = New Global.System.Data.DataColumn("Custodian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodian)
                Me.columnSubCustodian = New Global.System.Data.DataColumn("SubCustodian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubCustodian)
                Me.columnqBankAccountCode = New Global.System.Data.DataColumn("qBankAccountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccountCode)
                Me.columnSettlementLag = New Global.System.Data.DataColumn("SettlementLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementLag)
                Me.columnLaunchDate = New Global.System.Data.DataColumn("LaunchDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLaunchDate)
                Me.columnMinFundSize = New Global.System.Data.DataColumn("MinFundSize", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinFundSize)
                Me.columnMinInvestment = New Global.System.Data.DataColumn("MinInvestment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinInvestment)
                Me.columnMinAccBalance = New Global.System.Data.DataColumn("MinAccBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinAccBalance)
                Me.columnInitialOfferPeriod = New Global.System.Data.DataColumn("InitialOfferPeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInitialOfferPeriod)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnFinancialYearEnd = New Global.System.Data.DataColumn("FinancialYearEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFinancialYearEnd)
                Me.columnDistributionPolicy = New Global.System.Data.DataColumn("DistributionPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistributionPolicy)
                Me.columnInvestmentPolicy = New Global.System.Data.DataColumn("InvestmentPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvestmentPolicy)
                Me.columnTrailerRate1 = New Global.System.Data.DataColumn("TrailerRate1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerRate1)
                Me.columnTrailerRate2 = New Global.System.Data.DataColumn("TrailerRate2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerRate2)
                Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                ' Passing True makes this unique constraint the table's primary key, which
                ' Rows.Find in FindByqFundCode needs. Because of it, a second row with an existing
                ' qFundCode is rejected on Add.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, true))
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                ' A key value longer than 15 characters is rejected as soon as it is assigned.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 50
                Me.columnFundCurrency.AllowDBNull = false
                ' Limits the currency to three characters; a longer string throws when it is
                ' assigned.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnAltFundCode.AllowDBNull = false
                Me.columnAltFundCode.MaxLength = 15
                Me.columnStartDate.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status holds at most one character.
                Me.columnStatus.MaxLength = 1
                Me.columnMaxUnits.AllowDBNull = false
                Me.columnManagerFee.AllowDBNull = false
                ' Boolean and numeric columns such as this one get only the not-null rule and no
                ' length limit.
                Me.columnSwitchFlag.AllowDBNull = false
                Me.columnqFundComCategory.AllowDBNull = false
                ' Both category code columns allow three characters, matching the parent values
                ' copied into ordinals 9 and 10.
                Me.columnqFundComCategory.MaxLength = 3
                Me.columnqTrailerComType.AllowDBNull = false
                Me.columnqTrailerComType.MaxLength = 3
                Me.columnPriceRounding.AllowDBNull = false
                Me.columnFeederManager.AllowDBNull = false
                ' FeederManager allows up to 20 characters.
                Me.columnFeederManager.MaxLength = 20
                Me.columnFeederCom.AllowDBNull = false
                Me.columnFeederTrailerRate.AllowDBNull = false
                Me.columnqFundClassCode.AllowDBNull = false
                ' The class, type and structure code columns at ordinals 15 to 17 each allow a
                ' single character.
                Me.columnqFundClassCode.MaxLength = 1
                Me.columnqFundType.AllowDBNull = false
                Me.columnqFundType.MaxLength = 1
                Me.columnqFundStructure.AllowDBNull = false
                Me.columnqFundStructure.MaxLength = 1
                Me.columnFundUniverse.AllowDBNull = false
                Me.columnFundUniverse.MaxLength = 15
                Me.columnIslamicFlag.AllowDBNull = false
                Me.columnBenchmark.AllowDBNull = false
                ' Benchmark holds at most 10 characters, a tighter limit than the nearby text
                ' columns.
                Me.columnBenchmark.MaxLength = 10
                Me.columnFundTenure.AllowDBNull = false
                Me.columnManager.AllowDBNull = false
                ' Manager, Trustee, Custodian and SubCustodian share the same 20-character limit.
                Me.columnManager.MaxLength = 20
                Me.columnTrustee.AllowDBNull = false
                Me.columnTrustee.MaxLength = 20
                Me.columnCustodian.AllowDBNull = false
                Me.columnCustodian.MaxLength = 20
                Me.columnSubCustodian.AllowDBNull = false
                Me.columnSubCustodian.MaxLength = 20
                Me.columnqBankAccountCode.AllowDBNull = false
                Me.columnqBankAccountCode.MaxLength = 20
                Me.columnSettlementLag.AllowDBNull = false
                Me.columnLaunchDate.AllowDBNull = false
                Me.columnMinFundSize.AllowDBNull = false
                Me.columnMinInvestment.AllowDBNull = false
                Me.columnMinAccBalance.AllowDBNull = false
                Me.columnInitialOfferPeriod.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnFinancialYearEnd.AllowDBNull = false
                Me.columnDistributionPolicy.AllowDBNull = false
                ' DistributionPolicy and InvestmentPolicy each allow up to 50 characters.
                Me.columnDistributionPolicy.MaxLength = 50
                Me.columnInvestmentPolicy.AllowDBNull = false
                Me.columnInvestmentPolicy.MaxLength = 50
                Me.columnTrailerRate1.AllowDBNull = false
                Me.columnTrailerRate2.AllowDBNull = false
                Me.columnLastKeyInBy.AllowDBNull = false
                ' LastKeyInBy allows up to 50 characters, the same as the two policy columns.
                Me.columnLastKeyInBy.MaxLength = 50
                ' With this column, all 41 columns reject DBNull, so a row can only enter the
                ' table once every field has a value.
                Me.columnLastKeyInDate.AllowDBNull = false
            End Sub
            
        End Class
        
    End Class
    
End Namespace
