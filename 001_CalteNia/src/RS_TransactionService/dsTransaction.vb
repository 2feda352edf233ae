' Defines a typed DataSet over transaction, unit order, income distribution and performance fee
' tables, each reachable through a read-only property that returns a private field. Clone and
' ReadXmlSerializable both rebuild or replace the underlying table collection and then call
' InitVars, so those fields are refreshed only after the tables exist. Reading XML takes one of
' two paths, chosen by the schema serialization mode found in the incoming data. With an embedded
' schema, each table is loaded into a plain DataSet, wrapped by name in its typed table class, and
' merged in. Without one, rows are read straight into the existing typed schema.
' GetSchemaSerializable supplies the schema used when the set is serialized with its schema.
Option Strict Off
Option Explicit On

Imports System.Xml

Namespace RS_TransactionService
Partial Public Class dsTransaction
    Inherits DataSet
    
    ''' <summary>
    ''' Each typed table field below is returned unchanged by its matching property, without a
    ''' lookup in Tables, so a property yields Nothing until the field has been assigned.
    ''' </summary>
    Private tableUnitOrder As UnitOrderDataTable
    
    Private tablesp_ClientView As sp_ClientViewDataTable
    
    Private tablespAutoCreateMaturedFundUROrder As spAutoCreateMaturedFundUROrderDataTable
    
    Private tablepvUnitOrderDetails As pvUnitOrderDetailsDataTable
    
    Private tablesp_GetApprovalScreenView As sp_GetApprovalScreenViewDataTable
    
    Private tablePerfFeeEqualisationTrn As PerfFeeEqualisationTrnDataTable
    
    Private tablespGenPerfFeeEqualisation As spGenPerfFeeEqualisationDataTable
    
    Private tablepvPerfFeeEqualisationTrn As pvPerfFeeEqualisationTrnDataTable
    
    Private tablespUpPerfFeeEqualisation As spUpPerfFeeEqualisationDataTable
    
    Private tablesp_GetAccHWM As sp_GetAccHWMDataTable
    
    Private tableIncomeDistributionEvent As IncomeDistributionEventDataTable
    
    Private tablepGetCrCnSumbyValueDate As pGetCrCnSumbyValueDateDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, so serialization embeds the schema unless a caller changes it. The
    ''' value lives in this field rather than in the base class, which is why Clone has to copy it
    ''' across by hand.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Hidden from the property grid but serialized as Content, so a designer persists the table's
    ''' contents through this typed property instead of through the Tables collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitOrder() As UnitOrderDataTable
        Get
            ' Returns the cached field as it stands; it goes stale if the Tables collection is
            ' changed without InitVars running afterwards.
            Return Me.tableUnitOrder
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_ClientView() As sp_ClientViewDataTable
        Get
            Return Me.tablesp_ClientView
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spAutoCreateMaturedFundUROrder() As spAutoCreateMaturedFundUROrderDataTable
        Get
            Return Me.tablespAutoCreateMaturedFundUROrder
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pvUnitOrderDetails() As pvUnitOrderDetailsDataTable
        Get
            Return Me.tablepvUnitOrderDetails
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetApprovalScreenView() As sp_GetApprovalScreenViewDataTable
        Get
            Return Me.tablesp_GetApprovalScreenView
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PerfFeeEqualisationTrn() As PerfFeeEqualisationTrnDataTable
        Get
            Return Me.tablePerfFeeEqualisationTrn
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGenPerfFeeEqualisation() As spGenPerfFeeEqualisationDataTable
        Get
            Return Me.tablespGenPerfFeeEqualisation
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pvPerfFeeEqualisationTrn() As pvPerfFeeEqualisationTrnDataTable
        Get
            Return Me.tablepvPerfFeeEqualisationTrn
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spUpPerfFeeEqualisation() As spUpPerfFeeEqualisationDataTable
        Get
            Return Me.tablespUpPerfFeeEqualisation
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetAccHWM() As sp_GetAccHWMDataTable
        Get
            Return Me.tablesp_GetAccHWM
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IncomeDistributionEvent() As IncomeDistributionEventDataTable
        Get
            Return Me.tableIncomeDistributionEvent
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pGetCrCnSumbyValueDate() As pGetCrCnSumbyValueDateDataTable
        Get
            Return Me.tablepGetCrCnSumbyValueDate
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property to read and write the private field. This lets the mode survive
    ''' Clone and control which branch ReadXmlSerializable takes when the set is read back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Stores the value only; nothing else in the set is rebuilt when the mode changes.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property only to hide it from designer serialization. It returns the same
    ''' collection, so tables added here are seen by the typed properties only after InitVars.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same treatment as Tables: it is the base collection, hidden from designer serialization so
    ''' relations are not written out twice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Runs when the base DataSet needs the derived schema built. It is a hook, not something
    ''' callers invoke directly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' BeginInit and EndInit bracket InitClass, so tables, columns and relations created there
        ' are added as a batch. Constraints are applied once, at EndInit.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies structure and not rows. The result is cast back to dsTransaction,
        ' so the clone has the same typed table classes but its fields have not yet been set.
        Dim cln As dsTransaction = CType(MyBase.Clone,dsTransaction)
        ' Without this call the clone's typed properties would return Nothing, or objects that do
        ' not belong to the clone.
        cln.InitVars
        ' Copied explicitly because the mode is held in a field of this class, which the base
        ' Clone does not carry over.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps a designer from serializing the Tables collection. The typed
    ''' properties above, marked as Content, already carry the tables.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False likewise stops the Relations collection from being serialized alongside the
    ''' typed tables.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads a serialized dsTransaction from XML. The path depends on whether the XML carries its
    ''' own schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' DetermineSchemaSerializationMode inspects the reader to see which mode the data was
        ' written with. Only IncludeSchema takes the rebuild path below; every other result falls
        ' through to the Else branch.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears tables, relations and rows first, so the tables added below do not
            ' collide with existing ones of the same name.
            Me.Reset
            ' A plain DataSet reads both the embedded schema and the rows, independent of this
            ' class's own schema.
            Dim ds As DataSet = New DataSet()
            ds.ReadXml(reader)
            ' Each known table name is checked separately, so a table missing from the XML is
            ' skipped and simply does not appear in the result. For example, XML holding only
            ' UnitOrder and UnitTrn adds just those two typed tables.
            If (Not (ds.Tables("sp_GetFundPrice")) Is Nothing) Then
                ' The typed table is built from the loaded table, and only its structure is taken
                ' here; the rows arrive later through Merge.
                MyBase.Tables.Add(New sp_GetFundPriceDataTable(ds.Tables("sp_GetFundPrice")))
            End If
            If (Not (ds.Tables("spGenIncomeDistribution")) Is Nothing) Then
                MyBase.Tables.Add(New spGenIncomeDistributionDataTable(ds.Tables("spGenIncomeDistribution")))
            End If
            If (Not (ds.Tables("spResetIncomeDistribution")) Is Nothing) Then
                MyBase.Tables.Add(New spResetIncomeDistributionDataTable(ds.Tables("spResetIncomeDistribution")))
            End If
            If (Not (ds.Tables("IncomeDistributionUnits")) Is Nothing) Then
                MyBase.Tables.Add(New IncomeDistributionUnitsDataTable(ds.Tables("IncomeDistributionUnits")))
            End If
            If (Not (ds.Tables("UnitTrnReversalView")) Is Nothing) Then
                MyBase.Tables.Add(New UnitTrnReversalViewDataTable(ds.Tables("UnitTrnReversalView")))
            End If
            If (Not (ds.Tables("IncomeDistMethodCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New IncomeDistMethodCalsavoDataTable(ds.Tables("IncomeDistMethodCalsavo")))
            End If
            If (Not (ds.Tables("SettlementTrn")) Is Nothing) Then
                MyBase.Tables.Add(New SettlementTrnDataTable(ds.Tables("SettlementTrn")))
            End If
            If (Not (ds.Tables("UnitPricesTrn")) Is Nothing) Then
                MyBase.Tables.Add(New UnitPricesTrnDataTable(ds.Tables("UnitPricesTrn")))
            End If
            If (Not (ds.Tables("sp_GetCurrentUnitnValueForRedeemption")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetCurrentUnitnValueForRedeemptionDataTable(ds.Tables("sp_GetCurrentUnitnValueForRedeemption")))
            End If
            If (Not (ds.Tables("SwitchPadWrk")) Is Nothing) Then
                MyBase.Tables.Add(New SwitchPadWrkDataTable(ds.Tables("SwitchPadWrk")))
            End If
            If (Not (ds.Tables("SwitchPadWrkView")) Is Nothing) Then
                MyBase.Tables.Add(New SwitchPadWrkViewDataTable(ds.Tables("SwitchPadWrkView")))
            End If
            If (Not (ds.Tables("AgentTransbyCloseDate")) Is Nothing) Then
                MyBase.Tables.Add(New AgentTransbyCloseDateDataTable(ds.Tables("AgentTransbyCloseDate")))
            End If
            If (Not (ds.Tables("sp_GetAveragePrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetAveragePriceDataTable(ds.Tables("sp_GetAveragePrice")))
            End If
            If (Not (ds.Tables("sp_GetSwitchCount")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetSwitchCountDataTable(ds.Tables("sp_GetSwitchCount")))
            End If
            If (Not (ds.Tables("TransferPad")) Is Nothing) Then
                MyBase.Tables.Add(New TransferPadDataTable(ds.Tables("TransferPad")))
            End If
            If (Not (ds.Tables("UnitTrn")) Is Nothing) Then
                MyBase.Tables.Add(New UnitTrnDataTable(ds.Tables("UnitTrn")))
            End If
            If (Not (ds.Tables("TransferPadView")) Is Nothing) Then
                MyBase.Tables.Add(New TransferPadViewDataTable(ds.Tables("TransferPadView")))
            End If
            If (Not (ds.Tables("EPF_LoadTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New EPF_LoadTransactionDataTable(ds.Tables("EPF_LoadTransaction")))
            End If
            If (Not (ds.Tables("GetEPFTrnCode")) Is Nothing) Then
                MyBase.Tables.Add(New GetEPFTrnCodeDataTable(ds.Tables("GetEPFTrnCode")))
            End If
            If (Not (ds.Tables("sp_RollFIFOMethod")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RollFIFOMethodDataTable(ds.Tables("sp_RollFIFOMethod")))
            End If
            If (Not (ds.Tables("sp_RollUnitTrnCost")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RollUnitTrnCostDataTable(ds.Tables("sp_RollUnitTrnCost")))
            End If
            If (Not (ds.Tables("spComplianceCheck")) Is Nothing) Then
                MyBase.Tables.Add(New spComplianceCheckDataTable(ds.Tables("spComplianceCheck")))
            End If
            If (Not (ds.Tables("spEODUpdateReInvUnit")) Is Nothing) Then
                MyBase.Tables.Add(New spEODUpdateReInvUnitDataTable(ds.Tables("spEODUpdateReInvUnit")))
            End If
            If (Not (ds.Tables("spIncomeDistAccUnitsDetails")) Is Nothing) Then
                MyBase.Tables.Add(New spIncomeDistAccUnitsDetailsDataTable(ds.Tables("spIncomeDistAccUnitsDetails")))
            End If
            If (Not (ds.Tables("UnsettleUnitTran")) Is Nothing) Then
                MyBase.Tables.Add(New UnsettleUnitTranDataTable(ds.Tables("UnsettleUnitTran")))
            End If
            If (Not (ds.Tables("pUnitOrderView")) Is Nothing) Then
                MyBase.Tables.Add(New pUnitOrderViewDataTable(ds.Tables("pUnitOrderView")))
            End If
            If (Not (ds.Tables("TransactionCodeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionCodeCalsavoDataTable(ds.Tables("TransactionCodeCalsavo")))
            End If
            If (Not (ds.Tables("spUpAccByFundHistByTranID")) Is Nothing) Then
                MyBase.Tables.Add(New spUpAccByFundHistByTranIDDataTable(ds.Tables("spUpAccByFundHistByTranID")))
            End If
            If (Not (ds.Tables("spGetReUnitisationTranID")) Is Nothing) Then
                MyBase.Tables.Add(New spGetReUnitisationTranIDDataTable(ds.Tables("spGetReUnitisationTranID")))
            End If
            ' From here on, each table name also has a typed property above. They are added to
            ' MyBase.Tables at this point, but the fields behind those properties stay unset until
            ' InitVars at the end.
            If (Not (ds.Tables("UnitOrder")) Is Nothing) Then
                MyBase.Tables.Add(New UnitOrderDataTable(ds.Tables("UnitOrder")))
            End If
            If (Not (ds.Tables("sp_ClientView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_ClientViewDataTable(ds.Tables("sp_ClientView")))
            End If
            If (Not (ds.Tables("spAutoCreateMaturedFundUROrder")) Is Nothing) Then
                MyBase.Tables.Add(New spAutoCreateMaturedFundUROrderDataTable(ds.Tables("spAutoCreateMaturedFundUROrder")))
            End If
            If (Not (ds.Tables("pvUnitOrderDetails")) Is Nothing) Then
                MyBase.Tables.Add(New pvUnitOrderDetailsDataTable(ds.Tables("pvUnitOrderDetails")))
            End If
            If (Not (ds.Tables("sp_GetApprovalScreenView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetApprovalScreenViewDataTable(ds.Tables("sp_GetApprovalScreenView")))
            End If
            If (Not (ds.Tables("PerfFeeEqualisationTrn")) Is Nothing) Then
                MyBase.Tables.Add(New PerfFeeEqualisationTrnDataTable(ds.Tables("PerfFeeEqualisationTrn")))
            End If
            If (Not (ds.Tables("spGenPerfFeeEqualisation")) Is Nothing) Then
                MyBase.Tables.Add(New spGenPerfFeeEqualisationDataTable(ds.Tables("spGenPerfFeeEqualisation")))
            End If
            If (Not (ds.Tables("pvPerfFeeEqualisationTrn")) Is Nothing) Then
                MyBase.Tables.Add(New pvPerfFeeEqualisationTrnDataTable(ds.Tables("pvPerfFeeEqualisationTrn")))
            End If
            If (Not (ds.Tables("spUpPerfFeeEqualisation")) Is Nothing) Then
                MyBase.Tables.Add(New spUpPerfFeeEqualisationDataTable(ds.Tables("spUpPerfFeeEqualisation")))
            End If
            If (Not (ds.Tables("sp_GetAccHWM")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetAccHWMDataTable(ds.Tables("sp_GetAccHWM")))
            End If
            If (Not (ds.Tables("IncomeDistributionEvent")) Is Nothing) Then
                MyBase.Tables.Add(New IncomeDistributionEventDataTable(ds.Tables("IncomeDistributionEvent")))
            End If
            If (Not (ds.Tables("pGetCrCnSumbyValueDate")) Is Nothing) Then
                MyBase.Tables.Add(New pGetCrCnSumbyValueDateDataTable(ds.Tables("pGetCrCnSumbyValueDate")))
            End If
            ' Dataset-level settings are copied before Merge, so locale and case sensitivity are
            ' already in place when incoming rows and keys are matched during the merge.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints takes the incoming value, so whether constraints are checked
            ' during and after the merge follows the serialized data, not this instance's earlier
            ' setting.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging with preserveChanges set to False lets incoming values replace matching
            ' rows. MissingSchemaAction.Add means any table in ds that was not wrapped above is
            ' added as a plain DataTable rather than dropped. For example, a table named Foo in
            ' the XML would appear in Tables but would have no typed property.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Binds the typed fields to the tables now in MyBase.Tables; without it, properties
            ' such as UnitOrder would still return their pre-Reset values.
            Me.InitVars
        Else
            ' The XML carries no schema, so the rows are read into the schema this instance
            ' already has, and tables keep their typed classes.
            Me.ReadXml(reader)
            ' Called on this branch too, so the typed properties point at the current tables after
            ' the read.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Supplies the schema used when this set is serialized with its schema included.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back, which turns the DataSet's own schema
        ' output into an XmlSchema object.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinds to the start because writing left the stream position at the end; reading from
        ' there would find nothing to parse.
        stream.Position = 0
        ' The Nothing passed as the validation handler means no handler is attached while the
        ' schema is parsed.
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' The parameterless form used after Clone and after reading XML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Passes True to the Boolean overload. This is the same call that both Clone and
        ' ReadXmlSerializable rely on to refresh the typed table fields.
        Me.InitVars(true)
    End Sub
    
End Class

End Namespace
