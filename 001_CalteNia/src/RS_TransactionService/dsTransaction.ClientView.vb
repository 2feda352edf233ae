' Defines part of the typed dataset dsTransaction: the column schema, row factory, change events
' and XML schema hook of sp_ClientViewDataTable, and the constructors, indexer and events of
' spAutoCreateMaturedFundUROrderDataTable. InitClass builds the column list and its null and
' length rules once, and rows created through NewRow then come back as sp_ClientViewRow through
' the NewRowFromBuilder override. Each base row event is forwarded as a typed event after the base
' handlers run. GetTypedTableSchema serves XML serialization by describing the table as inline
' schema plus diffgram content, and it adds the dataset schema to the caller's schema set unless a
' matching copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_TransactionService
    
    Partial Public Class dsTransaction
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_ClientViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_ClientViewRow)
            
            ''' <summary>
            ''' Builds the table's column set in a fixed order and then applies the constraints.
            ''' Because each column's ordinal is its position here, code that reads or loads rows by
            ''' position, such as ItemArray, depends on this order. Moving a line changes every
            ''' later ordinal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created with no expression and MappingType.Element, so in XML
                ' each value is written as a child element named after the column rather than as
                ' an attribute.
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnBankAccountNo = New Global.System.Data.DataColumn("BankAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccountNo)
                Me.columnBankChargesAmt = New Global.System.Data.DataColumn("BankChargesAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankChargesAmt)
                Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnCommAdj = New Global.System.Data.DataColumn("CommAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAdj)
                Me.columnCpgCommAmt = New Global.System.Data.DataColumn("CpgCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgCommAmt)
                Me.columnCpgUpFrAmt = New Global.System.Data.DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgUpFrAmt)
                Me.columnCumUnits = New Global.System.Data.DataColumn("CumUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCumUnits)
                Me.columnCummUnitForRedeem = New Global.System.Data.DataColumn("CummUnitForRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummUnitForRedeem)
                Me.columnEPFTransactionCode = New Global.System.Data.DataColumn("EPFTransactionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTransactionCode)
                Me.columnEffectiveCancelPrice = New Global.System.Data.DataColumn("EffectiveCancelPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveCancelPrice)
                Me.columnGSTAmount = New Global.System.Data.DataColumn("GSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmount)
                Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnReleaseControl = New Global.System.Data.DataColumn("ReleaseControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReleaseControl)
                Me.columnRevBy = New Global.System.Data.DataColumn("RevBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevBy)
                Me.columnRevDate = New Global.System.Data.DataColumn("RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnRollCost = New Global.System.Data.DataColumn("RollCost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRollCost)
                Me.columnServiceFee = New Global.System.Data.DataColumn("ServiceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServiceFee)
                Me.columnSettleFlag = New Global.System.Data.DataColumn("SettleFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleFlag)
                Me.columnSettleReconKey = New Global.System.Data.DataColumn("SettleReconKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleReconKey)
                Me.columnThirdPartyRefId = New Global.System.Data.DataColumn("ThirdPartyRefId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThirdPartyRefId)
                Me.columnTranUnits = New Global.System.Data.DataColumn("TranUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnits)
                Me.columnTranrPrice = New Global.System.Data.DataColumn("TranrPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranrPrice)
                Me.columnTransCost = New Global.System.Data.DataColumn("TransCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransCost)
                Me.columnUPFrCharAmt = New Global.System.Data.DataColumn("UPFrCharAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharAmt)
                Me.columnUPFrCharRate = New Global.System.Data.DataColumn("UPFrCharRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharRate)
                Me.columnUpfrontRebate = New Global.System.Data.DataColumn("UpfrontRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRebate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnqAccountCode = New Global.System.Data.DataColumn("qAccountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAccountCode)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqCampaignCode = New Global.System.Data.DataColumn("qCampaignCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCampaignCode)
                Me.columnqChargeCode = New Global.System.Data.DataColumn("qChargeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqChargeCode)
                Me.columnqEventID = New Global.System.Data.DataColumn("qEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventID)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqOrderID = New Global.System.Data.DataColumn("qOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOrderID)
                Me.columnqPlanCode = New Global.System.Data.DataColumn("qPlanCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPlanCode)
                Me.columnqSettleID = New Global.System.Data.DataColumn("qSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleID)
                Me.columnqTranID = New Global.System.Data.DataColumn("qTranID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranID)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnOriAccCode = New Global.System.Data.DataColumn("OriAccCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriAccCode)
                Me.columnAccountName = New Global.System.Data.DataColumn("AccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountName)
                Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnUPFrCharRate1 = New Global.System.Data.DataColumn("UPFrCharRate1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharRate1)
                Me.columnGnL = New Global.System.Data.DataColumn("GnL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGnL)
                ' AllowDBNull = false makes the column reject DBNull. A new row starts with DBNull
                ' in every column because none has a default value, so each of these columns must
                ' be given a value before the row is added to the table, or the add throws.
                Me.columnAccDate.AllowDBNull = false
                Me.columnBankAccountNo.AllowDBNull = false
                ' MaxLength applies only to String columns, and a longer value is rejected when it
                ' is assigned. For example, a 21-character BankAccountNo fails against the limit
                ' of 20, while 20 characters pass.
                Me.columnBankAccountNo.MaxLength = 20
                Me.columnBankChargesAmt.AllowDBNull = false
                Me.columnBaseCommAmt.AllowDBNull = false
                Me.columnBaseCommRate.AllowDBNull = false
                Me.columnCommAdj.AllowDBNull = false
                Me.columnCpgCommAmt.AllowDBNull = false
                Me.columnCpgUpFrAmt.AllowDBNull = false
                Me.columnCumUnits.AllowDBNull = false
                Me.columnCummUnitForRedeem.AllowDBNull = false
                Me.columnEPFTransactionCode.AllowDBNull = false
                Me.columnEPFTransactionCode.MaxLength = 10
                Me.columnEffectiveCancelPrice.AllowDBNull = false
                Me.columnGSTAmount.AllowDBNull = false
                Me.columnGrossProceed.AllowDBNull = false
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnNetProceed.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                Me.columnReleaseControl.AllowDBNull = false
                ' ReleaseControl accepts at most two characters, which is the tightest limit in
                ' the table.
                Me.columnReleaseControl.MaxLength = 2
                Me.columnRevBy.AllowDBNull = false
                Me.columnRevBy.MaxLength = 50
                Me.columnRevDate.AllowDBNull = false
                Me.columnReversalFlag.AllowDBNull = false
                Me.columnRollCost.AllowDBNull = false
                Me.columnServiceFee.AllowDBNull = false
                Me.columnSettleFlag.AllowDBNull = false
                Me.columnSettleReconKey.AllowDBNull = false
                Me.columnSettleReconKey.MaxLength = 50
                Me.columnThirdPartyRefId.AllowDBNull = false
                Me.columnThirdPartyRefId.MaxLength = 50
                Me.columnTranUnits.AllowDBNull = false
                Me.columnTranrPrice.AllowDBNull = false
                Me.columnTransCost.AllowDBNull = false
                Me.columnUPFrCharAmt.AllowDBNull = false
                Me.columnUPFrCharRate.AllowDBNull = false
                Me.columnUpfrontRebate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnqAccountCode.AllowDBNull = false
                Me.columnqAccountCode.MaxLength = 15
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqCampaignCode.AllowDBNull = false
                Me.columnqCampaignCode.MaxLength = 15
                Me.columnqChargeCode.AllowDBNull = false
                Me.columnqChargeCode.MaxLength = 5
                Me.columnqEventID.AllowDBNull = false
                Me.columnqEventID.MaxLength = 15
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 50
                Me.columnqOrderID.AllowDBNull = false
                Me.columnqOrderID.MaxLength = 15
                Me.columnqPlanCode.AllowDBNull = false
                Me.columnqPlanCode.MaxLength = 15
                Me.columnqSettleID.AllowDBNull = false
                ' qSettleID and qTranID share a length of 19, unlike the other q-prefixed code
                ' columns, which use 15, 5 or 50.
                Me.columnqSettleID.MaxLength = 19
                Me.columnqTranID.AllowDBNull = false
                Me.columnqTranID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 5
                ' OriAccCode, AccountName and TrnDesc are the only string columns that get a
                ' MaxLength but no AllowDBNull = false, so they may stay DBNull when a row is
                ' added.
                Me.columnOriAccCode.MaxLength = 20
                Me.columnAccountName.MaxLength = 200
                Me.columnTrnDesc.MaxLength = 30
                ' UPFrCharRate1 is non-nullable like UPFrCharRate, so both rate columns must be
                ' filled.
                Me.columnUPFrCharRate1.AllowDBNull = false
                ' GnL is read-only and, like the three columns above, nullable. Code that assigns
                ' GnL on a row already in the table gets a ReadOnlyException, so the value is
                ' meant to be read, not edited.
                Me.columnGnL.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row of this table's type. It is not yet in Rows, and every column
            ''' holds DBNull until it is set. The cast succeeds because NewRow builds its row
            ''' through the NewRowFromBuilder override below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_ClientViewRow() As sp_ClientViewRow
                Return CType(Me.NewRow,sp_ClientViewRow)
            End Function
            
            ''' <summary>
            ''' The DataTable calls this for every row it creates, including rows made while loading
            ''' data. Returning sp_ClientViewRow here is what makes the typed casts in this class
            ''' and in callers valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_ClientViewRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base table, so row arrays it creates internally are
            ''' typed as sp_ClientViewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_ClientViewRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so ordinary RowChanged handlers see the change before the
            ''' typed event fires. e.Action passes through unchanged, so subscribers can tell an add
            ''' from a change or a commit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_ClientViewRowChanged(Me, New sp_ClientViewRowChangeEvent(CType(e.Row,sp_ClientViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied. The typed event follows the base RowChanging
            ''' handlers with the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_ClientViewRowChanging(Me, New sp_ClientViewRowChangeEvent(CType(e.Row,sp_ClientViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after a delete has been applied. The row is in the Deleted state by then, so
            ''' its current values can no longer be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_ClientViewRowDeleted(Me, New sp_ClientViewRowChangeEvent(CType(e.Row,sp_ClientViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the delete is applied, while the row's values can still be read, so
            ''' handlers that need the row's data belong here rather than on the Deleted event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_ClientViewRowDeleting(Me, New sp_ClientViewRowChangeEvent(CType(e.Row,sp_ClientViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once. The row leaves the
            ''' collection entirely, so a later adapter update will not send a delete for it to the
            ''' database, unlike a call to Delete on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_ClientViewRow(ByVal row As sp_ClientViewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Gives XML serialization the schema type for this table and makes sure the dataset
            ''' schema is registered in xs. The returned type is always the same object built at the
            ''' top. Only the contents of xs depend on whether a matching schema is already present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dsTransaction is created only to read its Namespace and its serializable
                ' schema. It holds no data from the caller.
                Dim ds As dsTransaction = New dsTransaction()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' unvalidated, so an inline schema can come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' so the serialized table carries its rows as a diffgram.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the dataset namespace and the table type name,
                ' so a reader of the schema can match the XML back to this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_ClientViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Registering the same schema twice under one target namespace would give xs
                ' duplicate definitions, so existing schemas for that namespace are compared
                ' first.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once. Each candidate is rewritten
                        ' into s2, which is emptied with SetLength(0) so bytes from a previous
                        ' candidate cannot linger.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte scan for candidates whose
                            ' serialized size already differs.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the first
                                ' unequal pair or when s1 reaches its end. Both positions are
                                ' rewound beforehand because the writes left them at the end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan has reached the end of s1, the schema is treated
                                ' as already registered. The method returns without calling
                                ' xs.Add, and the Finally block still runs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing in Finally releases both streams on every exit, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema for the namespace exists or no candidate matched, so the
                ' dataset schema is added exactly once on this path.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spAutoCreateMaturedFundUROrderDataTable
            Inherits Global.System.Data.TypedTableBase(Of spAutoCreateMaturedFundUROrderRow)
            
            ''' <summary>
            ''' Holds the Msg column object that MsgColumn exposes to callers.
            ''' </summary>
            Private columnMsg As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name before building the columns. BeginInit and EndInit bracket
            ''' InitClass, so the table stays in initialization mode while its schema is assembled
            ''' and leaves it only when the schema is complete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spAutoCreateMaturedFundUROrder"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not its columns or rows.
            ''' The table passed in must belong to a DataSet, because each setting is compared
            ''' through table.DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source dataset. Otherwise this table keeps following its own dataset's values
                ' instead of pinning a copy.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, so two distinct
                ' CultureInfo objects for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without a comparison, since they have no
                ' dataset-level counterpart to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores the table from
            ''' info first, and InitVars runs only afterwards, once that restored content exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MsgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMsg
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) keeps the property out of designer property
            ''' grids.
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
            ''' Casts the row at the given position to the typed row. An index outside 0 to Count -
            ''' 1 fails inside Rows before the cast is reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spAutoCreateMaturedFundUROrderRow
                Get
                    Return CType(Me.Rows(index),spAutoCreateMaturedFundUROrderRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, whose handlers receive
            ''' spAutoCreateMaturedFundUROrderRow instead of a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spAutoCreateMaturedFundUROrderRowChanging As spAutoCreateMaturedFundUROrderRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spAutoCreateMaturedFundUROrderRowChanged As spAutoCreateMaturedFundUROrderRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spAutoCreateMaturedFundUROrderRowDeleting As spAutoCreateMaturedFundUROrderRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
