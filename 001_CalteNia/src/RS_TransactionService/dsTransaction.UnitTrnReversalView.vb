' Defines two strongly typed tables inside the dsTransaction dataset. The first holds unit
' transaction reversal rows: identifiers, dates, price, charges, commission, proceeds and
' distribution breakdowns. The second holds per-account, per-fund distribution method entries with
' who keyed them in and when. For a new table, InitClass creates the column objects and
' constraints; InitVars rebinds the same private fields to columns that already exist, as after
' deserialization, so one of the two must run before the cached column fields are read. Rows are
' created through NewRow and NewRowFromBuilder, the change and delete hooks pass base
' notifications on to typed events, and GetTypedTableSchema adds the dataset schema to a caller's
' schema set at most once.
Imports System.Runtime.Serialization

Namespace RS_TransactionService
Partial Public Class dsTransaction
    Inherits DataSet
    
    Partial Public Class UnitTrnReversalViewDataTable
        Inherits TypedTableBase(Of UnitTrnReversalViewRow)
        
        ''' <summary>
        ''' Each column field caches a DataColumn from MyBase.Columns so later code can reach a
        ''' column without a name lookup; it stays Nothing until InitClass or InitVars assigns it.
        ''' </summary>
        Private columnTranID As DataColumn
        
        Private columnOrderID As DataColumn
        
        Private columnTrnCode As DataColumn
        
        Private columnAccountCode As DataColumn
        
        Private columnAgentCode As DataColumn
        
        Private columnFundCode As DataColumn
        
        Private columnAccDate As DataColumn
        
        Private columnValueDate As DataColumn
        
        Private columnTranUnits As DataColumn
        
        Private columnTranrPrice As DataColumn
        
        Private columnTransCost As DataColumn
        
        Private columnGrossProceed As DataColumn
        
        Private columnUPFrCharRate As DataColumn
        
        Private columnUPFrCharAmt As DataColumn
        
        Private columnBaseCommRate As DataColumn
        
        Private columnBaseCommAmt As DataColumn
        
        Private columnNetProceed As DataColumn
        
        Private columnReversalFlag As DataColumn
        
        ''' <summary>
        ''' Same name as the column, with a lower-case s, so the field reads columnsCheck; InitClass
        ''' makes it the only ReadOnly column and the only one here left nullable.
        ''' </summary>
        Private columnsCheck As DataColumn
        
        Private columnEffectiveCancelPrice As DataColumn
        
        Private columnBankAccountNo As DataColumn
        
        Private columnSettleReconKey As DataColumn
        
        Private columnPayDate As DataColumn
        
        Private columnDistTaxableInc As DataColumn
        
        Private columnDistLocalTax As DataColumn
        
        Private columnDistForeignTax As DataColumn
        
        Private columnDistNonAllowExp As DataColumn
        
        Private columnDistNonTaxableInc As DataColumn
        
        Private columnDistDE As DataColumn
        
        Private columnDistUnits As DataColumn
        
        ''' <summary>
        ''' Rebinds every cached field to a column that already exists in the collection, such as
        ''' one restored by deserialization, rather than creating columns; use it when the schema is
        ''' present but the fields are empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for an unknown name, so a renamed or missing column
            ' leaves its field Nothing here without an error, and the failure shows up only when
            ' that field is used.
            Me.columnTranID = MyBase.Columns("TranID")
            Me.columnOrderID = MyBase.Columns("OrderID")
            Me.columnTrnCode = MyBase.Columns("TrnCode")
            Me.columnAccountCode = MyBase.Columns("AccountCode")
            Me.columnAgentCode = MyBase.Columns("AgentCode")
            Me.columnFundCode = MyBase.Columns("FundCode")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnTranUnits = MyBase.Columns("TranUnits")
            Me.columnTranrPrice = MyBase.Columns("TranrPrice")
            Me.columnTransCost = MyBase.Columns("TransCost")
            Me.columnGrossProceed = MyBase.Columns("GrossProceed")
            Me.columnUPFrCharRate = MyBase.Columns("UPFrCharRate")
            Me.columnUPFrCharAmt = MyBase.Columns("UPFrCharAmt")
            Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
            Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
            Me.columnNetProceed = MyBase.Columns("NetProceed")
            Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
            Me.columnsCheck = MyBase.Columns("sCheck")
            Me.columnEffectiveCancelPrice = MyBase.Columns("EffectiveCancelPrice")
            Me.columnBankAccountNo = MyBase.Columns("BankAccountNo")
            Me.columnSettleReconKey = MyBase.Columns("SettleReconKey")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnDistTaxableInc = MyBase.Columns("DistTaxableInc")
            Me.columnDistLocalTax = MyBase.Columns("DistLocalTax")
            Me.columnDistForeignTax = MyBase.Columns("DistForeignTax")
            Me.columnDistNonAllowExp = MyBase.Columns("DistNonAllowExp")
            Me.columnDistNonTaxableInc = MyBase.Columns("DistNonTaxableInc")
            Me.columnDistDE = MyBase.Columns("DistDE")
            Me.columnDistUnits = MyBase.Columns("DistUnits")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from nothing for a fresh table; the Add order fixes each column's
        ''' ordinal, and MappingType.Element makes each column a child element in XML output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' The key and code columns are strings; their length limits and null rules are set
            ' after all columns have been added.
            Me.columnTranID = New DataColumn("TranID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranID)
            Me.columnOrderID = New DataColumn("OrderID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderID)
            Me.columnTrnCode = New DataColumn("TrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnCode)
            Me.columnAccountCode = New DataColumn("AccountCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCode)
            Me.columnAgentCode = New DataColumn("AgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentCode)
            Me.columnFundCode = New DataColumn("FundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCode)
            ' AccDate, ValueDate and, further down, PayDate are Date columns and all three reject
            ' DBNull, so a row must have real dates before it can be added.
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            ' Unit counts and money amounts are Decimal, which stores exact decimal fractions, for
            ' example 0.1 + 0.2 stays exactly 0.3.
            Me.columnTranUnits = New DataColumn("TranUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranUnits)
            ' TranrPrice is Double, as are the two rate columns below, so arithmetic that mixes
            ' these with the Decimal amount columns needs an explicit conversion in Visual Basic
            ' code.
            Me.columnTranrPrice = New DataColumn("TranrPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranrPrice)
            Me.columnTransCost = New DataColumn("TransCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransCost)
            Me.columnGrossProceed = New DataColumn("GrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnUPFrCharRate = New DataColumn("UPFrCharRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPFrCharRate)
            Me.columnUPFrCharAmt = New DataColumn("UPFrCharAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPFrCharAmt)
            Me.columnBaseCommRate = New DataColumn("BaseCommRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommRate)
            Me.columnBaseCommAmt = New DataColumn("BaseCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommAmt)
            Me.columnNetProceed = New DataColumn("NetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            ' ReversalFlag is an Integer column that can't be null; InitClass sets no range or
            ' default for it.
            Me.columnReversalFlag = New DataColumn("ReversalFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalFlag)
            Me.columnsCheck = New DataColumn("sCheck", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCheck)
            Me.columnEffectiveCancelPrice = New DataColumn("EffectiveCancelPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveCancelPrice)
            Me.columnBankAccountNo = New DataColumn("BankAccountNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccountNo)
            Me.columnSettleReconKey = New DataColumn("SettleReconKey", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleReconKey)
            Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnDistTaxableInc = New DataColumn("DistTaxableInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistTaxableInc)
            Me.columnDistLocalTax = New DataColumn("DistLocalTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistLocalTax)
            Me.columnDistForeignTax = New DataColumn("DistForeignTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistForeignTax)
            Me.columnDistNonAllowExp = New DataColumn("DistNonAllowExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistNonAllowExp)
            Me.columnDistNonTaxableInc = New DataColumn("DistNonTaxableInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistNonTaxableInc)
            Me.columnDistDE = New DataColumn("DistDE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistDE)
            Me.columnDistUnits = New DataColumn("DistUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistUnits)
            ' The third argument marks this unique constraint as the primary key, so adding a
            ' second row whose TranID matches an existing row throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTranID}, true))
            ' Every column except sCheck gets AllowDBNull false and none gets a default, so adding
            ' a row with any such column unassigned throws NoNullAllowedException.
            Me.columnTranID.AllowDBNull = false
            Me.columnTranID.Unique = true
            ' MaxLength limits string columns by character count; assigning a 20-character TranID
            ' to this 19-character column throws ArgumentException.
            Me.columnTranID.MaxLength = 19
            Me.columnOrderID.AllowDBNull = false
            Me.columnOrderID.MaxLength = 15
            Me.columnTrnCode.AllowDBNull = false
            Me.columnTrnCode.MaxLength = 5
            Me.columnAccountCode.AllowDBNull = false
            Me.columnAccountCode.MaxLength = 15
            Me.columnAgentCode.AllowDBNull = false
            Me.columnAgentCode.MaxLength = 15
            Me.columnFundCode.AllowDBNull = false
            Me.columnFundCode.MaxLength = 15
            Me.columnAccDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnTranUnits.AllowDBNull = false
            Me.columnTranrPrice.AllowDBNull = false
            Me.columnTransCost.AllowDBNull = false
            Me.columnGrossProceed.AllowDBNull = false
            Me.columnUPFrCharRate.AllowDBNull = false
            Me.columnUPFrCharAmt.AllowDBNull = false
            Me.columnBaseCommRate.AllowDBNull = false
            Me.columnBaseCommAmt.AllowDBNull = false
            Me.columnNetProceed.AllowDBNull = false
            Me.columnReversalFlag.AllowDBNull = false
            ' ReadOnly blocks changing this value on an existing row through the row's setters; it
            ' is also the only column here without AllowDBNull false, so rows may hold DBNull in
            ' it.
            Me.columnsCheck.ReadOnly = true
            Me.columnsCheck.MaxLength = 5
            ' EffectiveCancelPrice is Decimal and required, unlike TranrPrice which is Double.
            Me.columnEffectiveCancelPrice.AllowDBNull = false
            Me.columnBankAccountNo.AllowDBNull = false
            Me.columnBankAccountNo.MaxLength = 20
            Me.columnSettleReconKey.AllowDBNull = false
            ' SettleReconKey allows up to 50 characters, the longest limit in this table;
            ' BankAccountNo allows 20.
            Me.columnSettleReconKey.MaxLength = 50
            Me.columnPayDate.AllowDBNull = false
            Me.columnDistTaxableInc.AllowDBNull = false
            Me.columnDistLocalTax.AllowDBNull = false
            Me.columnDistForeignTax.AllowDBNull = false
            Me.columnDistNonAllowExp.AllowDBNull = false
            Me.columnDistNonTaxableInc.AllowDBNull = false
            Me.columnDistDE.AllowDBNull = false
            Me.columnDistUnits.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's schema; it is not in Rows until it is
        ''' added, and the cast works because NewRow builds rows through NewRowFromBuilder below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewUnitTrnReversalViewRow() As UnitTrnReversalViewRow
            Return CType(Me.NewRow,UnitTrnReversalViewRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it creates, including loads and merges, which is why
        ''' the casts to UnitTrnReversalViewRow in this class succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New UnitTrnReversalViewRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to expect, keeping typed row arrays in step with
        ''' NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(UnitTrnReversalViewRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first so the untyped RowChanged event fires before the typed one, and
        ''' the typed event is raised only when a handler is attached, carrying the cast row and the
        ''' original DataRowAction.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UnitTrnReversalViewRowChangedEvent) Is Nothing) Then
                RaiseEvent UnitTrnReversalViewRowChanged(Me, New UnitTrnReversalViewRowChangeEvent(CType(e.Row,UnitTrnReversalViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the proposed value is committed; an exception thrown by a handler
        ''' propagates back to the code that made the edit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UnitTrnReversalViewRowChangingEvent) Is Nothing) Then
                RaiseEvent UnitTrnReversalViewRowChanging(Me, New UnitTrnReversalViewRowChangeEvent(CType(e.Row,UnitTrnReversalViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row passed on is already in the Deleted state, so reading its current values from a
        ''' handler throws DeletedRowInaccessibleException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UnitTrnReversalViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent UnitTrnReversalViewRowDeleted(Me, New UnitTrnReversalViewRowChangeEvent(CType(e.Row,UnitTrnReversalViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires while the row can still be read, before it moves to the Deleted state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UnitTrnReversalViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent UnitTrnReversalViewRowDeleting(Me, New UnitTrnReversalViewRowChangeEvent(CType(e.Row,UnitTrnReversalViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row completely instead of marking it Deleted, so a later update
        ''' has no deletion to send; row.Delete keeps that record.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveUnitTrnReversalViewRow(ByVal row As UnitTrnReversalViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used when this table is serialized alone: any XML Schema
        ''' content zero or more times, then one required diffgram element, both processed laxly,
        ''' plus fixed namespace and tableTypeName attributes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new dsTransaction is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsTransaction = New dsTransaction()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UnitTrnReversalViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas under the dataset's target namespace, each is
            ' written out and compared byte for byte with this dataset's schema, and an exact
            ' match returns early so the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write;
                        ' otherwise bytes from the previous candidate would remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths skip a candidate without reading it; for example, a
                        ' 2,000-byte candidate against a 2,100-byte dataset schema fails here at
                        ' once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams one byte at a time and stops at the first
                            ' mismatch or at the end of s1; ReadByte moves both positions, so they
                            ' stay aligned.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Because the lengths are equal, reaching the end of s1 means every
                            ' byte matched and the existing schema is kept instead of a copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the comparison returned early, finished or
                    ' threw.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Runs when no identical schema was found, including when the set had nothing under
            ' that namespace at all.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class IncomeDistMethodCalsavoDataTable
        Inherits TypedTableBase(Of IncomeDistMethodCalsavoRow)
        
        ''' <summary>
        ''' Cached column references for the distribution method table; the names are used as they
        ''' stand, including the q prefix.
        ''' </summary>
        Private columnqAccountCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnDistMethod As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName before setup, then wraps InitClass in BeginInit and EndInit so column and
        ''' constraint creation counts as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IncomeDistMethodCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings but no columns or rows; CaseSensitive, Locale and Namespace
        ''' are copied only when they differ from the owning dataset, so a table that follows the
        ''' dataset keeps doing so; table.DataSet must not be Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, for example en-US on both sides means Locale
            ' is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from serialized data, and InitVars then
        ''' rebinds the cached fields, because the fields are not serialized.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns its cached field, so it yields Nothing until InitClass or
        ''' InitVars has run.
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DistMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistMethod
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
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted;
        ''' Browsable(false) hides the property from designer property grids.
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
        ''' Indexes Rows by position and casts to the typed row; an index outside the range throws
        ''' from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IncomeDistMethodCalsavoRow
            Get
                Return CType(Me.Rows(index),IncomeDistMethodCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events carrying IncomeDistMethodCalsavoRow; they follow the pattern of the
        ''' UnitTrnReversalView hooks above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event IncomeDistMethodCalsavoRowChanging As IncomeDistMethodCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event IncomeDistMethodCalsavoRowChanged As IncomeDistMethodCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event IncomeDistMethodCalsavoRowDeleting As IncomeDistMethodCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event IncomeDistMethodCalsavoRowDeleted As IncomeDistMethodCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row made with this table's schema; Rows.Add throws if the row already belongs
        ''' to a table, and null, length and key rules are checked at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddIncomeDistMethodCalsavoRow(ByVal row As IncomeDistMethodCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
