Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml


Namespace RS_ReportingService
Partial Public Class dsAgent
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Loads the DataSet from XML received from the reporting service. If the stream carries its
    ''' own schema, the structure is rebuilt from that schema. Otherwise, rows are read into the
    ''' structure InitClass already built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' IncludeSchema streams can add, drop or reshape tables, so the current structure is
        ' discarded first. Without Reset, the typed tables from InitClass would clash by name with
        ' the ones added below.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes every table and relation, including those InitClass built. Until
            ' InitVars runs at the end of this branch, the typed fields still point at tables that
            ' are no longer in the collection.
            Me.Reset
            ' The XML goes into a plain DataSet first. Each known table can then be rewrapped in
            ' its typed class before any rows reach this instance.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' A plain DataSet builds its tables from the inline schema and fills them in the same
            ' read. Afterwards ds holds both structure and rows, while this instance stays empty
            ' until Merge.
            ds.ReadXml(reader)
            ' Each table is added only when the incoming XML contains it. An absent table stays
            ' missing here and is left as Nothing by InitVars. Callers must therefore check the
            ' typed table properties for Nothing after a load.
            If (Not (ds.Tables("AgentOverrideHistory")) Is Nothing) Then
                ' The wrapper is added before Merge so that Merge finds AgentOverrideHistory as an
                ' existing table and fills it. If a name were dropped from this list, Merge would
                ' add a plain DataTable under that name, and the cast in InitVars would throw for
                ' it.
                MyBase.Tables.Add(New AgentOverrideHistoryDataTable(ds.Tables("AgentOverrideHistory")))
            End If
            ' The checks run in the order InitClass adds its tables. When every table is present,
            ' the Tables collection ends up in the same order. A missing table moves every later
            ' table down one position, which matters to any code that reads Tables by index.
            If (Not (ds.Tables("sp_GetAgentAccountHistory")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetAgentAccountHistoryDataTable(ds.Tables("sp_GetAgentAccountHistory")))
            End If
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
            If (Not (ds.Tables("CommChartCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New CommChartCalsavoDataTable(ds.Tables("CommChartCalsavo")))
            End If
            If (Not (ds.Tables("v_AgentAccountHst")) Is Nothing) Then
                MyBase.Tables.Add(New v_AgentAccountHstDataTable(ds.Tables("v_AgentAccountHst")))
            End If
            If (Not (ds.Tables("v_AgentOverrideHistory")) Is Nothing) Then
                MyBase.Tables.Add(New v_AgentOverrideHistoryDataTable(ds.Tables("v_AgentOverrideHistory")))
            End If
            If (Not (ds.Tables("sp_GenerateAgentOverridingHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateAgentOverridingHstDataTable(ds.Tables("sp_GenerateAgentOverridingHst")))
            End If
            If (Not (ds.Tables("sp_GenerateAgentTrailerHist")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateAgentTrailerHistDataTable(ds.Tables("sp_GenerateAgentTrailerHist")))
            End If
            If (Not (ds.Tables("sp_GetAgentCommissions")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetAgentCommissionsDataTable(ds.Tables("sp_GetAgentCommissions")))
            End If
            If (Not (ds.Tables("sp_GenerateAgentAUM")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateAgentAUMDataTable(ds.Tables("sp_GenerateAgentAUM")))
            End If
            If (Not (ds.Tables("AgentGroupCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New AgentGroupCalsavoDataTable(ds.Tables("AgentGroupCalsavo")))
            End If
            If (Not (ds.Tables("AgentAccountHst")) Is Nothing) Then
                MyBase.Tables.Add(New AgentAccountHstDataTable(ds.Tables("AgentAccountHst")))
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
            If (Not (ds.Tables("MasterAgentCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New MasterAgentCalsavoDataTable(ds.Tables("MasterAgentCalsavo")))
            End If
            If (Not (ds.Tables("AgentAUMHst")) Is Nothing) Then
                MyBase.Tables.Add(New AgentAUMHstDataTable(ds.Tables("AgentAUMHst")))
            End If
            If (Not (ds.Tables("MasterAgentHst")) Is Nothing) Then
                MyBase.Tables.Add(New MasterAgentHstDataTable(ds.Tables("MasterAgentHst")))
            End If
            ' AgentCalsavo and AgentUpline are the parent tables that most relations point at. If
            ' either is missing from the incoming XML, no incoming relation can refer to it, so
            ' InitVars leaves both its table field and the relation fields built on it as Nothing.
            If (Not (ds.Tables("AgentCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New AgentCalsavoDataTable(ds.Tables("AgentCalsavo")))
            End If
            ' A new table must be added to this list, to InitClass and to InitVars together.
            ' Otherwise it arrives through Merge as a plain DataTable and the cast fails, or its
            ' field stays Nothing.
            If (Not (ds.Tables("AgentTrailerHst")) Is Nothing) Then
                MyBase.Tables.Add(New AgentTrailerHstDataTable(ds.Tables("AgentTrailerHst")))
            End If
            ' The DataSet-level settings are copied before Merge. This lets the merge run under
            ' the sender's locale, case sensitivity and constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Locale and CaseSensitive pass down to tables that do not set their own. They decide
            ' how string values compare when Merge matches rows on any primary key the tables
            ' carry. With CaseSensitive False, codes that differ only in letter case count as the
            ' same key.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' This comes from the incoming XML rather than from InitClass. After a load,
            ' constraint checking can differ from the True set there.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Rows are merged into the typed tables added above, matched by table name.
            ' MissingSchemaAction.Add brings in anything the typed tables lack, including
            ' relations and extra tables. Every known name was already wrapped in its typed class,
            ' so no table that InitVars casts is ever added here as a plain DataTable.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Merge and the table additions do not update the typed fields, so they are rebound by
            ' name here.
            Me.InitVars
        Else
            ' With no schema in the stream, the tables and relations from InitClass are kept and
            ' only rows are read.
            Me.ReadXml(reader)
            ' Here the tables are the instances InitClass created, so each cast finds the object
            ' the field already held. The True path still has every table refresh its own state
            ' now that rows have arrived.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the XmlSchema object that describes this DataSet as it currently stands, including
    ''' any tables or relations a schema-bearing load replaced. The schema is written to memory and
    ''' parsed back; DataSet calls this override when XML serialization needs a schema object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' The round trip stays in memory, and the whole schema text is buffered at once. Its size
        ' grows with the number of tables, columns and relations.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 without an encoding
        ' declaration.
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream sits at its end after writing. Without rewinding, the read below would start
        ' past the schema.
        stream.Position = 0
        ' With Nothing as the validation handler, XmlSchema.Read raises an exception for schema
        ' errors instead of reporting them through an event. A schema that cannot be parsed back
        ' therefore fails at this call.
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' The parameterless form is what both branches of ReadXmlSerializable call. It passes True, so
    ''' each typed table that is present also runs its own InitVars.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds every table field and relation field by name lookup in the current collections. It
    ''' must run after anything that replaces tables or relations, as Reset and Merge do. With
    ''' initTable False the fields are still rebound, but each table's own InitVars is skipped.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        ' CType throws if a table with this name exists but is not of the typed class.
        ' ReadXmlSerializable avoids this by wrapping every known table before merging.
        Me.tableAgentOverrideHistory = CType(MyBase.Tables("AgentOverrideHistory"),AgentOverrideHistoryDataTable)
        ' Only this nested call depends on initTable. The field assignment above runs in every
        ' case.
        If (initTable = true) Then
            ' The table can be Nothing when the incoming XML lacked it. It is then left unset.
            If (Not (Me.tableAgentOverrideHistory) Is Nothing) Then
                Me.tableAgentOverrideHistory.InitVars
            End If
        End If
        ' Each remaining table repeats the same steps: look it up by name, cast it to its typed
        ' class, then refresh it only when it exists and initTable is True. A new table needs a
        ' matching block here.
        Me.tablesp_GetAgentAccountHistory = CType(MyBase.Tables("sp_GetAgentAccountHistory"),sp_GetAgentAccountHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetAgentAccountHistory) Is Nothing) Then
                Me.tablesp_GetAgentAccountHistory.InitVars
            End If
        End If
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
        Me.tableCommChartCalsavo = CType(MyBase.Tables("CommChartCalsavo"),CommChartCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommChartCalsavo) Is Nothing) Then
                Me.tableCommChartCalsavo.InitVars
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
        Me.tablesp_GenerateAgentOverridingHst = CType(MyBase.Tables("sp_GenerateAgentOverridingHst"),sp_GenerateAgentOverridingHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenerateAgentOverridingHst) Is Nothing) Then
                Me.tablesp_GenerateAgentOverridingHst.InitVars
            End If
        End If
        Me.tablesp_GenerateAgentTrailerHist = CType(MyBase.Tables("sp_GenerateAgentTrailerHist"),sp_GenerateAgentTrailerHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenerateAgentTrailerHist) Is Nothing) Then
                Me.tablesp_GenerateAgentTrailerHist.InitVars
            End If
        End If
        Me.tablesp_GetAgentCommissions = CType(MyBase.Tables("sp_GetAgentCommissions"),sp_GetAgentCommissionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetAgentCommissions) Is Nothing) Then
                Me.tablesp_GetAgentCommissions.InitVars
            End If
        End If
        Me.tablesp_GenerateAgentAUM = CType(MyBase.Tables("sp_GenerateAgentAUM"),sp_GenerateAgentAUMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenerateAgentAUM) Is Nothing) Then
                Me.tablesp_GenerateAgentAUM.InitVars
            End If
        End If
        Me.tableAgentGroupCalsavo = CType(MyBase.Tables("AgentGroupCalsavo"),AgentGroupCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgentGroupCalsavo) Is Nothing) Then
                Me.tableAgentGroupCalsavo.InitVars
            End If
        End If
        Me.tableAgentAccountHst = CType(MyBase.Tables("AgentAccountHst"),AgentAccountHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgentAccountHst) Is Nothing) Then
                Me.tableAgentAccountHst.InitVars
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
        Me.tableMasterAgentCalsavo = CType(MyBase.Tables("MasterAgentCalsavo"),MasterAgentCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterAgentCalsavo) Is Nothing) Then
                Me.tableMasterAgentCalsavo.InitVars
            End If
        End If
        Me.tableAgentAUMHst = CType(MyBase.Tables("AgentAUMHst"),AgentAUMHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgentAUMHst) Is Nothing) Then
                Me.tableAgentAUMHst.InitVars
            End If
        End If
        Me.tableMasterAgentHst = CType(MyBase.Tables("MasterAgentHst"),MasterAgentHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterAgentHst) Is Nothing) Then
                Me.tableMasterAgentHst.InitVars
            End If
        End If
        Me.tableAgentCalsavo = CType(MyBase.Tables("AgentCalsavo"),AgentCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgentCalsavo) Is Nothing) Then
                Me.tableAgentCalsavo.InitVars
            End If
        End If
        ' AgentTrailerHst closes the table block. The relation lookups that follow read Relations
        ' directly and do not depend on these table fields.
        Me.tableAgentTrailerHst = CType(MyBase.Tables("AgentTrailerHst"),AgentTrailerHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgentTrailerHst) Is Nothing) Then
                Me.tableAgentTrailerHst.InitVars
            End If
        End If
        ' These names must match the strings used in InitClass character for character. A mismatch
        ' leaves the field Nothing without raising an error.
        Me.relationFK_AgentOverrideHistory_AgentCalsavo1 = Me.Relations("FK_AgentOverrideHistory_AgentCalsavo1")
        ' This relation name contains a dot, "FK_.AgentAccountHst_AgentCalsavo1". The field name
        ' cannot hold a dot, hence the leading-underscore field.
        Me._relationFK__AgentAccountHst_AgentCalsavo1 = Me.Relations("FK_.AgentAccountHst_AgentCalsavo1")
        ' After a schema-bearing load, these lookups return the relations rebuilt from the
        ' incoming schema rather than the ones InitClass created. Their columns and constraint
        ' setting can therefore differ from InitClass.
        Me.relationFK_AgentCalsavo_AgentComCategoryCalsavo1 = Me.Relations("FK_AgentCalsavo_AgentComCategoryCalsavo1")
        Me.relationFK_CommRelationshipCalsavo_AgentComCategoryCalsavo = Me.Relations("FK_CommRelationshipCalsavo_AgentComCategoryCalsavo")
        Me.relationFK_CommChartCalsavo_AgentComCategoryCalsavo = Me.Relations("FK_CommChartCalsavo_AgentComCategoryCalsavo")
        Me.relationFK_AgentFundTrailerCalsavo_AgentGroupCalsavo = Me.Relations("FK_AgentFundTrailerCalsavo_AgentGroupCalsavo")
        ' The name repeats AgentGroupAssignCalsavo, but the relation InitClass stores under it has
        ' AgentGroupCalsavo as parent and AgentGroupAssignCalsavo as child.
        Me.relationFK_AgentGroupAssignCalsavo_AgentGroupAssignCalsavo = Me.Relations("FK_AgentGroupAssignCalsavo_AgentGroupAssignCalsavo")
        Me.relationFK_MasterAgentCalsavo_AgentCalsavo1 = Me.Relations("FK_MasterAgentCalsavo_AgentCalsavo1")
        Me.relationFK_MasterAgentCalsavo_AgentCalsavo12 = Me.Relations("FK_MasterAgentCalsavo_AgentCalsavo12")
        Me.relationFK_AgentAUMHst_AgentCalsavo1 = Me.Relations("FK_AgentAUMHst_AgentCalsavo1")
        Me.relationFK_MasterAgentHst_AgentCalsavo1 = Me.Relations("FK_MasterAgentHst_AgentCalsavo1")
        Me.relationFK_MasterAgentHst_AgentCalsavo12 = Me.Relations("FK_MasterAgentHst_AgentCalsavo12")
        ' For the relations that link a history or master-agent table to an agent table, names
        ' with no suffix or ending in 11 have AgentCalsavo as parent, as InitClass builds them.
        ' Names ending in 1 or 12 have AgentUpline. The AgentTrailerHst pair at the end has its
        ' suffixes the other way round.
        Me.relationFK_AgentOverrideHistory_AgentCalsavo = Me.Relations("FK_AgentOverrideHistory_AgentCalsavo")
        Me._relationFK__AgentAccountHst_AgentCalsavo = Me.Relations("FK_.AgentAccountHst_AgentCalsavo")
        Me.relationFK_MasterAgentCalsavo_AgentCalsavo = Me.Relations("FK_MasterAgentCalsavo_AgentCalsavo")
        Me.relationFK_MasterAgentCalsavo_AgentCalsavo11 = Me.Relations("FK_MasterAgentCalsavo_AgentCalsavo11")
        Me.relationFK_AgentAUMHst_AgentCalsavo = Me.Relations("FK_AgentAUMHst_AgentCalsavo")
        Me.relationFK_MasterAgentHst_AgentCalsavo = Me.Relations("FK_MasterAgentHst_AgentCalsavo")
        Me.relationFK_MasterAgentHst_AgentCalsavo11 = Me.Relations("FK_MasterAgentHst_AgentCalsavo11")
        Me.relationFK_AgentCalsavo_AgentComCategoryCalsavo = Me.Relations("FK_AgentCalsavo_AgentComCategoryCalsavo")
        Me.relationFK_AgentCalsavo_AgentTypeCalsavo = Me.Relations("FK_AgentCalsavo_AgentTypeCalsavo")
        ' In this pair the unsuffixed name belongs to the relation whose parent is AgentUpline,
        ' and the name ending in 1 to the one whose parent is AgentCalsavo. This is the reverse of
        ' the other pairs.
        Me.relationFK_AgentTrailerHst_AgentCalsavo = Me.Relations("FK_AgentTrailerHst_AgentCalsavo")
        Me.relationFK_AgentTrailerHst_AgentCalsavo1 = Me.Relations("FK_AgentTrailerHst_AgentCalsavo1")
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName becomes the root element name when this DataSet is written as XML.
        ' ReadXmlSerializable overwrites it from the incoming stream on a schema-bearing load.
        Me.DataSetName = "dsAgent"
        Me.Prefix = ""
        ' This value is written as the target namespace of the schema and as the namespace of the
        ' data elements. A schema-bearing load replaces it with the sender's value.
        Me.Namespace = "http://tempuri.org/dsAgent.xsd"
        ' Relations below are built with createConstraints False and so add no foreign-key
        ' constraints. This setting therefore checks only constraints defined inside the tables
        ' themselves.
        Me.EnforceConstraints = true
        ' With IncludeSchema, the serialized form carries the schema. A receiving instance then
        ' takes the schema branch of ReadXmlSerializable.
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' Each field is assigned before its table is added, so the relation code below can reach
        ' column properties through the field. Tables.Add rejects a second table with the same
        ' name and namespace, so each name can appear only once in this list.
        Me.tableAgentOverrideHistory = New AgentOverrideHistoryDataTable()
        MyBase.Tables.Add(Me.tableAgentOverrideHistory)
        Me.tablesp_GetAgentAccountHistory = New sp_GetAgentAccountHistoryDataTable()
        MyBase.Tables.Add(Me.tablesp_GetAgentAccountHistory)
        Me.tableAgentUpline = New AgentUplineDataTable()
        MyBase.Tables.Add(Me.tableAgentUpline)
        Me.tableCommRelationshipCalsavo = New CommRelationshipCalsavoDataTable()
        MyBase.Tables.Add(Me.tableCommRelationshipCalsavo)
        Me.tableAgentRankingDetails = New AgentRankingDetailsDataTable()
        MyBase.Tables.Add(Me.tableAgentRankingDetails)
        Me.tableMasterAgentOvrrate = New MasterAgentOvrrateDataTable()
        MyBase.Tables.Add(Me.tableMasterAgentOvrrate)
        Me.tableCommChartCalsavo = New CommChartCalsavoDataTable()
        MyBase.Tables.Add(Me.tableCommChartCalsavo)
        Me.tablev_AgentAccountHst = New v_AgentAccountHstDataTable()
        MyBase.Tables.Add(Me.tablev_AgentAccountHst)
        Me.tablev_AgentOverrideHistory = New v_AgentOverrideHistoryDataTable()
        MyBase.Tables.Add(Me.tablev_AgentOverrideHistory)
        Me.tablesp_GenerateAgentOverridingHst = New sp_GenerateAgentOverridingHstDataTable()
        MyBase.Tables.Add(Me.tablesp_GenerateAgentOverridingHst)
        Me.tablesp_GenerateAgentTrailerHist = New sp_GenerateAgentTrailerHistDataTable()
        MyBase.Tables.Add(Me.tablesp_GenerateAgentTrailerHist)
        Me.tablesp_GetAgentCommissions = New sp_GetAgentCommissionsDataTable()
        MyBase.Tables.Add(Me.tablesp_GetAgentCommissions)
        Me.tablesp_GenerateAgentAUM = New sp_GenerateAgentAUMDataTable()
        MyBase.Tables.Add(Me.tablesp_GenerateAgentAUM)
        Me.tableAgentGroupCalsavo = New AgentGroupCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAgentGroupCalsavo)
        Me.tableAgentAccountHst = New AgentAccountHstDataTable()
        MyBase.Tables.Add(Me.tableAgentAccountHst)
        Me.tableAgentComCategoryCalsavo = New AgentComCategoryCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAgentComCategoryCalsavo)
        Me.tableAgentFundTrailerCalsavo = New AgentFundTrailerCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAgentFundTrailerCalsavo)
        Me.tableAgentGroupAssignCalsavo = New AgentGroupAssignCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAgentGroupAssignCalsavo)
        Me.tableAgentTypeCalsavo = New AgentTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAgentTypeCalsavo)
        Me.tableAttributeCalsavo = New AttributeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAttributeCalsavo)
        Me.tableMasterAgentCalsavo = New MasterAgentCalsavoDataTable()
        MyBase.Tables.Add(Me.tableMasterAgentCalsavo)
        Me.tableAgentAUMHst = New AgentAUMHstDataTable()
        MyBase.Tables.Add(Me.tableAgentAUMHst)
        Me.tableMasterAgentHst = New MasterAgentHstDataTable()
        MyBase.Tables.Add(Me.tableMasterAgentHst)
        ' Creation order puts no limit on which table can be a parent, because no relation is
        ' built until every table exists.
        Me.tableAgentCalsavo = New AgentCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAgentCalsavo)
        ' All 25 tables must be in the collection before the first relation is added.
        ' Relations.Add rejects a relation whose tables do not belong to this DataSet.
        Me.tableAgentTrailerHst = New AgentTrailerHstDataTable()
        MyBase.Tables.Add(Me.tableAgentTrailerHst)
        ' Every relation passes False for createConstraints. No unique constraint is placed on the
        ' parent column and no foreign key on the child column. Child rows whose code has no
        ' parent row are accepted, and parent rows can be deleted or have their codes changed
        ' without any cascade.
        Me.relationFK_AgentOverrideHistory_AgentCalsavo1 = New System.Data.DataRelation("FK_AgentOverrideHistory_AgentCalsavo1", New System.Data.DataColumn() {Me.tableAgentUpline.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableAgentOverrideHistory.qAgentcodeColumn}, false)
        ' Relations.Add rejects a second relation with the same name, so every name in this method
        ' must be distinct. The DataRelation constructor also throws when the parent and child
        ' columns differ in data type. Changing the type of either code column would therefore
        ' break construction here.
        Me.Relations.Add(Me.relationFK_AgentOverrideHistory_AgentCalsavo1)
        ' AgentUpline.qAgentCode is the parent column of eight relations in this method, and
        ' AgentCalsavo.qAgentCode of another eight over the same child columns. Each of those
        ' child tables can therefore reach a parent row in either agent table.
        Me._relationFK__AgentAccountHst_AgentCalsavo1 = New System.Data.DataRelation("FK_.AgentAccountHst_AgentCalsavo1", New System.Data.DataColumn() {Me.tableAgentUpline.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableAgentAccountHst.qAgentCodeColumn}, false)
        Me.Relations.Add(Me._relationFK__AgentAccountHst_AgentCalsavo1)
        ' AgentUpline is itself a child here, of AgentComCategoryCalsavo, in addition to being a
        ' parent in several other relations.
        Me.relationFK_AgentCalsavo_AgentComCategoryCalsavo1 = New System.Data.DataRelation("FK_AgentCalsavo_AgentComCategoryCalsavo1", New System.Data.DataColumn() {Me.tableAgentComCategoryCalsavo.qAgentComCategoryColumn}, New System.Data.DataColumn() {Me.tableAgentUpline.qAgentComCategoryColumn}, false)
        Me.Relations.Add(Me.relationFK_AgentCalsavo_AgentComCategoryCalsavo1)
        Me.relationFK_CommRelationshipCalsavo_AgentComCategoryCalsavo = New System.Data.DataRelation("FK_CommRelationshipCalsavo_AgentComCategoryCalsavo", New System.Data.DataColumn() {Me.tableAgentComCategoryCalsavo.qAgentComCategoryColumn}, New System.Data.DataColumn() {Me.tableCommRelationshipCalsavo.qAgentComCategoryColumn}, false)
        ' AgentComCategoryCalsavo.qAgentComCategory is the parent column of four relations here:
        ' to AgentUpline, CommRelationshipCalsavo, CommChartCalsavo and AgentCalsavo.
        Me.Relations.Add(Me.relationFK_CommRelationshipCalsavo_AgentComCategoryCalsavo)
        Me.relationFK_CommChartCalsavo_AgentComCategoryCalsavo = New System.Data.DataRelation("FK_CommChartCalsavo_AgentComCategoryCalsavo", New System.Data.DataColumn() {Me.tableAgentComCategoryCalsavo.qAgentComCategoryColumn}, New System.Data.DataColumn() {Me.tableCommChartCalsavo.qAgentComCategoryColumn}, false)
        Me.Relations.Add(Me.relationFK_CommChartCalsavo_AgentComCategoryCalsavo)
        Me.relationFK_AgentFundTrailerCalsavo_AgentGroupCalsavo = New System.Data.DataRelation("FK_AgentFundTrailerCalsavo_AgentGroupCalsavo", New System.Data.DataColumn() {Me.tableAgentGroupCalsavo.qAgentGroupCodeColumn}, New System.Data.DataColumn() {Me.tableAgentFundTrailerCalsavo.qAgentGroupCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_AgentFundTrailerCalsavo_AgentGroupCalsavo)
        Me.relationFK_AgentGroupAssignCalsavo_AgentGroupAssignCalsavo = New System.Data.DataRelation("FK_AgentGroupAssignCalsavo_AgentGroupAssignCalsavo", New System.Data.DataColumn() {Me.tableAgentGroupCalsavo.qAgentGroupCodeColumn}, New System.Data.DataColumn() {Me.tableAgentGroupAssignCalsavo.qAgentGroupCodeColumn}, false)
        ' AgentGroupCalsavo.qAgentGroupCode is the parent in this relation as well as the one
        ' above, so that one column has two child tables.
        Me.Relations.Add(Me.relationFK_AgentGroupAssignCalsavo_AgentGroupAssignCalsavo)
        ' MasterAgentCalsavo links to its parent table twice, through qAgentCode and through
        ' qSubAgentCode. One row can therefore reach two different agent rows. MasterAgentHst
        ' follows the same pattern below.
        Me.relationFK_MasterAgentCalsavo_AgentCalsavo1 = New System.Data.DataRelation("FK_MasterAgentCalsavo_AgentCalsavo1", New System.Data.DataColumn() {Me.tableAgentUpline.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableMasterAgentCalsavo.qAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_MasterAgentCalsavo_AgentCalsavo1)
        ' Example: for a MasterAgentCalsavo row with qAgentCode "A100" and qSubAgentCode "B200",
        ' navigating this relation finds the AgentUpline row coded "B200". Navigating the relation
        ' above finds the row coded "A100".
        Me.relationFK_MasterAgentCalsavo_AgentCalsavo12 = New System.Data.DataRelation("FK_MasterAgentCalsavo_AgentCalsavo12", New System.Data.DataColumn() {Me.tableAgentUpline.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableMasterAgentCalsavo.qSubAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_MasterAgentCalsavo_AgentCalsavo12)
        Me.relationFK_AgentAUMHst_AgentCalsavo1 = New System.Data.DataRelation("FK_AgentAUMHst_AgentCalsavo1", New System.Data.DataColumn() {Me.tableAgentUpline.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableAgentAUMHst.qAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_AgentAUMHst_AgentCalsavo1)
        Me.relationFK_MasterAgentHst_AgentCalsavo1 = New System.Data.DataRelation("FK_MasterAgentHst_AgentCalsavo1", New System.Data.DataColumn() {Me.tableAgentUpline.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableMasterAgentHst.qAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_MasterAgentHst_AgentCalsavo1)
        Me.relationFK_MasterAgentHst_AgentCalsavo12 = New System.Data.DataRelation("FK_MasterAgentHst_AgentCalsavo12", New System.Data.DataColumn() {Me.tableAgentUpline.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableMasterAgentHst.qSubAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_MasterAgentHst_AgentCalsavo12)
        ' This relation shares its child column with FK_AgentOverrideHistory_AgentCalsavo1. The two
        ' differ only in parent table, AgentCalsavo here and AgentUpline there.
        Me.relationFK_AgentOverrideHistory_AgentCalsavo = New System.Data.DataRelation("FK_AgentOverrideHistory_AgentCalsavo", New System.Data.DataColumn() {Me.tableAgentCalsavo.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableAgentOverrideHistory.qAgentcodeColumn}, false)
        Me.Relations.Add(Me.relationFK_AgentOverrideHistory_AgentCalsavo)
        Me._relationFK__AgentAccountHst_AgentCalsavo = New System.Data.DataRelation("FK_.AgentAccountHst_AgentCalsavo", New System.Data.DataColumn() {Me.tableAgentCalsavo.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableAgentAccountHst.qAgentCodeColumn}, false)
        Me.Relations.Add(Me._relationFK__AgentAccountHst_AgentCalsavo)
        ' From here the AgentCalsavo relations repeat the AgentUpline set one for one, with the
        ' same child columns and only the parent table changed.
        Me.relationFK_MasterAgentCalsavo_AgentCalsavo = New System.Data.DataRelation("FK_MasterAgentCalsavo_AgentCalsavo", New System.Data.DataColumn() {Me.tableAgentCalsavo.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableMasterAgentCalsavo.qAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_MasterAgentCalsavo_AgentCalsavo)
        Me.relationFK_MasterAgentCalsavo_AgentCalsavo11 = New System.Data.DataRelation("FK_MasterAgentCalsavo_AgentCalsavo11", New System.Data.DataColumn() {Me.tableAgentCalsavo.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableMasterAgentCalsavo.qSubAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_MasterAgentCalsavo_AgentCalsavo11)
        Me.relationFK_AgentAUMHst_AgentCalsavo = New System.Data.DataRelation("FK_AgentAUMHst_AgentCalsavo", New System.Data.DataColumn() {Me.tableAgentCalsavo.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableAgentAUMHst.qAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_AgentAUMHst_AgentCalsavo)
        Me.relationFK_MasterAgentHst_AgentCalsavo = New System.Data.DataRelation("FK_MasterAgentHst_AgentCalsavo", New System.Data.DataColumn() {Me.tableAgentCalsavo.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableMasterAgentHst.qAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_MasterAgentHst_AgentCalsavo)
        Me.relationFK_MasterAgentHst_AgentCalsavo11 = New System.Data.DataRelation("FK_MasterAgentHst_AgentCalsavo11", New System.Data.DataColumn() {Me.tableAgentCalsavo.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableMasterAgentHst.qSubAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_MasterAgentHst_AgentCalsavo11)
        ' AgentCalsavo is both the parent of the history tables and a child of AgentComCategoryCalsavo and
        ' AgentTypeCalsavo. The code columns it shares with them are not checked against those lookup
        ' tables.
        Me.relationFK_AgentCalsavo_AgentComCategoryCalsavo = New System.Data.DataRelation("FK_AgentCalsavo_AgentComCategoryCalsavo", New System.Data.DataColumn() {Me.tableAgentComCategoryCalsavo.qAgentComCategoryColumn}, New System.Data.DataColumn() {Me.tableAgentCalsavo.qAgentComCategoryColumn}, false)
        Me.Relations.Add(Me.relationFK_AgentCalsavo_AgentComCategoryCalsavo)
        Me.relationFK_AgentCalsavo_AgentTypeCalsavo = New System.Data.DataRelation("FK_AgentCalsavo_AgentTypeCalsavo", New System.Data.DataColumn() {Me.tableAgentTypeCalsavo.qAgentTypeColumn}, New System.Data.DataColumn() {Me.tableAgentCalsavo.qAgentTypeColumn}, false)
        ' AgentTypeCalsavo.qAgentType is the parent column of this relation only.
        Me.Relations.Add(Me.relationFK_AgentCalsavo_AgentTypeCalsavo)
        Me.relationFK_AgentTrailerHst_AgentCalsavo = New System.Data.DataRelation("FK_AgentTrailerHst_AgentCalsavo", New System.Data.DataColumn() {Me.tableAgentUpline.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableAgentTrailerHst.qAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_AgentTrailerHst_AgentCalsavo)
        Me.relationFK_AgentTrailerHst_AgentCalsavo1 = New System.Data.DataRelation("FK_AgentTrailerHst_AgentCalsavo1", New System.Data.DataColumn() {Me.tableAgentCalsavo.qAgentCodeColumn}, New System.Data.DataColumn() {Me.tableAgentTrailerHst.qAgentCodeColumn}, false)
        ' This Add completes the schema. Ten of the tables take part in no relation and are
        ' reached only through their own fields.
        Me.Relations.Add(Me.relationFK_AgentTrailerHst_AgentCalsavo1)
    End Sub
    
    ''' <summary>
    ''' Follows the ShouldSerialize naming convention that design-time serializers look up for a
    ''' property named AgentOverrideHistory. Returning False means they never persist that property
    ''' as a separate value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAgentOverrideHistory() As Boolean
        Return false
    End Function
    
End Class
End Namespace
