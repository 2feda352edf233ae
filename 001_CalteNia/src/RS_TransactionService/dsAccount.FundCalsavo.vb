' Defines the schema and row plumbing for two typed tables nested in the dsAccount dataset. For
' FundCalsavo, InitClass creates 56 columns in a fixed order, makes qFundCode a unique primary
' key, and sets length and null limits. NewRowFromBuilder and GetRowType make every row a
' FundCalsavoRow, and the four row-event overrides re-raise each base event as a typed event.
' GetTypedTableSchema builds an XML schema type for the table and adds the dataset schema to the
' caller's set only when no identical copy is already there. AccountCalsavo_Attachments declares
' six column fields and three constructors (new, copy-settings-from-table, deserialization) that
' feed its column properties, row count, indexer and typed events.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_TransactionService
    
    Partial Public Class dsAccount
        Inherits DataSet
        
        Partial Public Class FundCalsavoDataTable
            Inherits TypedTableBase(Of FundCalsavoRow)
            
            ''' <summary>
            ''' Creates each DataColumn and adds it to Columns in the order written, so the order
            ''' fixes column ordinals: qFundCode is ordinal 0 and HurdleRate, the 56th column, is
            ''' ordinal 55. ItemArray and positional access depend on this order, so inserting a
            ''' column in the middle shifts every ordinal after it. Columns are created first, then
            ''' the key constraint, then per-column limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element of the row
                ' element in XML output, not as an attribute.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnAltFundCode = New DataColumn("AltFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAltFundCode)
                Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnStartDate = New DataColumn("StartDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartDate)
                Me.columnStatus = New DataColumn("Status", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                ' MaxUnits, like the other amount columns below, is System.Decimal, so it keeps
                ' exact base-10 values. The rate columns are System.Double, and VB widens a
                ' Decimal mixed with a Double to Double.
                Me.columnMaxUnits = New DataColumn("MaxUnits", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaxUnits)
                Me.columnqSwitchGroup = New DataColumn("qSwitchGroup", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSwitchGroup)
                ' SwitchFlag and the other Boolean columns cannot hold a third "unset" state,
                ' because AllowDBNull is turned off for all of them below.
                Me.columnSwitchFlag = New DataColumn("SwitchFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchFlag)
                Me.columnqFundComCategory = New DataColumn("qFundComCategory", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundComCategory)
                Me.columnPriceRounding = New DataColumn("PriceRounding", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceRounding)
                Me.columnUnitRounding = New DataColumn("UnitRounding", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitRounding)
                Me.columnFeederManager = New DataColumn("FeederManager", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeederManager)
                Me.columnFeederCom = New DataColumn("FeederCom", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeederCom)
                ' FeederTrailerRate, MngFeeRate, PerfFeeRate and HurdleRate are the table's four
                ' Double columns; the rest of its numeric columns are Decimal or Int32.
                Me.columnFeederTrailerRate = New DataColumn("FeederTrailerRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeederTrailerRate)
                Me.columnMngFeeRate = New DataColumn("MngFeeRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeRate)
                Me.columnRedeemMethod = New DataColumn("RedeemMethod", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRedeemMethod)
                Me.columnqFundClassCode = New DataColumn("qFundClassCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundClassCode)
                Me.columnqFundType = New DataColumn("qFundType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundType)
                Me.columnqFundStructure = New DataColumn("qFundStructure", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundStructure)
                Me.columnFundUniverse = New DataColumn("FundUniverse", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundUniverse)
                Me.columnIslamicFlag = New DataColumn("IslamicFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                Me.columnBenchmark = New DataColumn("Benchmark", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBenchmark)
                Me.columnFundTenure = New DataColumn("FundTenure", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundTenure)
                Me.columnManager = New DataColumn("Manager", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManager)
                Me.columnTrustee = New DataColumn("Trustee", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrustee)
                Me.columnCustodian = New DataColumn("Custodian", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodian)
                Me.columnSubCustodian = New DataColumn("SubCustodian", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubCustodian)
                Me.columnqBankAccountCode = New DataColumn("qBankAccountCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccountCode)
                Me.columnSettlementLag = New DataColumn("SettlementLag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementLag)
                Me.columnLaunchDate = New DataColumn("LaunchDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLaunchDate)
                Me.columnMinFundSize = New DataColumn("MinFundSize", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinFundSize)
                Me.columnMinAccBalance = New DataColumn("MinAccBalance", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinAccBalance)
                Me.columnMinInitInvAmt = New DataColumn("MinInitInvAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinInitInvAmt)
                Me.columnMinAddInvAmt = New DataColumn("MinAddInvAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinAddInvAmt)
                Me.columnInitialOfferPeriod = New DataColumn("InitialOfferPeriod", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInitialOfferPeriod)
                Me.columnEndofIOP = New DataColumn("EndofIOP", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEndofIOP)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnFinancialYearEnd = New DataColumn("FinancialYearEnd", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFinancialYearEnd)
                Me.columnDistributionPolicy = New DataColumn("DistributionPolicy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistributionPolicy)
                Me.columnInvestmentPolicy = New DataColumn("InvestmentPolicy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvestmentPolicy)
                Me.columnTrailerFlag = New DataColumn("TrailerFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerFlag)
                Me.columnEPFApproved = New DataColumn("EPFApproved", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFApproved)
                Me.columnEPFSchemeFlag = New DataColumn("EPFSchemeFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFSchemeFlag)
                Me.columnUpFrontCalcMethod = New DataColumn("UpFrontCalcMethod", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpFrontCalcMethod)
                Me.columnFundClearBasis = New DataColumn("FundClearBasis", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundClearBasis)
                Me.columnUpfrontInCost = New DataColumn("UpfrontInCost", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontInCost)
                Me.columnReInvWithCost = New DataColumn("ReInvWithCost", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvWithCost)
                Me.columnFXSource = New DataColumn("FXSource", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXSource)
                Me.columnMaxSettLagType = New DataColumn("MaxSettLagType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaxSettLagType)
                Me.columnMaxSettLag = New DataColumn("MaxSettLag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaxSettLag)
                Me.columnLastKeyInBy = New DataColumn("LastKeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New DataColumn("LastKeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnPerfFeeRate = New DataColumn("PerfFeeRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeRate)
                Me.columnHurdleRate = New DataColumn("HurdleRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHurdleRate)
                ' Passing True for isPrimaryKey makes qFundCode the table's PrimaryKey, which lets
                ' Rows.Find look up a row by fund code. Adding a second row with an existing
                ' qFundCode throws a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
                ' Every FundCalsavo column below is set to AllowDBNull = False, and none has a default
                ' value. A row from NewFundCalsavoRow starts with DBNull in each column, so all of
                ' them must be assigned before the row is added, or the add throws.
                Me.columnqFundCode.AllowDBNull = false
                ' Unique on the column agrees with the constraint added just above.
                Me.columnqFundCode.Unique = true
                ' MaxLength only limits string columns, and a longer value is rejected when it is
                ' assigned. For example, a 16-character fund code fails here, while 15 characters
                ' is accepted.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 250
                Me.columnFundCurrency.AllowDBNull = false
                ' With a limit of 3, a four-character value such as "ABCD" is rejected when it is
                ' assigned to FundCurrency.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnAltFundCode.AllowDBNull = false
                Me.columnAltFundCode.MaxLength = 15
                Me.columnqCompanyID.AllowDBNull = false
                Me.columnqCompanyID.MaxLength = 5
                ' StartDate, like the other DateTime columns, has no MaxLength because the limit
                ' only applies to strings. Non-null is its only rule.
                Me.columnStartDate.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status accepts at most one character. qFundType and qFundStructure below have
                ' the same one-character limit.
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
                ' FeederCom is a required Decimal, so even a row that has no feeder data must
                ' supply a value, such as 0.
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
                ' FundTenure and the other Int32 columns are required, so a caller must supply a
                ' number, for example 0, rather than leaving the value null.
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
                ' MaxSettLagType is a string of up to 5 characters and sits next to MaxSettLag, an
                ' Int32. Both must be set before the row is added.
                Me.columnMaxSettLagType.AllowDBNull = false
                Me.columnMaxSettLagType.MaxLength = 5
                Me.columnMaxSettLag.AllowDBNull = false
                ' LastKeyInBy (up to 50 characters) and LastKeyInDate are also required, so every
                ' insert must supply both.
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnPerfFeeRate.AllowDBNull = false
                Me.columnHurdleRate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a new, detached FundCalsavoRow whose schema matches this table. It is not
            ''' part of Rows until it is added, and the column limits and the key constraint are
            ''' checked at that point, not here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFundCalsavoRow() As FundCalsavoRow
                ' NewRow goes through NewRowFromBuilder below, which is why this cast to
                ' FundCalsavoRow succeeds.
                Return CType(Me.NewRow,FundCalsavoRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it builds a row for this table, both for NewRow and
            ''' while loading data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates is a FundCalsavoRow. The CType casts in the event
                ' overrides and in typed accessors rely on this.
                Return New FundCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells DataTable which row class this table uses. It must name the same type that
            ''' NewRowFromBuilder creates, because DataTable relies on it when it needs the row
            ''' type, such as when building row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FundCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Fires after a row change has been applied. The base call runs first, so the untyped
            ''' RowChanged event reaches its handlers before the typed one does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' FundCalsavoRowChangedEvent is the hidden delegate field VB creates for the
                ' FundCalsavoRowChanged event. Checking it skips building event arguments when no
                ' handler is attached.
                If (Not (Me.FundCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowChanged(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is applied. An exception thrown by a handler goes back to the
            ''' code that made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FundCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowChanging(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this event fires, e.Row is in the Deleted state. Reading its current
            ''' values throws DeletedRowInaccessibleException, so handlers must read
            ''' DataRowVersion.Original instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FundCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowDeleted(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires while the row is still readable, so handlers here can still see its current
            ''' values before the delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FundCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowDeleting(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out completely, which acts like Delete followed by
            ''' AcceptChanges. No deletion is left in the row for a later data adapter update to
            ''' send, so use row.Delete when that deletion must be saved.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveFundCalsavoRow(ByVal row As FundCalsavoRow)
                ' Throws if the row does not belong to this table's Rows.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type used when this table is serialized on its own. The type's
            ''' content is any number of XML Schema elements followed by exactly one diffgram
            ''' element, plus two fixed attributes that name the dataset namespace and the table
            ''' class. As a side effect, it makes sure xs holds the dataset's schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new dsAccount is built on every call, only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsAccount = New dsAccount()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs at Decimal.MaxValue lets the inline schema part
                ' appear any number of times, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements when a matching schema is known and
                ' skips them otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with the default MaxOccurs of 1, requires exactly one diffgram
                ' element after the schema part.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed value must match the class name "FundCalsavoDataTable" exactly.
                ' Renaming the class without changing this string breaks the link.
                attribute2.FixedValue = "FundCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already has schemas for the dataset's namespace, each one is checked byte
                ' for byte against the dataset schema. Finding an identical one returns without
                ' adding anything, so calling this twice with the same set leaves only one copy.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. s2 is cleared and rewritten
                        ' for each schema being compared.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first avoids the byte loop for any schema whose
                            ' serialized size differs.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte at a time while their bytes match.
                                ' For two 100-byte streams that first differ at the 40th byte, the
                                ' loop stops with s1.Position at 40, not 100, so that schema is
                                ' not treated as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This line is reached when no schema in the namespace matched, or when the
                ' namespace was not in xs at all.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class AccountCalsavo_AttachmentsDataTable
            Inherits TypedTableBase(Of AccountCalsavo_AttachmentsRow)
            
            ''' <summary>
            ''' The six column fields below back the read-only Column properties. Each one is
            ''' Nothing until the table's setup code assigns it.
            ''' </summary>
            Private columnqAccountCode As DataColumn
            
            Private columnFileName As DataColumn
            
            Private columnUploadType As DataColumn
            
            Private columnFileData As DataColumn
            
            Private columnLastKeyInDate As DataColumn
            
            Private columnLastKeyInBy As DataColumn
            
            ''' <summary>
            ''' Parameterless constructor for a new, empty attachments table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name must stay "AccountCalsavo_Attachments" to match the dataset schema
                ' and XML element name. BeginInit and EndInit bracket InitClass so that column and
                ' constraint setup is applied as one batch.
                Me.TableName = "AccountCalsavo_Attachments"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. The table passed in must belong
            ''' to a DataSet, because its DataSet is read. This constructor does not call InitClass
            ''' or InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset. Values it inherits from the dataset stay inherited here
                ' instead of being fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, so two CultureInfo objects for the same
                ' culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whether or not they differ
                ' from the dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor rebuilds the table from the serialized data, but it cannot set
            ''' this class's private column fields. InitVars is called afterwards for that reason.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Gives callers the column as an object, for example row(table.qAccountCodeColumn),
            ''' instead of looking it up by name string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qAccountCodeColumn() As DataColumn
                Get
                    Return Me.columnqAccountCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FileNameColumn() As DataColumn
                Get
                    Return Me.columnFileName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UploadTypeColumn() As DataColumn
                Get
                    Return Me.columnUploadType
                End Get
            End Property
            
            ''' <summary>
            ''' FileDataColumn is accessed the same way as the other columns, through its backing
            ''' field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FileDataColumn() As DataColumn
                Get
                    Return Me.columnFileData
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LastKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LastKeyInByColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from property grids. The value equals Rows.Count, which
            ''' still includes rows marked Deleted until AcceptChanges is called.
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
            ''' Uses a zero-based index into Rows, and an index outside 0 to Count - 1 throws
            ''' IndexOutOfRangeException. The cast assumes every row in the table is an
            ''' AccountCalsavo_AttachmentsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AccountCalsavo_AttachmentsRow
                Get
                    Return CType(Me.Rows(index),AccountCalsavo_AttachmentsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the RowChanging event, raised before a change is applied.
            ''' Handlers receive the AccountCalsavo_AttachmentsRowChangeEventHandler signature.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AccountCalsavo_AttachmentsRowChanging As AccountCalsavo_AttachmentsRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of the RowChanged event, raised after a change has been applied to
            ''' the row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AccountCalsavo_AttachmentsRowChanged As AccountCalsavo_AttachmentsRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
