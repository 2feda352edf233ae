' Defines the AccountCalsavoHst table of the dsAccount DataSet and the typed row classes for four
' other tables in the same DataSet. InitClass creates the table's columns, key and limits.
' InitVars only points the column fields at columns already in the base collection, so it can run
' when the columns were filled by other means. NewRowFromBuilder makes the table build
' AccountCalsavoHstRow objects, which lets the event overrides and NewAccountCalsavoHstRow cast
' rows without failing. Each row class stores its owning typed table in its constructor and reads
' and writes cells through that table's column objects. GetTypedTableSchema adds the DataSet
' schema to a schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_TransactionService
    
    Partial Public Class dsAccount
        Inherits DataSet
        
        Partial Public Class AccountCalsavoHstDataTable
            Inherits TypedTableBase(Of AccountCalsavoHstRow)
            
            ''' <summary>
            ''' Rebinds each column field by name, in the same order InitClass adds them. A name
            ''' missing from MyBase.Columns makes the indexer return Nothing. The matching field is
            ''' then Nothing, and later code that uses it fails with a null reference instead of an
            ''' error at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Name lookup is case-insensitive in DataColumnCollection unless two columns
                ' differ only by case, so "Id" must match the name given in InitClass.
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
                Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
            End Sub
            
            ''' <summary>
            ''' Builds the 40 columns in a fixed order, so ItemArray positions follow this sequence,
            ''' for example Id at 0, ActionDate at 1 and LastApprovedDate at 39. It then applies the
            ''' key and the per-column limits. Columns are added before any limits are set, because
            ''' the constraint and properties below refer to columns that must already be in the
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Passing Nothing as the expression makes each column a plain stored value rather
                ' than a computed one. MappingType.Element writes it as a child element, not an
                ' attribute, when the DataSet is written as XML.
                Me.columnId = New DataColumn("Id", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnId)
                Me.columnActionDate = New DataColumn("ActionDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActionDate)
                Me.columnqAccountCode = New DataColumn("qAccountCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAccountCode)
                Me.columnqClientCode = New DataColumn("qClientCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqClientCode)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqClientAddressCode = New DataColumn("qClientAddressCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqClientAddressCode)
                Me.columnAccountCAT = New DataColumn("AccountCAT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountCAT)
                Me.columnAccountName = New DataColumn("AccountName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountName)
                Me.columnOriAccCode = New DataColumn("OriAccCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriAccCode)
                Me.columnBankAccountNo = New DataColumn("BankAccountNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccountNo)
                Me.columnBankAccountNo2 = New DataColumn("BankAccountNo2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccountNo2)
                Me.columnDistBankAccNo1 = New DataColumn("DistBankAccNo1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistBankAccNo1)
                Me.columnDistBankAccNo2 = New DataColumn("DistBankAccNo2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistBankAccNo2)
                Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnAccountRegDate = New DataColumn("AccountRegDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountRegDate)
                Me.columnInceptionDate = New DataColumn("InceptionDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInceptionDate)
                Me.columnIndividualInstitutionRank = New DataColumn("IndividualInstitutionRank", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIndividualInstitutionRank)
                Me.columnDistributionChannel = New DataColumn("DistributionChannel", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistributionChannel)
                ' RegularPaymentMode and RegularWDL are Integer columns, while Frequency further
                ' down is Short. A value assigned through the untyped indexer is converted to the
                ' column type, and it is rejected if it cannot be converted.
                Me.columnRegularPaymentMode = New DataColumn("RegularPaymentMode", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularPaymentMode)
                Me.columnRegularPaymentDate = New DataColumn("RegularPaymentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularPaymentDate)
                ' Money columns use Decimal, so amounts keep exact decimal digits with no binary
                ' rounding. For example, 0.1 + 0.2 stays 0.3.
                Me.columnRegularPaymentAmount = New DataColumn("RegularPaymentAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularPaymentAmount)
                Me.columnRegularWDLDate = New DataColumn("RegularWDLDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularWDLDate)
                Me.columnRegularWDLAmt = New DataColumn("RegularWDLAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularWDLAmt)
                Me.columnRegularWDL = New DataColumn("RegularWDL", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegularWDL)
                Me.columnFrequency = New DataColumn("Frequency", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnSignatoryMethod = New DataColumn("SignatoryMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSignatoryMethod)
                ' WholesaleFlag, JointFlag and EPFFlag are Boolean columns. Since nulls are
                ' refused below, each row must carry an explicit True or False.
                Me.columnWholesaleFlag = New DataColumn("WholesaleFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWholesaleFlag)
                Me.columnJointFlag = New DataColumn("JointFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJointFlag)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnDormantAlert = New DataColumn("DormantAlert", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDormantAlert)
                Me.columnEPFInvestmentCode = New DataColumn("EPFInvestmentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFInvestmentCode)
                Me.columnNetWorthMillion = New DataColumn("NetWorthMillion", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetWorthMillion)
                Me.columnTimeHorizon = New DataColumn("TimeHorizon", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTimeHorizon)
                Me.columnRiskAppetite = New DataColumn("RiskAppetite", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRiskAppetite)
                Me.columnCashflow = New DataColumn("Cashflow", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashflow)
                Me.columnEPFFlag = New DataColumn("EPFFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFFlag)
                Me.columnLastKeyInBy = New DataColumn("LastKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New DataColumn("LastKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnLastApprovedBy = New DataColumn("LastApprovedBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedBy)
                Me.columnLastApprovedDate = New DataColumn("LastApprovedDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedDate)
                ' The last argument True makes this UniqueConstraint the table's primary key.
                ' PrimaryKey becomes {Id}, Rows.Find works by Id, and adding a second row with an
                ' Id already present throws ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnId}, true))
                ' Id is filled by the table itself when a row is added. With seed -1 and step -1,
                ' three rows added in turn get -1, -2 and -3, so new rows carry negative Ids that
                ' never match a non-negative Id loaded into the table.
                Me.columnId.AutoIncrement = true
                Me.columnId.AutoIncrementSeed = -1
                Me.columnId.AutoIncrementStep = -1
                ' Null is refused for Id. Because AutoIncrement always supplies a value, a caller
                ' never has to set it.
                Me.columnId.AllowDBNull = false
                ' After a row is in the table, assigning to its Id throws ReadOnlyException. The
                ' value comes only from the auto-increment counter or from data loaded into the
                ' table.
                Me.columnId.ReadOnly = true
                ' Unique repeats what the primary-key constraint above already enforces. Turning
                ' it off alone would not allow duplicate Ids while Constraint1 remains.
                Me.columnId.Unique = true
                ' All 40 columns of this table refuse DBNull, and none has a default value. A row
                ' from NewAccountCalsavoHstRow must therefore have every column except Id set
                ' before Rows.Add, or the add throws NoNullAllowedException.
                Me.columnActionDate.AllowDBNull = false
                Me.columnqAccountCode.AllowDBNull = false
                ' MaxLength applies only to String columns. Assigning a longer string throws
                ' ArgumentException, for example a 16-character qAccountCode against the limit of
                ' 15.
                Me.columnqAccountCode.MaxLength = 15
                Me.columnqClientCode.AllowDBNull = false
                Me.columnqClientCode.MaxLength = 15
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqClientAddressCode.AllowDBNull = false
                Me.columnqClientAddressCode.MaxLength = 15
                Me.columnAccountCAT.AllowDBNull = false
                Me.columnAccountCAT.MaxLength = 8
                Me.columnAccountName.AllowDBNull = false
                ' AccountName allows up to 200 characters, the widest limit in this table. The
                ' account-number columns below allow 20.
                Me.columnAccountName.MaxLength = 200
                Me.columnOriAccCode.AllowDBNull = false
                Me.columnOriAccCode.MaxLength = 20
                Me.columnBankAccountNo.AllowDBNull = false
                Me.columnBankAccountNo.MaxLength = 20
                Me.columnBankAccountNo2.AllowDBNull = false
                Me.columnBankAccountNo2.MaxLength = 20
                Me.columnDistBankAccNo1.AllowDBNull = false
                Me.columnDistBankAccNo1.MaxLength = 20
                Me.columnDistBankAccNo2.AllowDBNull = false
                Me.columnDistBankAccNo2.MaxLength = 20
                Me.columnqCompanyID.AllowDBNull = false
                ' qCompanyID accepts at most 5 characters. "ABCDE" is stored, while "ABCDEF" is
                ' rejected when it is assigned.
                Me.columnqCompanyID.MaxLength = 5
                Me.columnAccountRegDate.AllowDBNull = false
                Me.columnInceptionDate.AllowDBNull = false
                Me.columnIndividualInstitutionRank.AllowDBNull = false
                Me.columnIndividualInstitutionRank.MaxLength = 25
                Me.columnDistributionChannel.AllowDBNull = false
                Me.columnDistributionChannel.MaxLength = 25
                ' Non-string columns get only the null rule, because MaxLength has no effect on
                ' Integer, Date, Decimal, Short or Boolean columns.
                Me.columnRegularPaymentMode.AllowDBNull = false
                Me.columnRegularPaymentDate.AllowDBNull = false
                Me.columnRegularPaymentAmount.AllowDBNull = false
                Me.columnRegularWDLDate.AllowDBNull = false
                Me.columnRegularWDLAmt.AllowDBNull = false
                Me.columnRegularWDL.AllowDBNull = false
                Me.columnFrequency.AllowDBNull = false
                Me.columnSignatoryMethod.AllowDBNull = false
                Me.columnSignatoryMethod.MaxLength = 25
                Me.columnWholesaleFlag.AllowDBNull = false
                Me.columnJointFlag.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status and DormantAlert are limited to 2 characters each, so only short codes
                ' fit there.
                Me.columnStatus.MaxLength = 2
                Me.columnDormantAlert.AllowDBNull = false
                Me.columnDormantAlert.MaxLength = 2
                Me.columnEPFInvestmentCode.AllowDBNull = false
                Me.columnEPFInvestmentCode.MaxLength = 15
                Me.columnNetWorthMillion.AllowDBNull = false
                Me.columnNetWorthMillion.MaxLength = 15
                Me.columnTimeHorizon.AllowDBNull = false
                ' TimeHorizon allows 30 characters, while the other profile text columns around it
                ' allow 15 or 25.
                Me.columnTimeHorizon.MaxLength = 30
                Me.columnRiskAppetite.AllowDBNull = false
                Me.columnRiskAppetite.MaxLength = 15
                Me.columnCashflow.AllowDBNull = false
                Me.columnCashflow.MaxLength = 25
                Me.columnEPFFlag.AllowDBNull = false
                ' LastKeyInBy and LastApprovedBy hold up to 50 characters each, and their paired
                ' date columns refuse null. Every row therefore needs both the person and the date
                ' for each of the two steps.
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnLastApprovedBy.AllowDBNull = false
                Me.columnLastApprovedBy.MaxLength = 50
                Me.columnLastApprovedDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that follows this table's schema, with every column DBNull
            ''' except Id, which the auto-increment counter fills. The row joins the table only when
            ''' passed to Rows.Add, and that is when the null, length and key rules are checked.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewAccountCalsavoHstRow() As AccountCalsavoHstRow
                Return CType(Me.NewRow,AccountCalsavoHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table calls this for every row it creates. This is why the cast in
                ' NewAccountCalsavoHstRow always yields the typed row.
                Return New AccountCalsavoHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, so typed row arrays and
                ' collections use AccountCalsavoHstRow.
                Return GetType(AccountCalsavoHstRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so handlers on the standard RowChanged event see the
            ''' change before AccountCalsavoHstRowChanged fires. The same order holds in the three
            ''' overrides below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The CType cast cannot fail here, because NewRowFromBuilder makes every row in
                ' this table an AccountCalsavoHstRow. e.Action is passed through unchanged, so
                ' subscribers can tell Add, Change, Delete or Commit apart.
                RaiseEvent AccountCalsavoHstRowChanged(Me, New AccountCalsavoHstRowChangeEvent(CType(e.Row,AccountCalsavoHstRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The Changing event fires before the new values are accepted. A handler that
                ' throws here stops the change, and the row keeps its earlier values.
                RaiseEvent AccountCalsavoHstRowChanging(Me, New AccountCalsavoHstRowChangeEvent(CType(e.Row,AccountCalsavoHstRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent AccountCalsavoHstRowDeleted(Me, New AccountCalsavoHstRowChangeEvent(CType(e.Row,AccountCalsavoHstRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Deleting fires while the row still holds its current values. By the time Deleted
                ' fires, a row that had been added and not yet accepted is already detached.
                RaiseEvent AccountCalsavoHstRowDeleting(Me, New AccountCalsavoHstRowChangeEvent(CType(e.Row,AccountCalsavoHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once. Unlike row.Delete, it
            ''' leaves no row in the Deleted state, so GetChanges reports no deletion for it. A row
            ''' that is not in this table causes an exception from the collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveAccountCalsavoHstRow(ByVal row As AccountCalsavoHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table when it is exported on its own.
            ''' It also makes sure the dsAccount schema is in xs. The returned type is the same
            ''' whichever path is taken; only whether dsSchema gets added differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new dsAccount is created only to read its Namespace and its schema. None of
                ' its data is used.
                Dim ds As dsAccount = New dsAccount()
                ' The first wildcard admits zero or more elements from the XML Schema namespace.
                ' This is where an inline schema written ahead of the data fits.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the DiffGram namespace,
                ' the format a DataSet uses to write current and original row values together.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Both attributes are fixed values, so a reader can learn the DataSet namespace
                ' and the table class name ("AccountCalsavoHstDataTable") from the schema alone.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "AccountCalsavoHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already has schemas under this target namespace, the code looks for one
                ' identical to dsSchema. Only if none matches does it fall through to add
                ' dsSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written to s1 once and reused as the reference for comparing
                        ' against every candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate is written. Without
                            ' it, bytes left from a longer earlier schema would remain and throw
                            ' off the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose written lengths differ cannot be identical, so the
                            ' byte loop runs only when the lengths are equal. For example, a
                            ' 4,096-byte candidate is skipped at once when s1 holds 4,100 bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step. The loop stops at the
                                ' first pair of differing bytes or when s1 runs out.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its length, the candidate is
                                ' treated as a match. dsSchema is then not added again, and the
                                ' type is returned at once.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return as well, so both memory
                        ' streams are closed on every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from xs or no candidate matched. dsSchema
                ' is added so that the returned type's references to the DataSet's elements can be
                ' resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class FundCalsavoAltFundCodeRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning table cast to its typed class, so each property can reach its
            ''' column object directly instead of looking it up by name.
            ''' </summary>
            Private tableFundCalsavoAltFundCode As FundCalsavoAltFundCodeDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Me.Table is the table that supplied the DataRowBuilder. The cast throws
                ' InvalidCastException if that table is not a FundCalsavoAltFundCodeDataTable.
                Me.tableFundCalsavoAltFundCode = CType(Me.Table,FundCalsavoAltFundCodeDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property AltFundCode() As String
                Get
                    ' There is no null check here. A DBNull cell makes the CType to String throw
                    ' InvalidCastException.
                    Return CType(Me(Me.tableFundCalsavoAltFundCode.AltFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavoAltFundCode.AltFundCodeColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class ClientViewRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed owner table. All ClientView properties below read and write through its
            ''' column objects.
            ''' </summary>
            Private tableClientView As ClientViewDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableClientView = CType(Me.Table,ClientViewDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ServiceID() As Integer
                Get
                    ' A DBNull ServiceID makes this CType throw InvalidCastException, because
                    ' DBNull cannot be converted to Integer. The same applies to the other getters
                    ' of this class except Remarks.
                    Return CType(Me(Me.tableClientView.ServiceIDColumn),Integer)
                End Get
                Set
                    Me(Me.tableClientView.ServiceIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ServiceDate() As Date
                Get
                    ' ServiceDate comes back as a Date value. A DBNull cell fails the conversion
                    ' with InvalidCastException.
                    Return CType(Me(Me.tableClientView.ServiceDateColumn),Date)
                End Get
                Set
                    Me(Me.tableClientView.ServiceDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qAccountCode() As String
                Get
                    Return CType(Me(Me.tableClientView.qAccountCodeColumn),String)
                End Get
                Set
                    Me(Me.tableClientView.qAccountCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Caller() As String
                Get
                    Return CType(Me(Me.tableClientView.CallerColumn),String)
                End Get
                Set
                    Me(Me.tableClientView.CallerColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Type() As String
                Get
                    Return CType(Me(Me.tableClientView.TypeColumn),String)
                End Get
                Set
                    Me(Me.tableClientView.TypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ActionRequired() As Boolean
                Get
                    ' ActionRequired is read as Boolean. DBNull cannot become False here; it fails
                    ' with InvalidCastException.
                    Return CType(Me(Me.tableClientView.ActionRequiredColumn),Boolean)
                End Get
                Set
                    Me(Me.tableClientView.ActionRequiredColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    ' Of the getters shown, only Remarks turns the failed cast into a
                    ' StrongTypingException. Callers should test IsRemarksNull first, or catch
                    ' that exception.
                    Try 
                        Return CType(Me(Me.tableClientView.RemarksColumn),String)
                    Catch e As InvalidCastException
                        ' The InvalidCastException is kept as the inner exception, so the original
                        ' conversion failure can still be inspected.
                        Throw New StrongTypingException("The value for column 'Remarks' in table 'ClientView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableClientView.RemarksColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function IsRemarksNull() As Boolean
                ' Checks the current value of the Remarks cell. Callers use it to avoid the
                ' exception thrown by the Remarks getter.
                Return Me.IsNull(Me.tableClientView.RemarksColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub SetRemarksNull()
                ' Convert.DBNull is the same object as DBNull.Value. After this call IsRemarksNull
                ' returns True and the Remarks getter throws.
                Me(Me.tableClientView.RemarksColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class AccountCATCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed owner table for AccountCATCalsavo rows, used by every property of this
            ''' class.
            ''' </summary>
            Private tableAccountCATCalsavo As AccountCATCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAccountCATCalsavo = CType(Me.Table,AccountCATCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property AccountCAT() As String
                Get
                    ' Like the other getters in this class, AccountCAT has no DBNull guard. A null
                    ' cell throws InvalidCastException.
                    Return CType(Me(Me.tableAccountCATCalsavo.AccountCATColumn),String)
                End Get
                Set
                    Me(Me.tableAccountCATCalsavo.AccountCATColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableAccountCATCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableAccountCATCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Corporate() As Short
                Get
                    ' Corporate is typed Short, so only values from -32768 to 32767 can pass
                    ' through this property.
                    Return CType(Me(Me.tableAccountCATCalsavo.CorporateColumn),Short)
                End Get
                Set
                    Me(Me.tableAccountCATCalsavo.CorporateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableAccountCATCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableAccountCATCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property LastKeyInDate() As Date
                Get
                    ' LastKeyInDate is read as Date. A DBNull cell fails the conversion instead of
                    ' returning a default date.
                    Return CType(Me(Me.tableAccountCATCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableAccountCATCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DistWTHTaxFlag() As Short
                Get
                    ' DistWTHTaxFlag is a Short, not a Boolean, so its values are numbers in the
                    ' Short range rather than True or False.
                    Return CType(Me(Me.tableAccountCATCalsavo.DistWTHTaxFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableAccountCATCalsavo.DistWTHTaxFlagColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class JalraNexypeRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning JalraNexypeDataTable cast from Me.Table when the row is built.
            ''' </summary>
            Private tableJalraNexype As JalraNexypeDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder's table is not a
                ' JalraNexypeDataTable.
                Me.tableJalraNexype = CType(Me.Table,JalraNexypeDataTable)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
