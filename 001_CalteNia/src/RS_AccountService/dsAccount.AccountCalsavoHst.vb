Option Strict Off
Option Explicit On

Imports System


Namespace RS_AccountService
    
    Partial Public Class dsAccount
        Inherits Global.System.Data.DataSet
        
        Partial Public Class AccountCalsavoHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of AccountCalsavoHstRow)
            
            ''' <summary>
            ''' Re-reads the cached column fields from the table's column collection by name. A name
            ''' that is not present yields Nothing rather than an error, so a missing column only
            ''' surfaces when its typed accessor is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by name rather than by ordinal, so these lines can stay in any order
                ' even though InitClass fixes the ordinals by the order in which it adds the
                ' columns.
                Me.columnId = MyBase.Columns("Id")
                Me.columnActionDate = MyBase.Columns("ActionDate")
                Me.columnqAccountCode = MyBase.Columns("qAccountCode")
                Me.columnqClientCode = MyBase.Columns("qClientCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqClientAddressCode = MyBase.Columns("qClientAddressCode")
                Me.columnAccountCAT = MyBase.Columns("AccountCAT")
                Me.columnAccountName = MyBase.Columns("AccountName")
                Me.columnOriAccCode = MyBase.Columns("OriAccCode")
                Me.columnBankAccountNo = MyBase.Columns("BankAccountNo")
                Me.columnBankAccountNo2 = MyBase.Columns("BankAccountNo2")
                Me.columnDistBankAccNo1 = MyBase.Columns("DistBankAccNo1")
                Me.columnDistBankAccNo2 = MyBase.Columns("DistBankAccNo2")
                ' Each name is looked up on its own, with no check between lookups, so an absent
                ' column leaves only its own field Nothing and the fields after it are still
                ' assigned.
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnAccountRegDate = MyBase.Columns("AccountRegDate")
                Me.columnInceptionDate = MyBase.Columns("InceptionDate")
                Me.columnIndividualInstitutionRank = MyBase.Columns("IndividualInstitutionRank")
                Me.columnDistributionChannel = MyBase.Columns("DistributionChannel")
                Me.columnRegularPaymentMode = MyBase.Columns("RegularPaymentMode")
                Me.columnRegularPaymentDate = MyBase.Columns("RegularPaymentDate")
                Me.columnRegularPaymentAmount = MyBase.Columns("RegularPaymentAmount")
                Me.columnRegularWDLDate = MyBase.Columns("RegularWDLDate")
                Me.columnRegularWDLAmt = MyBase.Columns("RegularWDLAmt")
                Me.columnRegularWDL = MyBase.Columns("RegularWDL")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnSignatoryMethod = MyBase.Columns("SignatoryMethod")
                Me.columnWholesaleFlag = MyBase.Columns("WholesaleFlag")
                Me.columnJointFlag = MyBase.Columns("JointFlag")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnDormantAlert = MyBase.Columns("DormantAlert")
                Me.columnEPFInvestmentCode = MyBase.Columns("EPFInvestmentCode")
                Me.columnNetWorthMillion = MyBase.Columns("NetWorthMillion")
                Me.columnTimeHorizon = MyBase.Columns("TimeHorizon")
                Me.columnRiskAppetite = MyBase.Columns("RiskAppetite")
                Me.columnCashflow = MyBase.Columns("Cashflow")
                Me.columnEPFFlag = MyBase.Columns("EPFFlag")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
                ' Every field is overwritten whatever it held before this call, either with the
                ' column object the collection holds now or with Nothing.
                Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
            End Sub
            
            ''' <summary>
            ''' Creates every column with its type and adds it in this order, which fixes the column
            ''' ordinals. Keys, null rules and string lengths are then applied as constraints on the
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column name used here must match the name InitVars looks up. A rename in
                ' only one place leaves the cached field set to Nothing.
                Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' Adding in this order makes Id ordinal 0, ActionDate ordinal 1 and qAccountCode
                ' ordinal 2, on up to LastApprovedDate at ordinal 39. An ItemArray, or any object
                ' array read by position, must list its values in exactly this order.
                MyBase.Columns.Add(Me.columnId)
                Me.columnActionDate = New Global.System.Data.DataColumn("ActionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActionDate)
                ' The third constructor argument is the column expression. Nothing means the value
                ' is stored rather than computed, and all 40 columns here are built the same way.
                ' MappingType.Element makes each value a child element, not an attribute, when the
                ' table is written as XML.
                Me.columnqAccountCode = New Global.System.Data.DataColumn("qAccountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAccountCode)
                Me.columnqClientCode = New Global.System.Data.DataColumn("qClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqClientCode)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqClientAddressCode = New Global.System.Data.DataColumn("qClientAddressCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqClientAddressCode)
                Me.columnAccountCAT = New Global.System.Data.DataColumn("AccountCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountCAT)
                Me.columnAccountName = New Global.System.Data.DataColumn("AccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountName)
                Me.columnOriAccCode = New Global.System.Data.DataColumn("OriAccCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriAccCode)
                Me.columnBankAccountNo = New Global.System.Data.DataColumn("BankAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccountNo)
                Me.columnBankAccountNo2 = New Global.System.Data.DataColumn("BankAccountNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccountNo2)
                Me.columnDistBankAccNo1 = New Global.System.Data.DataColumn("DistBankAccNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistBankAccNo1)
                Me.columnDistBankAccNo2 = New Global.System.Data.DataColumn("DistBankAccNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistBankAccNo2)
                Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnAccountRegDate = New Global.System.Data.DataColumn("AccountRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountRegDate)
                ' AccountRegDate and InceptionDate are separate Date columns, and this table
                ' places no ordering rule between them. Each only has to hold some date.
                Me.columnInceptionDate = New Global.System.Data.DataColumn("InceptionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInceptionDate)
                Me.columnIndividualInstitutionRank = New Global.System.Data.DataColumn("IndividualInstitutionRank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIndividualInstitutionRank)
                Me.columnDistributionChannel = New Global.System.Data.DataColumn("DistributionChannel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistributionChannel)
                ' RegularPaymentMode is an Integer column even though most of the descriptive
                ' fields around it are strings, so any value assigned to it must convert to an
                ' Integer or the assignment fails.
                Me.columnRegularPaymentMode = New Global.System.Data.DataColumn("RegularPaymentMode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularPaymentMode)
                Me.columnRegularPaymentDate = New Global.System.Data.DataColumn("RegularPaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularPaymentDate)
                ' RegularPaymentAmount and RegularWDLAmt are Decimal, so amounts keep exact
                ' decimal digits. For example, 100.10 is held as that value rather than as a
                ' binary approximation.
                Me.columnRegularPaymentAmount = New Global.System.Data.DataColumn("RegularPaymentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularPaymentAmount)
                Me.columnRegularWDLDate = New Global.System.Data.DataColumn("RegularWDLDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularWDLDate)
                Me.columnRegularWDLAmt = New Global.System.Data.DataColumn("RegularWDLAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularWDLAmt)
                Me.columnRegularWDL = New Global.System.Data.DataColumn("RegularWDL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularWDL)
                ' Frequency is the only Short column in this table. A value above 32767 cannot be
                ' stored in it, while the Integer columns Id, RegularPaymentMode and RegularWDL
                ' accept the wider range.
                Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnSignatoryMethod = New Global.System.Data.DataColumn("SignatoryMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSignatoryMethod)
                ' WholesaleFlag, JointFlag and EPFFlag are the three Boolean columns. Because all
                ' three reject DBNull later in this method, each must be set explicitly to True or
                ' False before the row is added.
                Me.columnWholesaleFlag = New Global.System.Data.DataColumn("WholesaleFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWholesaleFlag)
                Me.columnJointFlag = New Global.System.Data.DataColumn("JointFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJointFlag)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnDormantAlert = New Global.System.Data.DataColumn("DormantAlert", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDormantAlert)
                Me.columnEPFInvestmentCode = New Global.System.Data.DataColumn("EPFInvestmentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFInvestmentCode)
                ' NetWorthMillion is typed as String, not as a number, so its value is kept as
                ' text and is bounded by the MaxLength set later rather than by any numeric range.
                Me.columnNetWorthMillion = New Global.System.Data.DataColumn("NetWorthMillion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetWorthMillion)
                Me.columnTimeHorizon = New Global.System.Data.DataColumn("TimeHorizon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTimeHorizon)
                Me.columnRiskAppetite = New Global.System.Data.DataColumn("RiskAppetite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRiskAppetite)
                Me.columnCashflow = New Global.System.Data.DataColumn("Cashflow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashflow)
                Me.columnEPFFlag = New Global.System.Data.DataColumn("EPFFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFFlag)
                Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                ' LastKeyInBy with LastKeyInDate, and LastApprovedBy with LastApprovedDate, are
                ' added as adjacent pairs of a String followed by a Date. All four are made
                ' required below.
                Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnLastApprovedBy = New Global.System.Data.DataColumn("LastApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedBy)
                Me.columnLastApprovedDate = New Global.System.Data.DataColumn("LastApprovedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' The last column added takes ordinal 39. A column appended after it would take
                ' ordinal 40 and leave the existing ordinals alone, while one inserted earlier in
                ' this sequence would shift every later ordinal by one.
                MyBase.Columns.Add(Me.columnLastApprovedDate)
                ' The final argument makes this unique constraint the table's primary key on Id.
                ' Adding a row whose Id already exists throws ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
                ' Ids count down from -1, so rows created in memory get -1, -2, -3 and so on. For
                ' example, three rows created in turn are numbered -1, -2 and -3, which keeps them
                ' apart from any non-negative Id loaded into the same table.
                Me.columnId.AutoIncrement = true
                ' The seed is the first generated value and the step is added for each later row,
                ' so the n-th row created gets -n. With the same seed, a step of +1 would instead
                ' give -1, 0, 1 and run into the non-negative range.
                Me.columnId.AutoIncrementSeed = -1
                Me.columnId.AutoIncrementStep = -1
                ' For rows made through NewRow this rule is met at once, because the
                ' auto-increment fills Id when the row is created, before any caller code sets
                ' fields.
                Me.columnId.AllowDBNull = false
                ' With ReadOnly set, the Id of a row cannot be reassigned once the row is in the
                ' table, so keys come only from the auto-increment or from loaded data.
                Me.columnId.ReadOnly = true
                ' Unique restates, on the column itself, what the primary-key constraint above
                ' already enforces, so a duplicate Id is refused by the same rule either way.
                Me.columnId.Unique = true
                ' Every column from here on rejects DBNull. A row added with any of them unset
                ' fails with NoNullAllowedException, because none of these columns has a default
                ' value, the Boolean, Date and Decimal ones included.
                Me.columnActionDate.AllowDBNull = false
                ' qAccountCode is required and limited to 15 characters, the same pair of rules
                ' that qClientCode, qAgentCode and qClientAddressCode get next. A 15-character
                ' code is accepted and a 16-character one is refused.
                Me.columnqAccountCode.AllowDBNull = false
                ' Each MaxLength is checked on assignment, and a longer string throws
                ' ArgumentException. For example, Status allows 2 characters, so assigning a
                ' 3-character value fails before the row is ever added.
                Me.columnqAccountCode.MaxLength = 15
                Me.columnqClientCode.AllowDBNull = false
                Me.columnqClientCode.MaxLength = 15
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqClientAddressCode.AllowDBNull = false
                Me.columnqClientAddressCode.MaxLength = 15
                Me.columnAccountCAT.AllowDBNull = false
                ' AccountCAT allows up to 8 characters, so an 8-character category is accepted and
                ' a 9-character one is refused on assignment.
                Me.columnAccountCAT.MaxLength = 8
                Me.columnAccountName.AllowDBNull = false
                ' AccountName has the widest limit in the table at 200 characters. Every other
                ' string column is capped at 50 or fewer.
                Me.columnAccountName.MaxLength = 200
                Me.columnOriAccCode.AllowDBNull = false
                Me.columnOriAccCode.MaxLength = 20
                Me.columnBankAccountNo.AllowDBNull = false
                ' OriAccCode and the four bank account number columns share a 20-character limit
                ' and are all required. A row with only one bank account still needs a non-DBNull
                ' value in each of the other three.
                Me.columnBankAccountNo.MaxLength = 20
                Me.columnBankAccountNo2.AllowDBNull = false
                Me.columnBankAccountNo2.MaxLength = 20
                Me.columnDistBankAccNo1.AllowDBNull = false
                Me.columnDistBankAccNo1.MaxLength = 20
                Me.columnDistBankAccNo2.AllowDBNull = false
                Me.columnDistBankAccNo2.MaxLength = 20
                Me.columnqCompanyID.AllowDBNull = false
                ' qCompanyID is capped at 5 characters. Only Status and DormantAlert, at 2, are
                ' shorter.
                Me.columnqCompanyID.MaxLength = 5
                Me.columnAccountRegDate.AllowDBNull = false
                Me.columnInceptionDate.AllowDBNull = false
                Me.columnIndividualInstitutionRank.AllowDBNull = false
                Me.columnIndividualInstitutionRank.MaxLength = 25
                Me.columnDistributionChannel.AllowDBNull = false
                Me.columnDistributionChannel.MaxLength = 25
                ' RegularPaymentMode through Frequency are numeric and Date columns, so they take
                ' only the null rule and no length limit. Any Integer, Decimal, Date or Short
                ' value is accepted, zero and negatives included, as long as one is set.
                Me.columnRegularPaymentMode.AllowDBNull = false
                Me.columnRegularPaymentDate.AllowDBNull = false
                Me.columnRegularPaymentAmount.AllowDBNull = false
                Me.columnRegularWDLDate.AllowDBNull = false
                Me.columnRegularWDLAmt.AllowDBNull = false
                Me.columnRegularWDL.AllowDBNull = false
                Me.columnFrequency.AllowDBNull = false
                Me.columnSignatoryMethod.AllowDBNull = false
                ' Every String column in this table gets a MaxLength right after its null rule.
                ' The Boolean, Date and numeric columns get the null rule alone.
                Me.columnSignatoryMethod.MaxLength = 25
                Me.columnWholesaleFlag.AllowDBNull = false
                Me.columnJointFlag.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 2
                Me.columnDormantAlert.AllowDBNull = false
                Me.columnDormantAlert.MaxLength = 2
                Me.columnEPFInvestmentCode.AllowDBNull = false
                Me.columnEPFInvestmentCode.MaxLength = 15
                Me.columnNetWorthMillion.AllowDBNull = false
                Me.columnNetWorthMillion.MaxLength = 15
                Me.columnTimeHorizon.AllowDBNull = false
                ' TimeHorizon allows 30 characters, more than the 15 of RiskAppetite or the 25 of
                ' Cashflow beside it.
                Me.columnTimeHorizon.MaxLength = 30
                Me.columnRiskAppetite.AllowDBNull = false
                Me.columnRiskAppetite.MaxLength = 15
                Me.columnCashflow.AllowDBNull = false
                Me.columnCashflow.MaxLength = 25
                Me.columnEPFFlag.AllowDBNull = false
                Me.columnLastKeyInBy.AllowDBNull = false
                ' LastKeyInBy and LastApprovedBy both allow 50 characters, and their matching Date
                ' columns are required too. Recording who keyed or approved a row therefore needs
                ' both the name and the date set.
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnLastApprovedBy.AllowDBNull = false
                Me.columnLastApprovedBy.MaxLength = 50
                ' After this last rule, the 39 columns other than Id all need a value from the
                ' caller before the row can be added. Id is the only one the table fills by
                ' itself.
                Me.columnLastApprovedDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' The returned row is detached. It already carries a fresh negative Id but is not in
            ''' Rows until it is added, so the null rules on the other columns have not been checked
            ''' yet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewAccountCalsavoHstRow() As AccountCalsavoHstRow
                ' NewRow routes through NewRowFromBuilder below, which is what makes this cast
                ' succeed.
                Return CType(Me.NewRow,AccountCalsavoHstRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this override whenever it needs a new row object, so every row
            ''' this table creates is an AccountCalsavoHstRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The builder carries the link to this table. The row is constructed from it and
                ' returned as a plain DataRow to match the base signature.
                Return New AccountCalsavoHstRow(builder)
            End Function
            
            ''' <summary>
            ''' This names the same class that NewRowFromBuilder constructs, keeping the row type
            ''' the base class is told about in step with the instances it actually receives.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AccountCalsavoHstRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so handlers of the plain RowChanged event run before
            ''' handlers of the typed AccountCalsavoHstRowChanged event for the same change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The event's backing field is tested first so that the typed argument object is
                ' built only when at least one handler is attached. With none attached, the
                ' override does nothing beyond the base call.
                If (Not (Me.AccountCalsavoHstRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row holds because this table creates all its rows through
                    ' NewRowFromBuilder. e.Action is passed on unchanged, so typed handlers see
                    ' the same action as plain ones.
                    RaiseEvent AccountCalsavoHstRowChanged(Me, New AccountCalsavoHstRowChangeEvent(CType(e.Row,AccountCalsavoHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This follows the same pattern for the notification raised before a change is
            ''' applied: plain RowChanging handlers run first, then the typed event if it has
            ''' handlers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.AccountCalsavoHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent AccountCalsavoHstRowChanging(Me, New AccountCalsavoHstRowChangeEvent(CType(e.Row,AccountCalsavoHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' As with the other overrides, the plain RowDeleted event fires first, and the typed
            ''' event follows only when a handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.AccountCalsavoHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent AccountCalsavoHstRowDeleted(Me, New AccountCalsavoHstRowChangeEvent(CType(e.Row,AccountCalsavoHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting notifications keep the same order: base RowDeleting handlers first, then
            ''' AccountCalsavoHstRowDeleting with the row cast to its typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.AccountCalsavoHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent AccountCalsavoHstRowDeleting(Me, New AccountCalsavoHstRowChangeEvent(CType(e.Row,AccountCalsavoHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection instead of marking it Deleted, as
            ''' the row's own Delete method does. The removal is therefore not kept as a pending
            ''' change for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveAccountCalsavoHstRow(ByVal row As AccountCalsavoHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table when it is serialized. The
            ''' result is a sequence of any number of inline XSD elements followed by one required
            ''' diffgram element, with the table type name carried as a fixed attribute.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type built here declares no table elements of its own. Its content
                ' is the open sequence below plus two fixed attributes, and the table's real
                ' layout lives in the dataset schema added to xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created on each call only to read its Namespace and its
                ' serializable schema. It holds no rows and is not returned.
                Dim ds As dsAccount = New dsAccount()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' With MinOccurs at 0, a document may carry no inline schema at all, so any count
                ' from zero upward is valid for this wildcard.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded occurrence count in XmlSchemaAny.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates a matching element only where a declaration for it is
                ' known, and lets it through unchecked otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes elements from the diffgram namespace, the format a
                ' DataSet uses to carry rows together with their change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must occur exactly once, because MaxOccurs keeps its
                ' default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue means a document may supply only this exact value for the attribute.
                ' That value is the Namespace read from the fresh dataset instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The table type name is a literal string, so renaming the class without updating
                ' it leaves the attribute naming the old type.
                attribute2.FixedValue = "AccountCalsavoHstDataTable"
                type.Attributes.Add(attribute2)
                ' Assigning the sequence as the type's particle makes the two wildcards, inline
                ' schema first and diffgram second, the content model of the type.
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only one copy of the dataset schema should sit in the set per target namespace.
                ' Each schema already registered under that namespace is serialized and compared
                ' byte for byte with this one, and a match returns early without adding a
                ' duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 will hold the serialized new schema, and s2 each registered candidate in
                    ' turn. Both are in-memory streams.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The new schema is serialized only once, before the loop, because it is
                        ' the fixed side of every comparison.
                        dsSchema.Write(s1)
                        ' Only schemas registered under the same target namespace are enumerated.
                        ' Schemas in other namespaces never affect whether dsSchema is added.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' The second stream is reused across candidates, so it is truncated
                            ' before each write. Otherwise bytes from an earlier candidate would
                            ' remain in it.
                            s2.SetLength(0)
                            ' Write leaves s2 positioned at its end, so its Length is the full
                            ' size of this candidate's serialized form when the lengths are
                            ' compared next.
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte walk for schemas that cannot
                            ' be equal. A length mismatch falls through to the next candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both positions are reset because each Write leaves its stream at
                                ' the end, and s1 also keeps whatever position an earlier
                                ' comparison reached.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' This loop only advances while bytes agree. Reaching the end of
                                ' s1 therefore means every byte matched, and stopping earlier
                                ' means they differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' Returning here leaves xs unchanged, so repeated calls with
                                    ' the same set do not add the dataset schema again while its
                                    ' serialized form stays the same.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed here even when the match above returns early
                        ' from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            ' This Close runs in Finally, so it also runs when Write or the
                            ' enumeration throws partway through the loop.
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no registered schema was byte-identical, including when one
                ' with the same namespace but different content exists. The dataset schema is then
                ' added and the type still returned.
                xs.Add(dsSchema)
                ' The same type object is returned on both paths. Only whether xs gained the
                ' dataset schema differs between them.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class FundCalsavoAltFundCodeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This caches the owning table, cast once in the constructor, so property accessors
            ''' reach their columns without casting again.
            ''' </summary>
            Private tableFundCalsavoAltFundCode As FundCalsavoAltFundCodeDataTable
            
            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, so rows of this class come
            ''' from the owning table's row-creation path rather than from callers elsewhere.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' MyBase.New must run first because it attaches the row to its table. Me.Table has
                ' no value to cast until then.
                MyBase.New(rb)
                ' If the builder belonged to a table of another class, this cast would throw
                ' InvalidCastException and no row would be created.
                Me.tableFundCalsavoAltFundCode = CType(Me.Table,FundCalsavoAltFundCodeDataTable)
            End Sub
            
            ''' <summary>
            ''' The property reads and writes through the DataRow indexer using the cached column
            ''' object, so no lookup by column name happens on each access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property AltFundCode() As String
                Get
                    ' Reading this while the value is DBNull throws InvalidCastException directly,
                    ' because this accessor has no null guard.
                    Return CType(Me(Me.tableFundCalsavoAltFundCode.AltFundCodeColumn),String)
                End Get
                Set
                    ' Assignment goes through the DataRow indexer, so any rule the owning table
                    ' puts on this column is checked at this point.
                    Me(Me.tableFundCalsavoAltFundCode.AltFundCodeColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class ClientViewRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This follows the same caching as the other row classes: the field is cast once in
            ''' the constructor and then used by every accessor below.
            ''' </summary>
            Private tableClientView As ClientViewDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder's table is not a
                ' ClientViewDataTable.
                Me.tableClientView = CType(Me.Table,ClientViewDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ServiceID() As Integer
                Get
                    ' The accessors of this row other than Remarks carry no null guard, so a
                    ' DBNull value surfaces as a bare InvalidCastException.
                    Return CType(Me(Me.tableClientView.ServiceIDColumn),Integer)
                End Get
                Set
                    ' The setters of ServiceID, ServiceDate and ActionRequired take value types,
                    ' which cannot carry DBNull. Each of them therefore always stores an actual
                    ' number, date or flag.
                    Me(Me.tableClientView.ServiceIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ServiceDate() As Date
                Get
                    Return CType(Me(Me.tableClientView.ServiceDateColumn),Date)
                End Get
                Set
                    ' Assigning Nothing to this Date property in VB passes the default date, 1
                    ' January of year 1. That date is stored rather than DBNull.
                    Me(Me.tableClientView.ServiceDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qAccountCode() As String
                Get
                    Return CType(Me(Me.tableClientView.qAccountCodeColumn),String)
                End Get
                Set
                    Me(Me.tableClientView.qAccountCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Caller() As String
                Get
                    Return CType(Me(Me.tableClientView.CallerColumn),String)
                End Get
                Set
                    Me(Me.tableClientView.CallerColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Type() As String
                Get
                    Return CType(Me(Me.tableClientView.TypeColumn),String)
                End Get
                Set
                    Me(Me.tableClientView.TypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ActionRequired() As Boolean
                Get
                    Return CType(Me(Me.tableClientView.ActionRequiredColumn),Boolean)
                End Get
                Set
                    Me(Me.tableClientView.ActionRequiredColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    ' A DBNull value is reported as StrongTypingException naming the column and
                    ' table, with the cast failure kept as the inner exception. Call IsRemarksNull
                    ' first to avoid it.
                    Try 
                        ' A non-null value casts cleanly to String. Only a DBNull makes the cast
                        ' fail and reach the Catch below.
                        Return CType(Me(Me.tableClientView.RemarksColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'ClientView' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a string clears the null state, after which IsRemarksNull returns
                    ' False and the getter succeeds again.
                    Me(Me.tableClientView.RemarksColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This asks the row whether the field holds DBNull without converting the value, so it
            ''' never throws for a null field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function IsRemarksNull() As Boolean
                Return Me.IsNull(Me.tableClientView.RemarksColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub SetRemarksNull()
                ' Convert.DBNull is the same value as DBNull.Value. After this, IsRemarksNull
                ' returns True and reading Remarks throws StrongTypingException until a string is
                ' assigned again.
                Me(Me.tableClientView.RemarksColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class AccountCATCalsavoRow
            Inherits Global.System.Data.DataRow
            
            Private tableAccountCATCalsavo As AccountCATCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The table is cast once here, and every accessor of this row reaches its column
                ' through the cached field.
                Me.tableAccountCATCalsavo = CType(Me.Table,AccountCATCalsavoDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property AccountCAT() As String
                Get
                    Return CType(Me(Me.tableAccountCATCalsavo.AccountCATColumn),String)
                End Get
                Set
                    Me(Me.tableAccountCATCalsavo.AccountCATColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Description() As String
                Get
                    ' Description is read with the same unguarded cast as AccountCAT, so a DBNull
                    ' in either field throws InvalidCastException on read.
                    Return CType(Me(Me.tableAccountCATCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableAccountCATCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Corporate() As Short
                Get
                    ' The stored value is converted with CType, so a stored value outside the
                    ' Short range throws OverflowException on read.
                    Return CType(Me(Me.tableAccountCATCalsavo.CorporateColumn),Short)
                End Get
                Set
                    ' The setter receives a Short, so only values from -32768 to 32767 can reach
                    ' the indexer through this property.
                    Me(Me.tableAccountCATCalsavo.CorporateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableAccountCATCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableAccountCATCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property LastKeyInDate() As Date
                Get
                    ' LastKeyInDate is unboxed to Date with no null guard, so a row whose date is
                    ' DBNull throws on read.
                    Return CType(Me(Me.tableAccountCATCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableAccountCATCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DistWTHTaxFlag() As Short
                Get
                    ' This is read with the same conversion as Corporate, so null and range
                    ' behaviour match it.
                    Return CType(Me(Me.tableAccountCATCalsavo.DistWTHTaxFlagColumn),Short)
                End Get
                Set
                    ' This setter passes a Short to the indexer just as Corporate does, so both
                    ' flag-like fields accept the same range.
                    Me(Me.tableAccountCATCalsavo.DistWTHTaxFlagColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class JalraNexypeRow
            Inherits Global.System.Data.DataRow
            
            Private tableJalraNexype As JalraNexypeDataTable
            
            ''' <summary>
            ''' The constructor binds the row to a JalraNexypeDataTable and caches that table,
            ''' following the same pattern as the row classes above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableJalraNexype = CType(Me.Table,JalraNexypeDataTable)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
