' Defines part of a strongly typed DataSet: the full column layout of the pUnitOrderView table and
' the start of the TransactionCodeCalsavo table. For pUnitOrderView, InitClass builds the 47
' columns in a fixed order, then sets the key, null and length rules that every added row must
' meet. NewRow is routed through NewRowFromBuilder so that every row the table creates is a
' pUnitOrderViewRow. The base DataTable change and delete notifications are re-raised as typed
' events, and GetTypedTableSchema describes the table to XML serialization while registering the
' dataset schema in the caller's schema set only once. TransactionCodeCalsavo keeps one field per
' column and exposes those fields, the row count and indexed rows through read-only properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_TransactionService
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class dsTransaction
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pUnitOrderViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of pUnitOrderViewRow)
            
            ''' <summary>
            ''' Creates each column with its name, CLR type and element mapping, and adds it to the
            ''' base Columns collection. It then applies the per-column rules in a second pass. The
            ''' order of the Columns.Add calls fixes each column's ordinal, so ItemArray positions
            ''' and any index-based access depend on it. Moving a line changes those positions even
            ''' when names still resolve. The constraint and length rules come after all columns are
            ''' added, because they refer to column objects that must already exist in the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' qOrderID is the first column, ordinal 0. It also becomes the primary key further
                ' down, so it holds the identity of each order row.
                Me.columnqOrderID = New Global.System.Data.DataColumn("qOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOrderID)
                ' The date columns are plain Date values with no time-zone handling set here.
                ' TradeDate, ValueDate and the settle dates are all later made non-null, so a
                ' caller must supply a real date for each one.
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqAccountCode = New Global.System.Data.DataColumn("qAccountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAccountCode)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqPlanCode = New Global.System.Data.DataColumn("qPlanCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPlanCode)
                Me.columnqChargecode = New Global.System.Data.DataColumn("qChargecode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqChargecode)
                Me.columnqCampaignCode = New Global.System.Data.DataColumn("qCampaignCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCampaignCode)
                Me.columnExpSettleDate = New Global.System.Data.DataColumn("ExpSettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpSettleDate)
                Me.columnActSettleDate = New Global.System.Data.DataColumn("ActSettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActSettleDate)
                Me.columnSettleMethod = New Global.System.Data.DataColumn("SettleMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleMethod)
                ' SettleFlag is stored as Short, as is BreachFlag, rather than Boolean. Any value
                ' that fits in 16 bits is accepted, and the table itself does not limit the range.
                Me.columnSettleFlag = New Global.System.Data.DataColumn("SettleFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleFlag)
                Me.columnBankAccountNo = New Global.System.Data.DataColumn("BankAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccountNo)
                Me.columnSettleReconKey = New Global.System.Data.DataColumn("SettleReconKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleReconKey)
                ' Unit and money amounts are stored as Decimal, but OrderPrice and the two rate
                ' columns are Double. Arithmetic that mixes them crosses between the two types,
                ' and with Option Strict Off that conversion can happen implicitly, with possible
                ' rounding.
                Me.columnOrderUnits = New Global.System.Data.DataColumn("OrderUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderUnits)
                Me.columnOrderPrice = New Global.System.Data.DataColumn("OrderPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderPrice)
                Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                ' UPFrCharRate is a Double rate, while its matching amount, UPFrCharAmt, is
                ' Decimal. The table stores both independently and derives neither value from the
                ' other.
                Me.columnUPFrCharRate = New Global.System.Data.DataColumn("UPFrCharRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharRate)
                Me.columnUPFrCharAmt = New Global.System.Data.DataColumn("UPFrCharAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharAmt)
                Me.columnGSTAmount = New Global.System.Data.DataColumn("GSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmount)
                Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnBankChargesAmt = New Global.System.Data.DataColumn("BankChargesAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankChargesAmt)
                Me.columnCpgUpFrAmt = New Global.System.Data.DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgUpFrAmt)
                Me.columnCpgCommAmt = New Global.System.Data.DataColumn("CpgCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgCommAmt)
                Me.columnUpfrontRebate = New Global.System.Data.DataColumn("UpfrontRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRebate)
                Me.columnCommAdj = New Global.System.Data.DataColumn("CommAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAdj)
                ' NetProceed is stored like any other column, not as an expression column. The
                ' table does not check that it agrees with GrossProceed and the charge columns;
                ' whoever fills the row must keep them consistent.
                Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnThirdPartyRefId = New Global.System.Data.DataColumn("ThirdPartyRefId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThirdPartyRefId)
                Me.columnEPFTransactionCode = New Global.System.Data.DataColumn("EPFTransactionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTransactionCode)
                Me.columnReleaseControl = New Global.System.Data.DataColumn("ReleaseControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReleaseControl)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnBreachFlag = New Global.System.Data.DataColumn("BreachFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachFlag)
                Me.columnBreachDesc = New Global.System.Data.DataColumn("BreachDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachDesc)
                Me.columnApprovalRemarks = New Global.System.Data.DataColumn("ApprovalRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApprovalRemarks)
                Me.columnLastCancelBy = New Global.System.Data.DataColumn("LastCancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastCancelBy)
                Me.columnLastCancelDate = New Global.System.Data.DataColumn("LastCancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastCancelDate)
                Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnLastApprovedBy = New Global.System.Data.DataColumn("LastApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedBy)
                Me.columnLastApprovedDate = New Global.System.Data.DataColumn("LastApprovedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedDate)
                Me.columnOriAccCode = New Global.System.Data.DataColumn("OriAccCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriAccCode)
                Me.columnAccountName = New Global.System.Data.DataColumn("AccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountName)
                ' FullRedemption is the only Boolean column, and it is the last one added, at
                ' ordinal 46.
                Me.columnFullRedemption = New Global.System.Data.DataColumn("FullRedemption", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFullRedemption)
                ' The final True argument makes this unique constraint on qOrderID the table's
                ' primary key. Adding a second row with the same qOrderID raises a
                ' ConstraintException, and Rows.Find can look rows up by this key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqOrderID}, true))
                ' These two lines repeat the key's rules on the column itself: a key value may
                ' never be DBNull and may never repeat.
                Me.columnqOrderID.AllowDBNull = false
                Me.columnqOrderID.Unique = true
                ' MaxLength limits the string length accepted by the column. A 15-character order
                ' ID is accepted, but a 16-character one is rejected when assigned, with an
                ' ArgumentException.
                Me.columnqOrderID.MaxLength = 15
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                ' Codes are capped at different widths: qTrnCode and qChargecode at 5 characters,
                ' and the fund, account, agent, plan and campaign codes at 15.
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 5
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqAccountCode.AllowDBNull = false
                Me.columnqAccountCode.MaxLength = 15
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqPlanCode.AllowDBNull = false
                Me.columnqPlanCode.MaxLength = 15
                Me.columnqChargecode.AllowDBNull = false
                Me.columnqChargecode.MaxLength = 5
                Me.columnqCampaignCode.AllowDBNull = false
                Me.columnqCampaignCode.MaxLength = 15
                ' Non-null date columns get no default value here, so a new row starts with DBNull
                ' in them. Adding the row to the table fails until each one is set.
                Me.columnExpSettleDate.AllowDBNull = false
                Me.columnActSettleDate.AllowDBNull = false
                Me.columnSettleMethod.AllowDBNull = false
                ' SettleMethod, like ReleaseControl, is capped at 2 characters, and Status is
                ' capped at 3. Longer codes are rejected, not truncated.
                Me.columnSettleMethod.MaxLength = 2
                Me.columnSettleFlag.AllowDBNull = false
                Me.columnBankAccountNo.AllowDBNull = false
                Me.columnBankAccountNo.MaxLength = 20
                Me.columnSettleReconKey.AllowDBNull = false
                Me.columnSettleReconKey.MaxLength = 50
                ' All numeric columns are non-null with no defaults, so zero must be written
                ' explicitly; an unset amount does not count as 0.
                Me.columnOrderUnits.AllowDBNull = false
                Me.columnOrderPrice.AllowDBNull = false
                Me.columnGrossProceed.AllowDBNull = false
                Me.columnUPFrCharRate.AllowDBNull = false
                Me.columnUPFrCharAmt.AllowDBNull = false
                Me.columnGSTAmount.AllowDBNull = false
                Me.columnBaseCommRate.AllowDBNull = false
                Me.columnBaseCommAmt.AllowDBNull = false
                Me.columnBankChargesAmt.AllowDBNull = false
                Me.columnCpgUpFrAmt.AllowDBNull = false
                Me.columnCpgCommAmt.AllowDBNull = false
                Me.columnUpfrontRebate.AllowDBNull = false
                Me.columnCommAdj.AllowDBNull = false
                Me.columnNetProceed.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 3
                Me.columnThirdPartyRefId.AllowDBNull = false
                Me.columnThirdPartyRefId.MaxLength = 50
                Me.columnEPFTransactionCode.AllowDBNull = false
                Me.columnEPFTransactionCode.MaxLength = 10
                Me.columnReleaseControl.AllowDBNull = false
                Me.columnReleaseControl.MaxLength = 2
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks, BreachDesc and ApprovalRemarks have
                ' no practical length limit. They must still be non-null, so an empty remark has
                ' to be an empty string, not DBNull.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnBreachFlag.AllowDBNull = false
                Me.columnBreachDesc.AllowDBNull = false
                Me.columnBreachDesc.MaxLength = 2147483647
                Me.columnApprovalRemarks.AllowDBNull = false
                Me.columnApprovalRemarks.MaxLength = 2147483647
                ' The audit columns for cancel, key-in and approval, both names and dates, are all
                ' required. A row that was never cancelled or approved still needs some value in
                ' those fields.
                Me.columnLastCancelBy.AllowDBNull = false
                Me.columnLastCancelBy.MaxLength = 50
                Me.columnLastCancelDate.AllowDBNull = false
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnLastApprovedBy.AllowDBNull = false
                Me.columnLastApprovedBy.MaxLength = 50
                Me.columnLastApprovedDate.AllowDBNull = false
                ' OriAccCode and AccountName only get a length limit. They are the only two
                ' columns left nullable, so rows may omit them, and readers must check for DBNull
                ' before using them.
                Me.columnOriAccCode.MaxLength = 20
                Me.columnAccountName.MaxLength = 200
                ' FullRedemption must hold True or False, and DBNull is not allowed.
                Me.columnFullRedemption.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpUnitOrderViewRow() As pUnitOrderViewRow
                ' NewRow goes through the NewRowFromBuilder override below, so this cast cannot
                ' fail. The row is created detached, with the table's column layout. It is not yet
                ' in Rows, and none of the key or null checks run until it is added.
                Return CType(Me.NewRow,pUnitOrderViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this whenever it builds a row, from NewRow, loading or merging.
                ' Returning the typed row here is what makes every row in this table a
                ' pUnitOrderViewRow.
                Return New pUnitOrderViewRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use when it creates arrays of rows, such
                ' as the results of Select. It must match the type built in NewRowFromBuilder.
                Return GetType(pUnitOrderViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so the untyped RowChanged event fires before the
                ' typed one. The typed event then wraps the same row and action.
                MyBase.OnRowChanged(e)
                ' The hidden pUnitOrderViewRowChangedEvent delegate field is Nothing when no
                ' handler is attached. In that case no typed event-args object is allocated.
                If (Not (Me.pUnitOrderViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent pUnitOrderViewRowChanged(Me, New pUnitOrderViewRowChangeEvent(CType(e.Row,pUnitOrderViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing events fire before the change is committed, so typed handlers see the
                ' row with its proposed values and the DataRowAction being attempted.
                MyBase.OnRowChanging(e)
                If (Not (Me.pUnitOrderViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent pUnitOrderViewRowChanging(Me, New pUnitOrderViewRowChangeEvent(CType(e.Row,pUnitOrderViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row is marked deleted. Handlers therefore receive a row
                ' whose current values can no longer be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pUnitOrderViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pUnitOrderViewRowDeleted(Me, New pUnitOrderViewRowChangeEvent(CType(e.Row,pUnitOrderViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the delete takes effect, while the row's values can still
                ' be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pUnitOrderViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pUnitOrderViewRowDeleting(Me, New pUnitOrderViewRowChangeEvent(CType(e.Row,pUnitOrderViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepUnitOrderViewRow(ByVal row As pUnitOrderViewRow)
                ' Rows.Remove deletes the row and accepts that change at once, so the row leaves
                ' the table outright. No pending deletion is left for a later update to send back
                ' to a data source; use the row's Delete method when such a deletion is needed.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type that serializers use for this table. This method is
                ' the schema-provider hook named by XmlSchemaProviderAttribute on these table
                ' classes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dsTransaction is created only to read its Namespace and its serializable
                ' schema. No data from the calling instance is involved.
                Dim ds As dsTransaction = New dsTransaction()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' for an inline schema. A MaxOccurs of Decimal.MaxValue means unbounded.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard must occur at least once and takes diffgram elements, which
                ' carry the table's rows and their change state. Lax processing validates them
                ' only when a matching schema is known.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed attributes record the dataset namespace and this table's type name.
                ' They let a reader match the XML back to pUnitOrderViewDataTable.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pUnitOrderViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema must end up in xs exactly once. If another schema with the
                ' same target namespace is already there, the code checks whether it is this same
                ' schema before adding.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' With no schema yet registered under this target namespace, the comparison is
                ' skipped and the dataset schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate is then
                        ' written into s2 so the two can be compared as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears s2 before each candidate is written. Without it,
                            ' a later schema would be appended to the previous one and the lengths
                            ' would never match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas whose serialized lengths are equal are compared byte by
                            ' byte. For example, a 4,000-byte candidate against a 4,100-byte s1 is
                            ' skipped without any reading.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are rewound and read in step. The loop stops at the
                                ' end of s1 or at the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If the scan got to the end of s1, the schema is treated as
                                ' already registered. The type is returned without adding a
                                ' duplicate, which would otherwise collide on the same namespace
                                ' in xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched. Adding the dataset schema here makes
                ' the namespace attribute in the returned type resolvable through xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TransactionCodeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of TransactionCodeCalsavoRow)
            
            ''' <summary>
            ''' Each field holds the DataColumn for one column of TransactionCodeCalsavo. The column
            ''' properties below only return these fields, so the fields must be set before those
            ''' properties are used.
            ''' </summary>
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnTrnDesc As Global.System.Data.DataColumn
            
            Private columnEPFTrnCode As Global.System.Data.DataColumn
            
            Private columnEPFTrnCodeRev As Global.System.Data.DataColumn
            
            Private columnRunNoPrefix As Global.System.Data.DataColumn
            
            Private columnLastKeyInDate As Global.System.Data.DataColumn
            
            Private columnLastKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' The parameterless constructor builds a new, empty table named
                ' TransactionCodeCalsavo.
                MyBase.New
                Me.TableName = "TransactionCodeCalsavo"
                ' InitClass runs between BeginInit and EndInit, so the column and constraint setup
                ' is treated as one initialization step and finished together at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies the name and settings from an existing table; no columns or rows are
                ' copied. The table passed in must belong to a DataSet, because its settings are
                ' compared with table.DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset's values. Matching values stay unset here and keep following the
                ' dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two culture objects with the
                ' same name count as equal and the locale is not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whether or not they match the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The serialization constructor lets the base DataTable restore the table from
                ' info. It then calls InitVars and does not call InitClass, so the columns that
                ' were restored are not created a second time.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the stored column object. It is Nothing if the column fields were
                    ' never set.
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TrnDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrnDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property EPFTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEPFTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property EPFTrnCodeRevColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEPFTrnCodeRev
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property RunNoPrefixColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRunNoPrefix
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count is the number of entries in Rows, including rows marked deleted but
                    ' not yet accepted. Browsable(False) hides the property from designer property
                    ' grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TransactionCodeCalsavoRow
                Get
                    ' Typed indexer over Rows. An index outside 0 to Count - 1 raises the
                    ' exception thrown by Rows, and the cast holds because rows of this table are
                    ' TransactionCodeCalsavoRow.
                    Return CType(Me.Rows(index),TransactionCodeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base RowChanging and RowChanged events. Subscribers use
            ''' the TransactionCodeCalsavoRowChangeEventHandler delegate instead of the untyped
            ''' DataRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TransactionCodeCalsavoRowChanging As TransactionCodeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TransactionCodeCalsavoRowChanged As TransactionCodeCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
