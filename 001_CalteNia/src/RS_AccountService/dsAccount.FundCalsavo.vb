' Defines two strongly typed tables nested in the dsAccount DataSet: FundCalsavo, a table of fund
' settings keyed by a required, unique fund code, and AccountCalsavo_Attachments, a table of files
' tied to account codes. For FundCalsavo, InitClass builds the columns in a fixed order and then
' applies the key, null and length rules. NewFundCalsavoRow goes through the base NewRow, which
' calls NewRowFromBuilder to produce typed rows. The row-change overrides let the base class
' notify its own handlers first and then raise typed events. GetTypedTableSchema supplies the XML
' schema used for serialization and adds the DataSet schema to the shared set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_AccountService
    
    Partial Public Class dsAccount
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FundCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of FundCalsavoRow)
            
            ''' <summary>
            ''' Columns are added in the order listed, so that order sets each column's ordinal and
            ''' the element order when the table is written as XML; positional access breaks if it
            ''' changes. Constraints and limits are applied only after every column exists. Every
            ''' column except MinRedeemAmt and MinSwitchUnit rejects DBNull and has no default, so a
            ''' new row must have all of those fields assigned before it is added to the table, or
            ''' the add throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created with no expression and MappingType.Element, so each field
                ' is written as a child element of the row rather than as an XML attribute.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnAltFundCode = New Global.System.Data.DataColumn("AltFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAltFundCode)
                Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                ' StartDate is the first of several Date columns; the others are LaunchDate,
                ' InitialOfferPeriod, EndofIOP, MaturityDate, FinancialYearEnd and LastKeyInDate.
                ' All of them are required below.
                Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartDate)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                ' Money and unit quantities such as MaxUnits, FeederCom and the Min amounts are
                ' Decimal, while the rate columns are Double, so arithmetic that mixes a rate with
                ' an amount needs an explicit conversion.
                Me.columnMaxUnits = New Global.System.Data.DataColumn("MaxUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaxUnits)
                Me.columnqSwitchGroup = New Global.System.Data.DataColumn("qSwitchGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSwitchGroup)
                ' SwitchFlag is the first Boolean flag column; like the other flags it is required
                ' below, so it must be set explicitly to True or False.
                Me.columnSwitchFlag = New Global.System.Data.DataColumn("SwitchFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchFlag)
                Me.columnqFundComCategory = New Global.System.Data.DataColumn("qFundComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundComCategory)
                ' The rounding, method, tenure, lag and FXSource columns are stored as plain
                ' Integer codes; nothing in this table restricts them to a range.
                Me.columnPriceRounding = New Global.System.Data.DataColumn("PriceRounding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceRounding)
                Me.columnUnitRounding = New Global.System.Data.DataColumn("UnitRounding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitRounding)
                Me.columnFeederManager = New Global.System.Data.DataColumn("FeederManager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeederManager)
                Me.columnFeederCom = New Global.System.Data.DataColumn("FeederCom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeederCom)
                ' FeederTrailerRate, MngFeeRate, PerfFeeRate and HurdleRate are the Double columns
                ' of this table.
                Me.columnFeederTrailerRate = New Global.System.Data.DataColumn("FeederTrailerRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeederTrailerRate)
                Me.columnMngFeeRate = New Global.System.Data.DataColumn("MngFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeRate)
                Me.columnRedeemMethod = New Global.System.Data.DataColumn("RedeemMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRedeemMethod)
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
                Me.columnMinAccBalance = New Global.System.Data.DataColumn("MinAccBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinAccBalance)
                Me.columnMinInitInvAmt = New Global.System.Data.DataColumn("MinInitInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinInitInvAmt)
                Me.columnMinAddInvAmt = New Global.System.Data.DataColumn("MinAddInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinAddInvAmt)
                Me.columnInitialOfferPeriod = New Global.System.Data.DataColumn("InitialOfferPeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInitialOfferPeriod)
                Me.columnEndofIOP = New Global.System.Data.DataColumn("EndofIOP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEndofIOP)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnFinancialYearEnd = New Global.System.Data.DataColumn("FinancialYearEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFinancialYearEnd)
                Me.columnDistributionPolicy = New Global.System.Data.DataColumn("DistributionPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistributionPolicy)
                Me.columnInvestmentPolicy = New Global.System.Data.DataColumn("InvestmentPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvestmentPolicy)
                Me.columnTrailerFlag = New Global.System.Data.DataColumn("TrailerFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerFlag)
                Me.columnEPFApproved = New Global.System.Data.DataColumn("EPFApproved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFApproved)
                Me.columnEPFSchemeFlag = New Global.System.Data.DataColumn("EPFSchemeFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFSchemeFlag)
                Me.columnUpFrontCalcMethod = New Global.System.Data.DataColumn("UpFrontCalcMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpFrontCalcMethod)
                Me.columnFundClearBasis = New Global.System.Data.DataColumn("FundClearBasis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundClearBasis)
                Me.columnUpfrontInCost = New Global.System.Data.DataColumn("UpfrontInCost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontInCost)
                Me.columnReInvWithCost = New Global.System.Data.DataColumn("ReInvWithCost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvWithCost)
                Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXSource)
                Me.columnMaxSettLagType = New Global.System.Data.DataColumn("MaxSettLagType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaxSettLagType)
                Me.columnMaxSettLag = New Global.System.Data.DataColumn("MaxSettLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaxSettLag)
                Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnPerfFeeRate = New Global.System.Data.DataColumn("PerfFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeRate)
                Me.columnHurdleRate = New Global.System.Data.DataColumn("HurdleRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHurdleRate)
                ' MinRedeemAmt and MinSwitchUnit are never given AllowDBNull = false below, so
                ' they are the only columns in this table that may be left as DBNull when a row is
                ' added.
                Me.columnMinRedeemAmt = New Global.System.Data.DataColumn("MinRedeemAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinRedeemAmt)
                Me.columnMinSwitchUnit = New Global.System.Data.DataColumn("MinSwitchUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinSwitchUnit)
                ' The final True argument makes this constraint the primary key on qFundCode, so
                ' Rows.Find can look a row up by fund code. Adding a second row with the same code
                ' throws a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, true))
                Me.columnqFundCode.AllowDBNull = false
                ' Setting Unique here agrees with the constraint above and does not add another
                ' one, because the column is already covered by a single-column unique constraint.
                Me.columnqFundCode.Unique = true
                ' MaxLength applies only to string columns. Assigning a longer value throws
                ' instead of truncating; for example, a 16-character fund code is rejected against
                ' this limit of 15.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 250
                Me.columnFundCurrency.AllowDBNull = false
                ' The currency field holds at most three characters.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnAltFundCode.AllowDBNull = false
                Me.columnAltFundCode.MaxLength = 15
                Me.columnqCompanyID.AllowDBNull = false
                Me.columnqCompanyID.MaxLength = 5
                Me.columnStartDate.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status, qFundType and qFundStructure each hold a single character.
                Me.columnStatus.MaxLength = 1
                Me.columnMaxUnits.AllowDBNull = false
                Me.columnqSwitchGroup.AllowDBNull = false
                Me.columnqSwitchGroup.MaxLength = 15
                Me.columnSwitchFlag.AllowDBNull = false
                Me.columnqFundComCategory.AllowDBNull = false
                Me.columnqFundComCategory.MaxLength = 3
                Me.columnPriceRounding.AllowDBNull = false
                Me.columnUnitRounding.AllowDBNull = false
                Me.columnFeederManager.AllowDBNull = false
                Me.columnFeederManager.MaxLength = 20
                Me.columnFeederCom.AllowDBNull = false
                Me.columnFeederTrailerRate.AllowDBNull = false
                Me.columnMngFeeRate.AllowDBNull = false
                Me.columnRedeemMethod.AllowDBNull = false
                Me.columnqFundClassCode.AllowDBNull = false
                Me.columnqFundClassCode.MaxLength = 5
                Me.columnqFundType.AllowDBNull = false
                Me.columnqFundType.MaxLength = 1
                Me.columnqFundStructure.AllowDBNull = false
                Me.columnqFundStructure.MaxLength = 1
                Me.columnFundUniverse.AllowDBNull = false
                Me.columnFundUniverse.MaxLength = 15
                Me.columnIslamicFlag.AllowDBNull = false
                Me.columnBenchmark.AllowDBNull = false
                Me.columnBenchmark.MaxLength = 10
                Me.columnFundTenure.AllowDBNull = false
                Me.columnManager.AllowDBNull = false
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
                Me.columnMinAccBalance.AllowDBNull = false
                Me.columnMinInitInvAmt.AllowDBNull = false
                Me.columnMinAddInvAmt.AllowDBNull = false
                Me.columnInitialOfferPeriod.AllowDBNull = false
                Me.columnEndofIOP.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnFinancialYearEnd.AllowDBNull = false
                Me.columnDistributionPolicy.AllowDBNull = false
                Me.columnDistributionPolicy.MaxLength = 50
                Me.columnInvestmentPolicy.AllowDBNull = false
                Me.columnInvestmentPolicy.MaxLength = 50
                Me.columnTrailerFlag.AllowDBNull = false
                Me.columnEPFApproved.AllowDBNull = false
                Me.columnEPFSchemeFlag.AllowDBNull = false
                Me.columnUpFrontCalcMethod.AllowDBNull = false
                Me.columnFundClearBasis.AllowDBNull = false
                Me.columnUpfrontInCost.AllowDBNull = false
                Me.columnReInvWithCost.AllowDBNull = false
                Me.columnFXSource.AllowDBNull = false
                ' MaxSettLagType is a short string of up to five characters, while MaxSettLag
                ' beside it is an Integer.
                Me.columnMaxSettLagType.AllowDBNull = false
                Me.columnMaxSettLagType.MaxLength = 5
                Me.columnMaxSettLag.AllowDBNull = false
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                ' PerfFeeRate and HurdleRate are the last required columns; the two columns added
                ' after them are left nullable.
                Me.columnPerfFeeRate.AllowDBNull = false
                Me.columnHurdleRate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFundCalsavoRow() As FundCalsavoRow
                ' The cast succeeds because NewRowFromBuilder always creates a FundCalsavoRow. The row
                ' returned is detached and is not in the table until it is added.
                Return CType(Me.NewRow,FundCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this to build each row, so every row the table creates is a
            ''' FundCalsavoRow bound to this table through the builder; the typed casts elsewhere in
            ''' the class depend on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FundCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' The base class uses this type when it needs typed row arrays, such as the result of
            ''' Select, so it must match the type NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FundCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so handlers on the untyped RowChanged event see a change
            ''' before handlers on the typed event. The typed event and its arguments are created
            ''' only when at least one handler is attached. The cast of e.Row holds because every
            ''' row comes from NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.FundCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowChanged(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This fires before the change is committed to the row, with the same ordering as
            ''' OnRowChanged: base handlers first, then the typed FundCalsavoRowChanging handlers
            ''' when any are attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FundCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowChanging(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This fires after a row is marked deleted. It follows the same pattern of base
            ''' notification, then a typed event only when something is subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FundCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowDeleted(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This fires before a deletion takes effect, first through the base class and then
            ''' through the typed FundCalsavoRowDeleting event if it has subscribers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FundCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowDeleting(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, in the same way as Delete
            ''' followed by AcceptChanges. A later update through an adapter therefore sees no
            ''' deleted row to send. A row that does not belong to this table causes the call to
            ''' throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveFundCalsavoRow(ByVal row As FundCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XmlSchemaProvider for this table. It returns a complex type whose
            ''' content is any number of XML Schema elements followed by one required diffgram
            ''' element. It also makes sure the xs set holds the DataSet schema exactly once,
            ''' whether it adds it itself or finds an identical copy already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dsAccount is built on each call only to read its Namespace and its
                ' serializable schema. No data from it is used.
                Dim ds As dsAccount = New dsAccount()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' and Lax processing validates them only when a matching declaration is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs stands for an unbounded count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one diffgram element, the form in which the
                ' DataSet writes its rows and their change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes record which DataSet namespace
                ' and which table class this type describes.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FundCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added at the end unless xs already holds a schema under
                ' the same target namespace that is byte-for-byte identical. This avoids
                ' registering the same schema twice when several tables request it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written to memory streams so they can be compared as raw
                    ' bytes. The Finally block closes both streams, including when the method
                    ' returns from inside the loop.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Only schemas registered under the same target namespace are candidates.
                        ' Each one is serialized and compared in turn.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from the previous
                            ' candidate from being left in the buffer.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length rules a candidate out without a byte scan.
                            ' Only equal-length outputs are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together while bytes match.
                                ' Reaching the end of s1 means every byte matched. For example,
                                ' with two 100-byte outputs that first differ at byte 40, the loop
                                ' stops at position 41, which is not 100, so the next candidate is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full match means an identical schema is already registered, so
                                ' the type is returned without adding dsSchema again.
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
                ' Reached when no identical schema exists, either because the namespace was absent
                ' or because every candidate differed.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class AccountCalsavo_AttachmentsDataTable
            Inherits Global.System.Data.TypedTableBase(Of AccountCalsavo_AttachmentsRow)
            
            ''' <summary>
            ''' The column fields back the read-only *Column properties below. They stay Nothing
            ''' until something assigns them, and the serialization constructor calls InitVars for
            ''' that purpose.
            ''' </summary>
            Private columnqAccountCode As Global.System.Data.DataColumn
            
            Private columnFileName As Global.System.Data.DataColumn
            
            Private columnUploadType As Global.System.Data.DataColumn
            
            Private columnFileData As Global.System.Data.DataColumn
            
            Private columnLastKeyInDate As Global.System.Data.DataColumn
            
            Private columnLastKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before BeginInit, InitClass and EndInit. BeginInit defers
            ''' constraint and expression checks until EndInit, so InitClass can add columns and
            ''' constraints in any order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "AccountCalsavo_Attachments"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without creating any columns.
            ''' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ''' its DataSet's values; otherwise they stay inherited. The source table must belong to
            ''' a DataSet, because table.DataSet is read without a null check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings, so two CultureInfo objects
                ' for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table's columns and rows from the serialized data.
            ''' InitVars then points the column fields at those restored columns instead of creating
            ''' new ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each property returns the same DataColumn object held in Columns, so callers can
            ''' index a row by column object and skip the lookup by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qAccountCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAccountCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFileName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UploadTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploadType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FileDataColumn() As Global.System.Data.DataColumn
                Get
                    ' FileDataColumn exposes the column that holds the attachment content.
                    Return Me.columnFileData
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
            Public ReadOnly Property LastKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from property grids. It simply reports Rows.Count,
            ''' including rows marked Deleted that have not yet been accepted.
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
            ''' Indexes the Rows collection by position. An index outside 0 to Count minus 1 throws,
            ''' and the cast relies on every row being an AccountCalsavo_AttachmentsRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AccountCalsavo_AttachmentsRow
                Get
                    Return CType(Me.Rows(index),AccountCalsavo_AttachmentsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base RowChanging and RowChanged events, carrying the row
            ''' already cast to AccountCalsavo_AttachmentsRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AccountCalsavo_AttachmentsRowChanging As AccountCalsavo_AttachmentsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AccountCalsavo_AttachmentsRowChanged As AccountCalsavo_AttachmentsRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
