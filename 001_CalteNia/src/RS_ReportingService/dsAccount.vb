' Defines a strongly typed DataSet that holds eighteen typed account, fund and client tables and
' ten named relations, and keeps a typed field for each, so callers reach tables through
' properties instead of name lookups. The public constructor and InitializeDerivedDataSet build
' the structure through InitClass. Binary deserialization, schema-including XML deserialization,
' ReadXmlSerializable and Clone instead bind the fields through InitVars, which looks each table
' and relation up by name in the base collections. The serialization constructor and
' ReadXmlSerializable follow one rebuild pattern: load into a scratch DataSet, wrap each known
' table in its typed class, copy the dataset settings, merge the rest, then call InitVars. The
' fields are cached references, so after tables are replaced they are stale until InitVars runs
' again.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_ReportingService
    
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("dsAccount"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class dsAccount
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Each of these eighteen table fields caches the typed table of the same name held in
        ''' MyBase.Tables. InitVars sets them by name lookup, and a field stays Nothing when no
        ''' table of that name is present, for example after reading a schema that lacks it.
        ''' </summary>
        Private tablesp_AccountbyFundProcess As sp_AccountbyFundProcessDataTable
        
        Private tableFundCalsavoAltFundCode As FundCalsavoAltFundCodeDataTable
        
        Private tableClientView As ClientViewDataTable
        
        Private tablev_AccountbyFundHstbyHistoryDate As v_AccountbyFundHstbyHistoryDateDataTable
        
        Private tablev_AccountClient As v_AccountClientDataTable
        
        Private tableAccountBeneficialCalsavo As AccountBeneficialCalsavoDataTable
        
        Private tableAccountCATCalsavo As AccountCATCalsavoDataTable
        
        Private tableAccountCalsavo As AccountCalsavoDataTable
        
        Private tableBankAccountCalsavo As BankAccountCalsavoDataTable
        
        Private tableJalraNexype As JalraNexypeDataTable
        
        Private tableFundClassCalsavo As FundClassCalsavoDataTable
        
        Private tableFundComCategoryCalsavo As FundComCategoryCalsavoDataTable
        
        Private tableFundCalsavo As FundCalsavoDataTable
        
        Private tableFundStructureCalsavo As FundStructureCalsavoDataTable
        
        Private tableFundTypeCalsavo As FundTypeCalsavoDataTable
        
        Private tableTrailerComTypeCalsavo As TrailerComTypeCalsavoDataTable
        
        Private tableAccountByFundHst As AccountByFundHstDataTable
        
        Private tableClientCalsavo As ClientCalsavoDataTable
        
        ''' <summary>
        ''' The ten relation fields cache DataRelation objects that InitVars looks up by name in
        ''' Relations. A name absent from the collection leaves its field Nothing rather than
        ''' raising an error.
        ''' </summary>
        Private relationFK_FundCalsavo_BankAccountCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_FundCalsavo_FundCatCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_FundCalsavo_FundComCategoryCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_FundCalsavo_FundStructureCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_FundCalsavo_FundTypeCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_FundCalsavo_TrailerComTypeCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_AccountByFundHst_FundCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_AccountCalsavo1_ClientCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_AccountCalsavo1_ClientCalsavo1 As Global.System.Data.DataRelation
        
        Private relationFK_ClientCalsavo_JalraNexype As Global.System.Data.DataRelation
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode. It starts at IncludeSchema, so
        ''' unless a caller changes it the schema is serialized along with the data; Clone copies it
        ''' to the new instance explicitly.
        ''' </summary>
        Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds an empty instance by running InitClass inside the DataSet's BeginInit/EndInit
        ''' bracket, then hooks schema-change notification.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' One handler instance serves both collections, and it is attached only after
            ' InitClass. Whatever InitClass adds to Tables or Relations therefore does not reach
            ' SchemaChanged, while any later add or remove of a table or relation does.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            ' EndInit closes the bracket opened by BeginInit, letting the base DataSet finish the
            ' work it held back while InitClass ran.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Rebuilds an instance from a SerializationInfo along one of three paths: binary format,
        ''' XML with the schema included, or XML with the schema excluded.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The False argument is the base ConstructSchema flag; for the XML paths, the schema
            ' work is done below in this constructor.
            MyBase.New(info, context, false)
            ' The binary branch does no schema or row reading here. It binds the typed fields to
            ' whatever the base constructor placed in Tables and Relations, with False skipping
            ' each table's own InitVars. The early Return also skips GetSerializationData and
            ' leaves the handlers attached here as the only ones.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' Both XML branches start from the schema text stored under the XmlSchema key;
            ' SerializationInfo.GetValue throws if that key is missing.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' IncludeSchema: the stored schema is parsed into a scratch DataSet, and this instance
            ' is rebuilt from it rather than relying on any structure it already has.
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                ' Each known table name found in the parsed schema gets its typed wrapper added to
                ' MyBase.Tables before the merge, and names the schema lacks are skipped. For
                ' example, a schema holding only AccountCalsavo and ClientCalsavo yields two typed
                ' tables here and sixteen Nothing table fields after InitVars.
                If (Not (ds.Tables("sp_AccountbyFundProcess")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_AccountbyFundProcessDataTable(ds.Tables("sp_AccountbyFundProcess")))
                End If
                If (Not (ds.Tables("FundCalsavoAltFundCode")) Is Nothing) Then
                    MyBase.Tables.Add(New FundCalsavoAltFundCodeDataTable(ds.Tables("FundCalsavoAltFundCode")))
                End If
                If (Not (ds.Tables("ClientView")) Is Nothing) Then
                    MyBase.Tables.Add(New ClientViewDataTable(ds.Tables("ClientView")))
                End If
                If (Not (ds.Tables("v_AccountbyFundHstbyHistoryDate")) Is Nothing) Then
                    MyBase.Tables.Add(New v_AccountbyFundHstbyHistoryDateDataTable(ds.Tables("v_AccountbyFundHstbyHistoryDate")))
                End If
                If (Not (ds.Tables("v_AccountClient")) Is Nothing) Then
                    MyBase.Tables.Add(New v_AccountClientDataTable(ds.Tables("v_AccountClient")))
                End If
                If (Not (ds.Tables("AccountBeneficialCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountBeneficialCalsavoDataTable(ds.Tables("AccountBeneficialCalsavo")))
                End If
                If (Not (ds.Tables("AccountCATCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountCATCalsavoDataTable(ds.Tables("AccountCATCalsavo")))
                End If
                If (Not (ds.Tables("AccountCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountCalsavoDataTable(ds.Tables("AccountCalsavo")))
                End If
                If (Not (ds.Tables("BankAccountCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New BankAccountCalsavoDataTable(ds.Tables("BankAccountCalsavo")))
                End If
                If (Not (ds.Tables("JalraNexype")) Is Nothing) Then
                    MyBase.Tables.Add(New JalraNexypeDataTable(ds.Tables("JalraNexype")))
                End If
                If (Not (ds.Tables("FundClassCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FundClassCalsavoDataTable(ds.Tables("FundClassCalsavo")))
                End If
                If (Not (ds.Tables("FundComCategoryCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FundComCategoryCalsavoDataTable(ds.Tables("FundComCategoryCalsavo")))
                End If
                If (Not (ds.Tables("FundCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FundCalsavoDataTable(ds.Tables("FundCalsavo")))
                End If
                If (Not (ds.Tables("FundStructureCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FundStructureCalsavoDataTable(ds.Tables("FundStructureCalsavo")))
                End If
                If (Not (ds.Tables("FundTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FundTypeCalsavoDataTable(ds.Tables("FundTypeCalsavo")))
                End If
                If (Not (ds.Tables("TrailerComTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New TrailerComTypeCalsavoDataTable(ds.Tables("TrailerComTypeCalsavo")))
                End If
                If (Not (ds.Tables("AccountByFundHst")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountByFundHstDataTable(ds.Tables("AccountByFundHst")))
                End If
                If (Not (ds.Tables("ClientCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New ClientCalsavoDataTable(ds.Tables("ClientCalsavo")))
                End If
                ' Dataset-level settings are copied before Merge, so the merge runs under the
                ' incoming name, case sensitivity, locale and constraint setting.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with MissingSchemaAction.Add brings in everything from the scratch DataSet
                ' not already added above, such as relations and any tables outside the known
                ' list. Because ds holds only a schema at this point, no rows arrive yet; they
                ' come from GetSerializationData.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' The fields are bound after the merge so the relation fields can find relations
                ' that the merge added.
                Me.InitVars
            Else
                ' ExcludeSchema: the schema text is read straight into this instance instead of
                ' through a scratch DataSet.
                Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            End If
            ' Loads the serialized rows. It has to follow the schema step because rows need their
            ' tables and columns in place.
            Me.GetSerializationData(info, context)
            ' Handlers are attached last, so the table and relation additions made during
            ' deserialization do not reach SchemaChanged.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Browsable False keeps the table out of property grids, while Content visibility tells
        ''' designer serialization to write the table's contents rather than the reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_AccountbyFundProcess() As sp_AccountbyFundProcessDataTable
            Get
                ' Returns the cached field without looking the table up again. It is Nothing when
                ' no table of this name exists, and it can lag behind MyBase.Tables until InitVars
                ' reruns.
                Return Me.tablesp_AccountbyFundProcess
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundCalsavoAltFundCode() As FundCalsavoAltFundCodeDataTable
            Get
                ' As with every table property here, callers must allow for Nothing when the
                ' loaded schema did not include this table.
                Return Me.tableFundCalsavoAltFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ClientView() As ClientViewDataTable
            Get
                Return Me.tableClientView
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AccountbyFundHstbyHistoryDate() As v_AccountbyFundHstbyHistoryDateDataTable
            Get
                Return Me.tablev_AccountbyFundHstbyHistoryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AccountClient() As v_AccountClientDataTable
            Get
                Return Me.tablev_AccountClient
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountBeneficialCalsavo() As AccountBeneficialCalsavoDataTable
            Get
                Return Me.tableAccountBeneficialCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountCATCalsavo() As AccountCATCalsavoDataTable
            Get
                Return Me.tableAccountCATCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountCalsavo() As AccountCalsavoDataTable
            Get
                Return Me.tableAccountCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BankAccountCalsavo() As BankAccountCalsavoDataTable
            Get
                Return Me.tableBankAccountCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JalraNexype() As JalraNexypeDataTable
            Get
                Return Me.tableJalraNexype
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundClassCalsavo() As FundClassCalsavoDataTable
            Get
                Return Me.tableFundClassCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundComCategoryCalsavo() As FundComCategoryCalsavoDataTable
            Get
                Return Me.tableFundComCategoryCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundCalsavo() As FundCalsavoDataTable
            Get
                Return Me.tableFundCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundStructureCalsavo() As FundStructureCalsavoDataTable
            Get
                Return Me.tableFundStructureCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundTypeCalsavo() As FundTypeCalsavoDataTable
            Get
                Return Me.tableFundTypeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TrailerComTypeCalsavo() As TrailerComTypeCalsavoDataTable
            Get
                Return Me.tableTrailerComTypeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountByFundHst() As AccountByFundHstDataTable
            Get
                Return Me.tableAccountByFundHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ClientCalsavo() As ClientCalsavoDataTable
            Get
                Return Me.tableClientCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' Overridden with Browsable True and Visible serialization so the mode is shown in
        ''' designers and written by designer code. Get and set touch only _schemaSerializationMode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                ' No check is made, so any enum value passed is stored as given.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to attach a Hidden designer-serialization attribute, so
        ''' designer code does not write the table collection out. It returns the same collection as
        ''' MyBase.Tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern for Relations. InitVars reads relations through this property, which yields
        ''' MyBase.Relations.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Base DataSet hook for setting up a derived DataSet's structure. It runs the same
        ''' BeginInit/InitClass/EndInit sequence as the public constructor but attaches no
        ''' SchemaChanged handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' MyBase.Clone copies the structure without rows into a new instance of this type, which
        ''' is why the cast holds. The copy's typed fields are then rebound to its own tables by
        ''' InitVars, with per-table InitVars included.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataSet
            Dim cln As dsAccount = CType(MyBase.Clone,dsAccount)
            cln.InitVars
            ' The mode lives in this class's own field, so it is copied by hand. Without this, a
            ' clone would keep the field initializer's default of IncludeSchema.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False keeps designer code serialization from emitting the Tables collection;
        ''' the typed table properties with Content visibility cover the tables instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Relations are likewise kept out of designer code serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reads this dataset from XML on the XmlSerializer path. DetermineSchemaSerializationMode
        ''' inspects the reader to decide whether the incoming XML carries its own schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset first removes the existing tables and relations. Without it, adding a
                ' typed table under a name already in the collection below would throw a
                ' DuplicateNameException.
                Me.Reset
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ' Unlike the serialization constructor, this scratch DataSet reads schema and rows
                ' together, so the Merge below carries the rows across.
                ds.ReadXml(reader)
                ' This must list the same names as the serialization constructor. A name left out
                ' here would be added by Merge as a plain DataTable, and its CType in InitVars
                ' would then throw.
                If (Not (ds.Tables("sp_AccountbyFundProcess")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_AccountbyFundProcessDataTable(ds.Tables("sp_AccountbyFundProcess")))
                End If
                If (Not (ds.Tables("FundCalsavoAltFundCode")) Is Nothing) Then
                    MyBase.Tables.Add(New FundCalsavoAltFundCodeDataTable(ds.Tables("FundCalsavoAltFundCode")))
                End If
                If (Not (ds.Tables("ClientView")) Is Nothing) Then
                    MyBase.Tables.Add(New ClientViewDataTable(ds.Tables("ClientView")))
                End If
                If (Not (ds.Tables("v_AccountbyFundHstbyHistoryDate")) Is Nothing) Then
                    MyBase.Tables.Add(New v_AccountbyFundHstbyHistoryDateDataTable(ds.Tables("v_AccountbyFundHstbyHistoryDate")))
                End If
                If (Not (ds.Tables("v_AccountClient")) Is Nothing) Then
                    MyBase.Tables.Add(New v_AccountClientDataTable(ds.Tables("v_AccountClient")))
                End If
                If (Not (ds.Tables("AccountBeneficialCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountBeneficialCalsavoDataTable(ds.Tables("AccountBeneficialCalsavo")))
                End If
                If (Not (ds.Tables("AccountCATCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountCATCalsavoDataTable(ds.Tables("AccountCATCalsavo")))
                End If
                If (Not (ds.Tables("AccountCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountCalsavoDataTable(ds.Tables("AccountCalsavo")))
                End If
                If (Not (ds.Tables("BankAccountCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New BankAccountCalsavoDataTable(ds.Tables("BankAccountCalsavo")))
                End If
                If (Not (ds.Tables("JalraNexype")) Is Nothing) Then
                    MyBase.Tables.Add(New JalraNexypeDataTable(ds.Tables("JalraNexype")))
                End If
                If (Not (ds.Tables("FundClassCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FundClassCalsavoDataTable(ds.Tables("FundClassCalsavo")))
                End If
                If (Not (ds.Tables("FundComCategoryCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FundComCategoryCalsavoDataTable(ds.Tables("FundComCategoryCalsavo")))
                End If
                If (Not (ds.Tables("FundCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FundCalsavoDataTable(ds.Tables("FundCalsavo")))
                End If
                If (Not (ds.Tables("FundStructureCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FundStructureCalsavoDataTable(ds.Tables("FundStructureCalsavo")))
                End If
                If (Not (ds.Tables("FundTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FundTypeCalsavoDataTable(ds.Tables("FundTypeCalsavo")))
                End If
                If (Not (ds.Tables("TrailerComTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New TrailerComTypeCalsavoDataTable(ds.Tables("TrailerComTypeCalsavo")))
                End If
                If (Not (ds.Tables("AccountByFundHst")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountByFundHstDataTable(ds.Tables("AccountByFundHst")))
                End If
                If (Not (ds.Tables("ClientCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New ClientCalsavoDataTable(ds.Tables("ClientCalsavo")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Rows, relations and any unlisted tables arrive through this Merge, under the
                ' settings copied just above.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' Binds the typed fields to the wrappers added above and to the relations the
                ' merge brought in.
                Me.InitVars
            Else
                ' When the XML carries no schema, it is read into the tables this instance already
                ' has, and then the typed fields are rebound.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces this dataset's schema as an XmlSchema object by round-tripping it through
        ''' memory: WriteXmlSchema writes to the stream, the position is reset, and XmlSchema.Read
        ''' parses the result back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
            Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            ' A Nothing encoding makes XmlTextWriter write UTF-8.
            Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinding is required; without it the reader would start after the written bytes and
            ' find no schema to parse.
            stream.Position = 0
            ' With no validation handler passed, schema errors raise an exception instead of being
            ' reported through a callback.
            Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Default overload, used after merges, XML reads and cloning: it binds every typed field
        ''' and also runs each present table's own InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Binds each cached table field to the table of the same name in MyBase.Tables and each
        ''' relation field to the relation of the same name. initTable False, used only by binary
        ''' deserialization, binds the fields but skips each table's own InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' CType throws InvalidCastException if a table with this name exists but is not the
            ' typed class, so every path that puts these tables into the collection has to add the
            ' typed wrapper. A missing name simply yields Nothing.
            Me.tablesp_AccountbyFundProcess = CType(MyBase.Tables("sp_AccountbyFundProcess"),sp_AccountbyFundProcessDataTable)
            If (initTable = true) Then
                ' The Nothing check covers schemas that lack this table: the field stays Nothing
                ' and its InitVars is skipped instead of failing on a null reference.
                If (Not (Me.tablesp_AccountbyFundProcess) Is Nothing) Then
                    Me.tablesp_AccountbyFundProcess.InitVars
                End If
            End If
            Me.tableFundCalsavoAltFundCode = CType(MyBase.Tables("FundCalsavoAltFundCode"),FundCalsavoAltFundCodeDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFundCalsavoAltFundCode) Is Nothing) Then
                    Me.tableFundCalsavoAltFundCode.InitVars
                End If
            End If
            Me.tableClientView = CType(MyBase.Tables("ClientView"),ClientViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tableClientView) Is Nothing) Then
                    Me.tableClientView.InitVars
                End If
            End If
            Me.tablev_AccountbyFundHstbyHistoryDate = CType(MyBase.Tables("v_AccountbyFundHstbyHistoryDate"),v_AccountbyFundHstbyHistoryDateDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_AccountbyFundHstbyHistoryDate) Is Nothing) Then
                    Me.tablev_AccountbyFundHstbyHistoryDate.InitVars
                End If
            End If
            Me.tablev_AccountClient = CType(MyBase.Tables("v_AccountClient"),v_AccountClientDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_AccountClient) Is Nothing) Then
                    Me.tablev_AccountClient.InitVars
                End If
            End If
            Me.tableAccountBeneficialCalsavo = CType(MyBase.Tables("AccountBeneficialCalsavo"),AccountBeneficialCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAccountBeneficialCalsavo) Is Nothing) Then
                    Me.tableAccountBeneficialCalsavo.InitVars
                End If
            End If
            Me.tableAccountCATCalsavo = CType(MyBase.Tables("AccountCATCalsavo"),AccountCATCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAccountCATCalsavo) Is Nothing) Then
                    Me.tableAccountCATCalsavo.InitVars
                End If
            End If
            Me.tableAccountCalsavo = CType(MyBase.Tables("AccountCalsavo"),AccountCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAccountCalsavo) Is Nothing) Then
                    Me.tableAccountCalsavo.InitVars
                End If
            End If
            Me.tableBankAccountCalsavo = CType(MyBase.Tables("BankAccountCalsavo"),BankAccountCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBankAccountCalsavo) Is Nothing) Then
                    Me.tableBankAccountCalsavo.InitVars
                End If
            End If
            Me.tableJalraNexype = CType(MyBase.Tables("JalraNexype"),JalraNexypeDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJalraNexype) Is Nothing) Then
                    Me.tableJalraNexype.InitVars
                End If
            End If
            Me.tableFundClassCalsavo = CType(MyBase.Tables("FundClassCalsavo"),FundClassCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFundClassCalsavo) Is Nothing) Then
                    Me.tableFundClassCalsavo.InitVars
                End If
            End If
            Me.tableFundComCategoryCalsavo = CType(MyBase.Tables("FundComCategoryCalsavo"),FundComCategoryCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFundComCategoryCalsavo) Is Nothing) Then
                    Me.tableFundComCategoryCalsavo.InitVars
                End If
            End If
            Me.tableFundCalsavo = CType(MyBase.Tables("FundCalsavo"),FundCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFundCalsavo) Is Nothing) Then
                    Me.tableFundCalsavo.InitVars
                End If
            End If
            Me.tableFundStructureCalsavo = CType(MyBase.Tables("FundStructureCalsavo"),FundStructureCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFundStructureCalsavo) Is Nothing) Then
                    Me.tableFundStructureCalsavo.InitVars
                End If
            End If
            Me.tableFundTypeCalsavo = CType(MyBase.Tables("FundTypeCalsavo"),FundTypeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFundTypeCalsavo) Is Nothing) Then
                    Me.tableFundTypeCalsavo.InitVars
                End If
            End If
            Me.tableTrailerComTypeCalsavo = CType(MyBase.Tables("TrailerComTypeCalsavo"),TrailerComTypeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTrailerComTypeCalsavo) Is Nothing) Then
                    Me.tableTrailerComTypeCalsavo.InitVars
                End If
            End If
            Me.tableAccountByFundHst = CType(MyBase.Tables("AccountByFundHst"),AccountByFundHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAccountByFundHst) Is Nothing) Then
                    Me.tableAccountByFundHst.InitVars
                End If
            End If
            Me.tableClientCalsavo = CType(MyBase.Tables("ClientCalsavo"),ClientCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableClientCalsavo) Is Nothing) Then
                    Me.tableClientCalsavo.InitVars
                End If
            End If
            ' Relations are looked up after all tables are bound. A relation name missing from
            ' Relations leaves its field Nothing with no error, unlike the table casts above,
            ' which throw on a wrong type.
            Me.relationFK_FundCalsavo_BankAccountCalsavo = Me.Relations("FK_FundCalsavo_BankAccountCalsavo")
            Me.relationFK_FundCalsavo_FundCatCalsavo = Me.Relations("FK_FundCalsavo_FundCatCalsavo")
            Me.relationFK_FundCalsavo_FundComCategoryCalsavo = Me.Relations("FK_FundCalsavo_FundComCategoryCalsavo")
            Me.relationFK_FundCalsavo_FundStructureCalsavo = Me.Relations("FK_FundCalsavo_FundStructureCalsavo")
            Me.relationFK_FundCalsavo_FundTypeCalsavo = Me.Relations("FK_FundCalsavo_FundTypeCalsavo")
            Me.relationFK_FundCalsavo_TrailerComTypeCalsavo = Me.Relations("FK_FundCalsavo_TrailerComTypeCalsavo")
            Me.relationFK_AccountByFundHst_FundCalsavo = Me.Relations("FK_AccountByFundHst_FundCalsavo")
            Me.relationFK_AccountCalsavo1_ClientCalsavo = Me.Relations("FK_AccountCalsavo1_ClientCalsavo")
            Me.relationFK_AccountCalsavo1_ClientCalsavo1 = Me.Relations("FK_AccountCalsavo1_ClientCalsavo1")
            Me.relationFK_ClientCalsavo_JalraNexype = Me.Relations("FK_ClientCalsavo_JalraNexype")
        End Sub
        
    End Class
    
End Namespace
