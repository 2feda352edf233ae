' Keeps one typed reference for each named DataTable and DataRelation of the DataSet, so callers
' reach each table through a field instead of a string lookup. The fields are filled only by
' InitVars, which looks every table and relation up by its exact name in the base collections.
' Clone and both XML-reading paths call InitVars last, after the collections have been rebuilt,
' and any other code that replaces tables or relations must do the same. ReadXmlSerializable
' either rebuilds typed tables from XML that carries its own schema or reads data into the
' existing schema, while GetSchemaSerializable round-trips the schema through memory.
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace RS_AgentService
    
    Partial Public Class dsAgent
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Each table field caches the typed table that has the same name in MyBase.Tables. It is
        ''' set only by InitVars and is Nothing whenever no table of that name is present, for
        ''' example after reading XML that lacks that table. Code that adds or removes tables must
        ''' call InitVars again, or the field keeps pointing at the old table object.
        ''' </summary>
        Private tableAgentUpline As AgentUplineDataTable
        
        Private tableCommRelationshipCalsavo As CommRelationshipCalsavoDataTable
        
        Private tableAgentRankingDetails As AgentRankingDetailsDataTable
        
        Private tableMasterAgentOvrrate As MasterAgentOvrrateDataTable
        
        Private tableAgentGroupCalsavo As AgentGroupCalsavoDataTable
        
        Private tableAgentComCategoryCalsavo As AgentComCategoryCalsavoDataTable
        
        Private tableAgentFundTrailerCalsavo As AgentFundTrailerCalsavoDataTable
        
        Private tableAgentGroupAssignCalsavo As AgentGroupAssignCalsavoDataTable
        
        Private tableAgentTypeCalsavo As AgentTypeCalsavoDataTable
        
        Private tableAttributeCalsavo As AttributeCalsavoDataTable
        
        ''' <summary>
        ''' Fields whose names start with sp_, sp or v_ are cached in exactly the same way as the
        ''' other tables, and nothing in this class treats them differently.
        ''' </summary>
        Private tablesp_GetAgentAccountHistory As sp_GetAgentAccountHistoryDataTable
        
        Private tablesp_GenAgentAccountHist As sp_GenAgentAccountHistDataTable
        
        Private tablesp_GenerateAgentOverridingHst As sp_GenerateAgentOverridingHstDataTable
        
        Private tablesp_RollAgentComm As sp_RollAgentCommDataTable
        
        Private tablesp_GenAgentAUMListing As sp_GenAgentAUMListingDataTable
        
        Private tablesp_GenerateAgentTrailerHist As sp_GenerateAgentTrailerHistDataTable
        
        Private tablev_AgentTrailerHst As v_AgentTrailerHstDataTable
        
        Private tableAgentAccountHst As AgentAccountHstDataTable
        
        Private tablesp_CreateAgentPair As sp_CreateAgentPairDataTable
        
        Private tableCommChartCalsavo As CommChartCalsavoDataTable
        
        Private tableMasterAgentHst As MasterAgentHstDataTable
        
        Private tablespBulkCreateCommChart As spBulkCreateCommChartDataTable
        
        Private tableAgencyCalsavo As AgencyCalsavoDataTable
        
        Private tableAgentPaymentTrn As AgentPaymentTrnDataTable
        
        Private tableSubAgentTypeCalsavo As SubAgentTypeCalsavoDataTable
        
        Private tablespGetAgentListing As spGetAgentListingDataTable
        
        Private tablespGetAgentAccountCommSum As spGetAgentAccountCommSumDataTable
        
        Private tablespGetAgentAccountCommDetails As spGetAgentAccountCommDetailsDataTable
        
        Private tablev_AgentAccountHst As v_AgentAccountHstDataTable
        
        Private tablev_AgentOverrideHistory As v_AgentOverrideHistoryDataTable
        
        Private tableTrailerCommCalsavo As TrailerCommCalsavoDataTable
        
        Private tableAgentCalsavo As AgentCalsavoDataTable
        
        Private tableAgentCalsavoHst As AgentCalsavoHstDataTable
        
        ''' <summary>
        ''' Each relation field caches the DataRelation of the same name from Relations, again only
        ''' through InitVars. It is Nothing when no relation of that exact name exists, so callers
        ''' must check it before use after loading XML that may not define every relation.
        ''' </summary>
        Private relationFK_AgentCalsavo_AgentComCategoryCalsavo1 As Global.System.Data.DataRelation
        
        Private relationFK_CommRelationshipCalsavo_AgentComCategoryCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_AgentFundTrailerCalsavo_AgentGroupCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_AgentGroupAssignCalsavo_AgentGroupAssignCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_CommChartCalsavo_AgentComCategoryCalsavo1 As Global.System.Data.DataRelation
        
        ''' <summary>
        ''' Several relations with distinct names link MasterAgentHst to AgentCalsavo. Each one has its
        ''' own field and is looked up by its exact name.
        ''' </summary>
        Private relationFK_MasterAgentHst_AgentCalsavo2 As Global.System.Data.DataRelation
        
        Private relationFK_MasterAgentHst_AgentCalsavo13 As Global.System.Data.DataRelation
        
        Private relationFK_TrailerCommCalsavo_AgentComCategoryCalsavo As Global.System.Data.DataRelation
        
        Private relationFK_MasterAgentHst_AgentCalsavo3 As Global.System.Data.DataRelation
        
        Private relationFK_MasterAgentHst_AgentCalsavo11 As Global.System.Data.DataRelation
        
        Private relationFK_AgentCalsavo_AgentComCategoryCalsavo2 As Global.System.Data.DataRelation
        
        Private relationFK_AgentCalsavo_AgentTypeCalsavo1 As Global.System.Data.DataRelation
        
        ''' <summary>
        ''' Backing store for the SchemaSerializationMode override. The value is only stored and
        ''' returned here, and Clone copies it to the new instance.
        ''' </summary>
        Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode
        
        ''' <summary>
        ''' Overrides the base property so the value lives in this class's own field. Browsable and
        ''' Visible designer serialization let the designer show and persist it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.BrowsableAttribute(true),  _
         Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to hide it from designer serialization. It returns the
        ''' same collection, so tables added or removed through it are not reflected in the typed
        ''' fields until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Shadows the base property to hide it from designer serialization. It returns the base
        ''' collection unchanged, and the relation fields are refreshed from it only by InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Builds the schema by running InitClass between BeginInit and EndInit. This defers the
        ''' DataSet's initialization-time work until the whole schema is in place, so relations and
        ''' constraints are set up against tables that already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Produces a copy with the same structure. DataSet.Clone copies the schema but no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataSet
            ' The base Clone returns an instance of this same derived type, which is why the cast
            ' succeeds.
            Dim cln As dsAgent = CType(MyBase.Clone,dsAgent)
            ' The clone's fields must be pointed at the clone's own tables and relations. Without
            ' this they would not refer to the clone's collections, and typed access on the copy
            ' would read the wrong objects.
            cln.InitVars
            ' The base Clone does not know about this class's field, so the mode is copied
            ' explicitly to keep the copy serializing the same way.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning false tells the designer not to persist the Tables collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning false tells the designer not to persist the Relations collection, just as with
        ''' Tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Rebuilds the DataSet from XML and ends by refreshing the cached fields on either branch.
        ''' Which branch runs depends on the mode the incoming XML declares.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
            ' DetermineSchemaSerializationMode inspects the reader to learn whether the XML
            ' carries an IncludeSchema marker. Only then is the schema taken from the stream
            ' instead of the existing one being kept.
            If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset clears the current tables and relations, so the tables added below replace
                ' the existing schema instead of clashing with it by name.
                Me.Reset
                ' The XML is first loaded into a plain untyped DataSet. Each known table can then
                ' be picked out by name and wrapped in its typed class.
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
                ds.ReadXml(reader)
                ' Each of the following checks adds a typed table only when the incoming XML holds
                ' a table of that name, and tables that are absent are skipped without error. For
                ' example, if the XML holds only AgentUpline and AgentCalsavo, just those two
                ' typed tables are added, and after InitVars every other table field is Nothing.
                If (Not (ds.Tables("AgentUpline")) Is Nothing) Then
                    MyBase.Tables.Add(New AgentUplineDataTable(ds.Tables("AgentUpline")))
                End If
                If (Not (ds.Tables("CommRelationshipCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New CommRelationshipCalsavoDataTable(ds.Tables("CommRelationshipCalsavo")))
                End If
                If (Not (ds.Tables("AgentRankingDetails")) Is Nothing) Then
                    MyBase.Tables.Add(New AgentRankingDetailsDataTable(ds.Tables("AgentRankingDetails")))
                End If
                If (Not (ds.Tables("MasterAgentOvrrate")) Is Nothing) Then
                    MyBase.Tables.Add(New MasterAgentOvrrateDataTable(ds.Tables("MasterAgentOvrrate")))
                End If
                If (Not (ds.Tables("AgentGroupCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AgentGroupCalsavoDataTable(ds.Tables("AgentGroupCalsavo")))
                End If
                If (Not (ds.Tables("AgentComCategoryCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AgentComCategoryCalsavoDataTable(ds.Tables("AgentComCategoryCalsavo")))
                End If
                If (Not (ds.Tables("AgentFundTrailerCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AgentFundTrailerCalsavoDataTable(ds.Tables("AgentFundTrailerCalsavo")))
                End If
                If (Not (ds.Tables("AgentGroupAssignCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AgentGroupAssignCalsavoDataTable(ds.Tables("AgentGroupAssignCalsavo")))
                End If
                If (Not (ds.Tables("AgentTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AgentTypeCalsavoDataTable(ds.Tables("AgentTypeCalsavo")))
                End If
                If (Not (ds.Tables("AttributeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AttributeCalsavoDataTable(ds.Tables("AttributeCalsavo")))
                End If
                If (Not (ds.Tables("sp_GetAgentAccountHistory")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetAgentAccountHistoryDataTable(ds.Tables("sp_GetAgentAccountHistory")))
                End If
                If (Not (ds.Tables("sp_GenAgentAccountHist")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenAgentAccountHistDataTable(ds.Tables("sp_GenAgentAccountHist")))
                End If
                If (Not (ds.Tables("sp_GenerateAgentOverridingHst")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenerateAgentOverridingHstDataTable(ds.Tables("sp_GenerateAgentOverridingHst")))
                End If
                If (Not (ds.Tables("sp_RollAgentComm")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_RollAgentCommDataTable(ds.Tables("sp_RollAgentComm")))
                End If
                If (Not (ds.Tables("sp_GenAgentAUMListing")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenAgentAUMListingDataTable(ds.Tables("sp_GenAgentAUMListing")))
                End If
                If (Not (ds.Tables("sp_GenerateAgentTrailerHist")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenerateAgentTrailerHistDataTable(ds.Tables("sp_GenerateAgentTrailerHist")))
                End If
                If (Not (ds.Tables("v_AgentTrailerHst")) Is Nothing) Then
                    MyBase.Tables.Add(New v_AgentTrailerHstDataTable(ds.Tables("v_AgentTrailerHst")))
                End If
                If (Not (ds.Tables("AgentAccountHst")) Is Nothing) Then
                    MyBase.Tables.Add(New AgentAccountHstDataTable(ds.Tables("AgentAccountHst")))
                End If
                If (Not (ds.Tables("sp_CreateAgentPair")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_CreateAgentPairDataTable(ds.Tables("sp_CreateAgentPair")))
                End If
                If (Not (ds.Tables("CommChartCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New CommChartCalsavoDataTable(ds.Tables("CommChartCalsavo")))
                End If
                If (Not (ds.Tables("MasterAgentHst")) Is Nothing) Then
                    MyBase.Tables.Add(New MasterAgentHstDataTable(ds.Tables("MasterAgentHst")))
                End If
                If (Not (ds.Tables("spBulkCreateCommChart")) Is Nothing) Then
                    MyBase.Tables.Add(New spBulkCreateCommChartDataTable(ds.Tables("spBulkCreateCommChart")))
                End If
                If (Not (ds.Tables("AgencyCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AgencyCalsavoDataTable(ds.Tables("AgencyCalsavo")))
                End If
                If (Not (ds.Tables("AgentPaymentTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New AgentPaymentTrnDataTable(ds.Tables("AgentPaymentTrn")))
                End If
                If (Not (ds.Tables("SubAgentTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New SubAgentTypeCalsavoDataTable(ds.Tables("SubAgentTypeCalsavo")))
                End If
                If (Not (ds.Tables("spGetAgentListing")) Is Nothing) Then
                    MyBase.Tables.Add(New spGetAgentListingDataTable(ds.Tables("spGetAgentListing")))
                End If
                If (Not (ds.Tables("spGetAgentAccountCommSum")) Is Nothing) Then
                    MyBase.Tables.Add(New spGetAgentAccountCommSumDataTable(ds.Tables("spGetAgentAccountCommSum")))
                End If
                If (Not (ds.Tables("spGetAgentAccountCommDetails")) Is Nothing) Then
                    MyBase.Tables.Add(New spGetAgentAccountCommDetailsDataTable(ds.Tables("spGetAgentAccountCommDetails")))
                End If
                If (Not (ds.Tables("v_AgentAccountHst")) Is Nothing) Then
                    MyBase.Tables.Add(New v_AgentAccountHstDataTable(ds.Tables("v_AgentAccountHst")))
                End If
                If (Not (ds.Tables("v_AgentOverrideHistory")) Is Nothing) Then
                    MyBase.Tables.Add(New v_AgentOverrideHistoryDataTable(ds.Tables("v_AgentOverrideHistory")))
                End If
                If (Not (ds.Tables("TrailerCommCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New TrailerCommCalsavoDataTable(ds.Tables("TrailerCommCalsavo")))
                End If
                If (Not (ds.Tables("AgentCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New AgentCalsavoDataTable(ds.Tables("AgentCalsavo")))
                End If
                If (Not (ds.Tables("AgentCalsavoHst")) Is Nothing) Then
                    MyBase.Tables.Add(New AgentCalsavoHstDataTable(ds.Tables("AgentCalsavoHst")))
                End If
                ' DataSet-level settings are copied from the loaded DataSet so the rebuilt one
                ' matches the source. EnforceConstraints is set before Merge, so the merge runs
                ' under the incoming constraint setting.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge copies the rows into the typed tables added above. With preserveChanges
                ' false and MissingSchemaAction.Add, any table, column or relation in the XML that
                ' is not yet present is added, not dropped.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' Refreshes the fields after the schema has been replaced. Tables or relations
                ' that the XML did not define leave their fields Nothing.
                Me.InitVars
            Else
                ' Without an embedded schema, the XML is read straight into the tables this
                ' instance already has, so the existing typed tables stay and only their data
                ' changes.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces the schema as an XmlSchema object by writing it to memory and parsing it back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
            Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinds the stream after writing. Without this the reader would start at the end and
            ' parse nothing.
            stream.Position = 0
            Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Shortcut that refreshes the DataSet's fields and also asks each present table to refresh
        ''' its own fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Re-reads every table by name and then every relation by name into the cached fields.
        ''' When initTable is true, each table that was found also runs its own InitVars. When it is
        ''' false, only the references held by the DataSet are updated. A table missing from the
        ''' collection sets its field to Nothing. A table that exists under the name but is not of
        ''' the matching typed class makes the CType throw an InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The pattern is the same for every table below: look up, cast, and then, only if
            ' initTable is set and the lookup found something, call the table's own InitVars. The
            ' null check keeps an absent table from raising an error.
            Me.tableAgentUpline = CType(MyBase.Tables("AgentUpline"),AgentUplineDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentUpline) Is Nothing) Then
                    Me.tableAgentUpline.InitVars
                End If
            End If
            Me.tableCommRelationshipCalsavo = CType(MyBase.Tables("CommRelationshipCalsavo"),CommRelationshipCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableCommRelationshipCalsavo) Is Nothing) Then
                    Me.tableCommRelationshipCalsavo.InitVars
                End If
            End If
            Me.tableAgentRankingDetails = CType(MyBase.Tables("AgentRankingDetails"),AgentRankingDetailsDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentRankingDetails) Is Nothing) Then
                    Me.tableAgentRankingDetails.InitVars
                End If
            End If
            Me.tableMasterAgentOvrrate = CType(MyBase.Tables("MasterAgentOvrrate"),MasterAgentOvrrateDataTable)
            If (initTable = true) Then
                If (Not (Me.tableMasterAgentOvrrate) Is Nothing) Then
                    Me.tableMasterAgentOvrrate.InitVars
                End If
            End If
            Me.tableAgentGroupCalsavo = CType(MyBase.Tables("AgentGroupCalsavo"),AgentGroupCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentGroupCalsavo) Is Nothing) Then
                    Me.tableAgentGroupCalsavo.InitVars
                End If
            End If
            Me.tableAgentComCategoryCalsavo = CType(MyBase.Tables("AgentComCategoryCalsavo"),AgentComCategoryCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentComCategoryCalsavo) Is Nothing) Then
                    Me.tableAgentComCategoryCalsavo.InitVars
                End If
            End If
            Me.tableAgentFundTrailerCalsavo = CType(MyBase.Tables("AgentFundTrailerCalsavo"),AgentFundTrailerCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentFundTrailerCalsavo) Is Nothing) Then
                    Me.tableAgentFundTrailerCalsavo.InitVars
                End If
            End If
            Me.tableAgentGroupAssignCalsavo = CType(MyBase.Tables("AgentGroupAssignCalsavo"),AgentGroupAssignCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentGroupAssignCalsavo) Is Nothing) Then
                    Me.tableAgentGroupAssignCalsavo.InitVars
                End If
            End If
            Me.tableAgentTypeCalsavo = CType(MyBase.Tables("AgentTypeCalsavo"),AgentTypeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentTypeCalsavo) Is Nothing) Then
                    Me.tableAgentTypeCalsavo.InitVars
                End If
            End If
            Me.tableAttributeCalsavo = CType(MyBase.Tables("AttributeCalsavo"),AttributeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAttributeCalsavo) Is Nothing) Then
                    Me.tableAttributeCalsavo.InitVars
                End If
            End If
            Me.tablesp_GetAgentAccountHistory = CType(MyBase.Tables("sp_GetAgentAccountHistory"),sp_GetAgentAccountHistoryDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetAgentAccountHistory) Is Nothing) Then
                    Me.tablesp_GetAgentAccountHistory.InitVars
                End If
            End If
            Me.tablesp_GenAgentAccountHist = CType(MyBase.Tables("sp_GenAgentAccountHist"),sp_GenAgentAccountHistDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenAgentAccountHist) Is Nothing) Then
                    Me.tablesp_GenAgentAccountHist.InitVars
                End If
            End If
            Me.tablesp_GenerateAgentOverridingHst = CType(MyBase.Tables("sp_GenerateAgentOverridingHst"),sp_GenerateAgentOverridingHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenerateAgentOverridingHst) Is Nothing) Then
                    Me.tablesp_GenerateAgentOverridingHst.InitVars
                End If
            End If
            Me.tablesp_RollAgentComm = CType(MyBase.Tables("sp_RollAgentComm"),sp_RollAgentCommDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_RollAgentComm) Is Nothing) Then
                    Me.tablesp_RollAgentComm.InitVars
                End If
            End If
            Me.tablesp_GenAgentAUMListing = CType(MyBase.Tables("sp_GenAgentAUMListing"),sp_GenAgentAUMListingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenAgentAUMListing) Is Nothing) Then
                    Me.tablesp_GenAgentAUMListing.InitVars
                End If
            End If
            Me.tablesp_GenerateAgentTrailerHist = CType(MyBase.Tables("sp_GenerateAgentTrailerHist"),sp_GenerateAgentTrailerHistDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenerateAgentTrailerHist) Is Nothing) Then
                    Me.tablesp_GenerateAgentTrailerHist.InitVars
                End If
            End If
            Me.tablev_AgentTrailerHst = CType(MyBase.Tables("v_AgentTrailerHst"),v_AgentTrailerHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_AgentTrailerHst) Is Nothing) Then
                    Me.tablev_AgentTrailerHst.InitVars
                End If
            End If
            Me.tableAgentAccountHst = CType(MyBase.Tables("AgentAccountHst"),AgentAccountHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentAccountHst) Is Nothing) Then
                    Me.tableAgentAccountHst.InitVars
                End If
            End If
            Me.tablesp_CreateAgentPair = CType(MyBase.Tables("sp_CreateAgentPair"),sp_CreateAgentPairDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_CreateAgentPair) Is Nothing) Then
                    Me.tablesp_CreateAgentPair.InitVars
                End If
            End If
            Me.tableCommChartCalsavo = CType(MyBase.Tables("CommChartCalsavo"),CommChartCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableCommChartCalsavo) Is Nothing) Then
                    Me.tableCommChartCalsavo.InitVars
                End If
            End If
            Me.tableMasterAgentHst = CType(MyBase.Tables("MasterAgentHst"),MasterAgentHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableMasterAgentHst) Is Nothing) Then
                    Me.tableMasterAgentHst.InitVars
                End If
            End If
            Me.tablespBulkCreateCommChart = CType(MyBase.Tables("spBulkCreateCommChart"),spBulkCreateCommChartDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespBulkCreateCommChart) Is Nothing) Then
                    Me.tablespBulkCreateCommChart.InitVars
                End If
            End If
            Me.tableAgencyCalsavo = CType(MyBase.Tables("AgencyCalsavo"),AgencyCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgencyCalsavo) Is Nothing) Then
                    Me.tableAgencyCalsavo.InitVars
                End If
            End If
            Me.tableAgentPaymentTrn = CType(MyBase.Tables("AgentPaymentTrn"),AgentPaymentTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentPaymentTrn) Is Nothing) Then
                    Me.tableAgentPaymentTrn.InitVars
                End If
            End If
            Me.tableSubAgentTypeCalsavo = CType(MyBase.Tables("SubAgentTypeCalsavo"),SubAgentTypeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableSubAgentTypeCalsavo) Is Nothing) Then
                    Me.tableSubAgentTypeCalsavo.InitVars
                End If
            End If
            Me.tablespGetAgentListing = CType(MyBase.Tables("spGetAgentListing"),spGetAgentListingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetAgentListing) Is Nothing) Then
                    Me.tablespGetAgentListing.InitVars
                End If
            End If
            Me.tablespGetAgentAccountCommSum = CType(MyBase.Tables("spGetAgentAccountCommSum"),spGetAgentAccountCommSumDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetAgentAccountCommSum) Is Nothing) Then
                    Me.tablespGetAgentAccountCommSum.InitVars
                End If
            End If
            Me.tablespGetAgentAccountCommDetails = CType(MyBase.Tables("spGetAgentAccountCommDetails"),spGetAgentAccountCommDetailsDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetAgentAccountCommDetails) Is Nothing) Then
                    Me.tablespGetAgentAccountCommDetails.InitVars
                End If
            End If
            Me.tablev_AgentAccountHst = CType(MyBase.Tables("v_AgentAccountHst"),v_AgentAccountHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_AgentAccountHst) Is Nothing) Then
                    Me.tablev_AgentAccountHst.InitVars
                End If
            End If
            Me.tablev_AgentOverrideHistory = CType(MyBase.Tables("v_AgentOverrideHistory"),v_AgentOverrideHistoryDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_AgentOverrideHistory) Is Nothing) Then
                    Me.tablev_AgentOverrideHistory.InitVars
                End If
            End If
            Me.tableTrailerCommCalsavo = CType(MyBase.Tables("TrailerCommCalsavo"),TrailerCommCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTrailerCommCalsavo) Is Nothing) Then
                    Me.tableTrailerCommCalsavo.InitVars
                End If
            End If
            Me.tableAgentCalsavo = CType(MyBase.Tables("AgentCalsavo"),AgentCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentCalsavo) Is Nothing) Then
                    Me.tableAgentCalsavo.InitVars
                End If
            End If
            Me.tableAgentCalsavoHst = CType(MyBase.Tables("AgentCalsavoHst"),AgentCalsavoHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentCalsavoHst) Is Nothing) Then
                    Me.tableAgentCalsavoHst.InitVars
                End If
            End If
            ' Relation lookups by name return Nothing when no relation of that name exists. That
            ' happens after reading schema-bearing XML that defines fewer relations. Each name
            ' must match the one used when the relation was created, or the field silently stays
            ' Nothing.
            Me.relationFK_AgentCalsavo_AgentComCategoryCalsavo1 = Me.Relations("FK_AgentCalsavo_AgentComCategoryCalsavo1")
            Me.relationFK_CommRelationshipCalsavo_AgentComCategoryCalsavo = Me.Relations("FK_CommRelationshipCalsavo_AgentComCategoryCalsavo")
            Me.relationFK_AgentFundTrailerCalsavo_AgentGroupCalsavo = Me.Relations("FK_AgentFundTrailerCalsavo_AgentGroupCalsavo")
            Me.relationFK_AgentGroupAssignCalsavo_AgentGroupAssignCalsavo = Me.Relations("FK_AgentGroupAssignCalsavo_AgentGroupAssignCalsavo")
            Me.relationFK_CommChartCalsavo_AgentComCategoryCalsavo1 = Me.Relations("FK_CommChartCalsavo_AgentComCategoryCalsavo1")
            ' The MasterAgentHst relations are told apart only by their numeric suffixes, so each
            ' field depends on its exact suffixed name.
            Me.relationFK_MasterAgentHst_AgentCalsavo2 = Me.Relations("FK_MasterAgentHst_AgentCalsavo2")
            Me.relationFK_MasterAgentHst_AgentCalsavo13 = Me.Relations("FK_MasterAgentHst_AgentCalsavo13")
            Me.relationFK_TrailerCommCalsavo_AgentComCategoryCalsavo = Me.Relations("FK_TrailerCommCalsavo_AgentComCategoryCalsavo")
            Me.relationFK_MasterAgentHst_AgentCalsavo3 = Me.Relations("FK_MasterAgentHst_AgentCalsavo3")
            Me.relationFK_MasterAgentHst_AgentCalsavo11 = Me.Relations("FK_MasterAgentHst_AgentCalsavo11")
            Me.relationFK_AgentCalsavo_AgentComCategoryCalsavo2 = Me.Relations("FK_AgentCalsavo_AgentComCategoryCalsavo2")
            ' This is the last relation refreshed. After this, every cached field reflects the
            ' current Tables and Relations collections.
            Me.relationFK_AgentCalsavo_AgentTypeCalsavo1 = Me.Relations("FK_AgentCalsavo_AgentTypeCalsavo1")
        End Sub
        
    End Class
    
End Namespace
