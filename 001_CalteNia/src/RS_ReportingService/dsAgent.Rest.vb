' Rest of the generated typed dataset dsAgent (namespace RS_ReportingService): the tables, rows and
' members that its other pieces refer to but no piece declares. Columns as the pieces and their
' callers use them.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Xml.Schema

Namespace RS_ReportingService

    Partial Public Class dsAgent

        Private tableMasterAgentCalsavo As MasterAgentCalsavoDataTable
        Private tableAgentAUMHst As AgentAUMHstDataTable
        Private tableMasterAgentHst As MasterAgentHstDataTable
        Private tableAgentOverrideHistory As AgentOverrideHistoryDataTable
        Private tablesp_GetAgentAccountHistory As sp_GetAgentAccountHistoryDataTable
        Private tableAgentUpline As AgentUplineDataTable
        Private tableCommRelationshipCalsavo As CommRelationshipCalsavoDataTable
        Private tableAgentRankingDetails As AgentRankingDetailsDataTable
        Private tableMasterAgentOvrrate As MasterAgentOvrrateDataTable
        Private tableCommChartCalsavo As CommChartCalsavoDataTable
        Private tablev_AgentAccountHst As v_AgentAccountHstDataTable
        Private tablev_AgentOverrideHistory As v_AgentOverrideHistoryDataTable
        Private tablesp_GenerateAgentOverridingHst As sp_GenerateAgentOverridingHstDataTable
        Private tablesp_GenerateAgentTrailerHist As sp_GenerateAgentTrailerHistDataTable
        Private tablesp_GetAgentCommissions As sp_GetAgentCommissionsDataTable
        Private tablesp_GenerateAgentAUM As sp_GenerateAgentAUMDataTable
        Private tableAgentGroupCalsavo As AgentGroupCalsavoDataTable
        Private tableAgentAccountHst As AgentAccountHstDataTable
        Private tableAgentComCategoryCalsavo As AgentComCategoryCalsavoDataTable
        Private tableAgentFundTrailerCalsavo As AgentFundTrailerCalsavoDataTable
        Private tableAgentGroupAssignCalsavo As AgentGroupAssignCalsavoDataTable
        Private tableAgentTypeCalsavo As AgentTypeCalsavoDataTable
        Private tableAttributeCalsavo As AttributeCalsavoDataTable
        Private tableAgentCalsavo As AgentCalsavoDataTable
        Private tableAgentTrailerHst As AgentTrailerHstDataTable
        ''' <summary>
        ''' Each relation field holds its own DataRelation object. Where names differ only by a
        ''' suffix such as 1, 11 or 12, they are separate fields, so code that reads one must name
        ''' the exact field it needs. The lines in this class do not assign any of them.
        ''' </summary>
        Private _relationFK__AgentAccountHst_AgentCalsavo As DataRelation
        Private _relationFK__AgentAccountHst_AgentCalsavo1 As DataRelation
        Private relationFK_AgentAUMHst_AgentCalsavo As DataRelation
        Private relationFK_AgentAUMHst_AgentCalsavo1 As DataRelation
        Private relationFK_AgentCalsavo_AgentComCategoryCalsavo As DataRelation
        Private relationFK_AgentCalsavo_AgentComCategoryCalsavo1 As DataRelation
        Private relationFK_AgentCalsavo_AgentTypeCalsavo As DataRelation
        Private relationFK_AgentFundTrailerCalsavo_AgentGroupCalsavo As DataRelation
        Private relationFK_AgentGroupAssignCalsavo_AgentGroupAssignCalsavo As DataRelation
        Private relationFK_AgentOverrideHistory_AgentCalsavo As DataRelation
        Private relationFK_AgentOverrideHistory_AgentCalsavo1 As DataRelation
        Private relationFK_AgentTrailerHst_AgentCalsavo As DataRelation
        Private relationFK_AgentTrailerHst_AgentCalsavo1 As DataRelation
        Private relationFK_CommChartCalsavo_AgentComCategoryCalsavo As DataRelation
        Private relationFK_CommRelationshipCalsavo_AgentComCategoryCalsavo As DataRelation
        Private relationFK_MasterAgentCalsavo_AgentCalsavo As DataRelation
        Private relationFK_MasterAgentCalsavo_AgentCalsavo1 As DataRelation
        Private relationFK_MasterAgentCalsavo_AgentCalsavo11 As DataRelation
        Private relationFK_MasterAgentCalsavo_AgentCalsavo12 As DataRelation
        Private relationFK_MasterAgentHst_AgentCalsavo As DataRelation
        Private relationFK_MasterAgentHst_AgentCalsavo1 As DataRelation
        Private relationFK_MasterAgentHst_AgentCalsavo11 As DataRelation
        Private relationFK_MasterAgentHst_AgentCalsavo12 As DataRelation

        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit. Work that the DataSet defers while
        ''' initializing is therefore applied once, when EndInit finishes. If this order changes,
        ''' schema work done in InitClass could be handled outside the initialization bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Browsable(False) keeps the table out of a designer's property grid.
        ''' DesignerSerializationVisibility.Content makes the designer serializer write the table's
        ''' contents rather than assign the property. Every table property below carries the same
        ''' pair of attributes.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property MasterAgentCalsavo() As MasterAgentCalsavoDataTable
            Get
                ' The getter returns the stored field itself, not a copy, so rows added through
                ' this reference land in the dataset's own table. It never creates a table on
                ' demand, so if the field is Nothing, so is the result.
                Return Me.tableMasterAgentCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentAUMHst() As AgentAUMHstDataTable
            Get
                ' Rows of this table are AgentAUMHstRow objects. Each one caches its owner as an
                ' AgentAUMHstDataTable when it is built, and change notifications about such rows
                ' are described by the AgentAUMHstRowChangeEvent class further down.
                Return Me.tableAgentAUMHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property MasterAgentHst() As MasterAgentHstDataTable
            Get
                ' Handlers for the typed MasterAgentHstRowChanged, Changing, Deleted and Deleting
                ' events attach to the instance returned here. Its overrides raise those events
                ' only after the base DataTable has raised its own untyped ones.
                Return Me.tableMasterAgentHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentOverrideHistory() As AgentOverrideHistoryDataTable
            Get
                ' The table returned here names its code column qAgentcode, with a lower-case c,
                ' and also carries a CloseDate column that has no field. Code that looks columns
                ' up by name must use these spellings as they stand.
                Return Me.tableAgentOverrideHistory
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetAgentAccountHistory() As sp_GetAgentAccountHistoryDataTable
            Get
                ' This table's constructor sets only its name and adds no columns. Whatever
                ' columns it has when read come from whatever loaded it, so callers should not
                ' assume a fixed shape.
                Return Me.tablesp_GetAgentAccountHistory
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentUpline() As AgentUplineDataTable
            Get
                ' The table behind this property holds qAgentCode and qAgentComCategory pairs. It
                ' declares no key and no unique constraint, so the same pair may appear in more
                ' than one row.
                Return Me.tableAgentUpline
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property CommRelationshipCalsavo() As CommRelationshipCalsavoDataTable
            Get
                ' Its table is keyed on qAgentComCategory, MasterRank and SubRank together. Adding
                ' a row whose three values match an existing row is rejected while constraints are
                ' enforced.
                Return Me.tableCommRelationshipCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentRankingDetails() As AgentRankingDetailsDataTable
            Get
                ' As with the other tables built by a name-only constructor, this one has no
                ' columns until something adds them. Its InitVars does nothing, so no column
                ' fields need refreshing after a clone or reload.
                Return Me.tableAgentRankingDetails
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property MasterAgentOvrrate() As MasterAgentOvrrateDataTable
            Get
                ' This table is built with a name and no columns, and it exposes no column
                ' properties. Callers reach any loaded columns only through the DataTable Columns
                ' collection, by name or ordinal.
                Return Me.tableMasterAgentOvrrate
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property CommChartCalsavo() As CommChartCalsavoDataTable
            Get
                ' The table returned here defines a single qAgentComCategory column with no key.
                ' Several rows may carry the same category value.
                Return Me.tableCommChartCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AgentAccountHst() As v_AgentAccountHstDataTable
            Get
                ' The view table returned here names its code column AgentCode, without the q
                ' prefix that the other agent tables use. Its column field has no public accessor.
                Return Me.tablev_AgentAccountHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AgentOverrideHistory() As v_AgentOverrideHistoryDataTable
            Get
                ' The column in this table is spelled Agentcode. It is bound only through a
                ' private field, with no public column property.
                Return Me.tablev_AgentOverrideHistory
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenerateAgentOverridingHst() As sp_GenerateAgentOverridingHstDataTable
            Get
                ' This result table starts empty of columns, like the other sp_ tables. Its row
                ' class only caches its owning table, so column values are read through the
                ' untyped DataRow indexer.
                Return Me.tablesp_GenerateAgentOverridingHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenerateAgentTrailerHist() As sp_GenerateAgentTrailerHistDataTable
            Get
                ' The table here has a name but no columns at construction. The columns present
                ' after loading decide what a row can hold.
                Return Me.tablesp_GenerateAgentTrailerHist
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetAgentCommissions() As sp_GetAgentCommissionsDataTable
            Get
                ' Like the other name-only tables, this one adds no constraints, so duplicate rows
                ' are accepted whatever they contain.
                Return Me.tablesp_GetAgentCommissions
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenerateAgentAUM() As sp_GenerateAgentAUMDataTable
            Get
                ' This table is constructed with its name alone. Its InitVars is empty, so cloning
                ' or reloading it leaves no cached column fields to refresh.
                Return Me.tablesp_GenerateAgentAUM
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentGroupCalsavo() As AgentGroupCalsavoDataTable
            Get
                ' Its table is keyed by qAgentGroupCode alone. Rows in AgentFundTrailerCalsavo and
                ' AgentGroupAssignCalsavo carry the same column name alongside their own columns.
                Return Me.tableAgentGroupCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentAccountHst() As AgentAccountHstDataTable
            Get
                ' Its table has a composite key on closeDate and qAgentCode. One agent may
                ' therefore have many rows, one per close date, but never two rows with the same
                ' close date.
                Return Me.tableAgentAccountHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentComCategoryCalsavo() As AgentComCategoryCalsavoDataTable
            Get
                ' Its table is keyed by qAgentComCategory. AgentCalsavo, AgentUpline,
                ' CommChartCalsavo and CommRelationshipCalsavo each carry a column with that same
                ' name.
                Return Me.tableAgentComCategoryCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentFundTrailerCalsavo() As AgentFundTrailerCalsavoDataTable
            Get
                ' Its table is keyed on qAgentGroupCode plus qFundCode. Each group and fund pair
                ' holds one row with TrailerRate1 and TrailerRate2.
                Return Me.tableAgentFundTrailerCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentGroupAssignCalsavo() As AgentGroupAssignCalsavoDataTable
            Get
                ' Its table pairs qAgentGroupCode with qAgentCode under a composite key. An agent
                ' may belong to several groups, but only once per group.
                Return Me.tableAgentGroupAssignCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentTypeCalsavo() As AgentTypeCalsavoDataTable
            Get
                ' Its table is keyed by qAgentType. AgentCalsavo also defines a qAgentType column.
                Return Me.tableAgentTypeCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AttributeCalsavo() As AttributeCalsavoDataTable
            Get
                ' The table returned here gets its name and nothing else at construction. With no
                ' column fields to bind, its InitVars is empty.
                Return Me.tableAttributeCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentCalsavo() As AgentCalsavoDataTable
            Get
                ' Its table is keyed by qAgentCode, which is the only column that must be
                ' non-null. Its other columns accept DBNull.
                Return Me.tableAgentCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentTrailerHst() As AgentTrailerHstDataTable
            Get
                ' This table adds qAgentCode, CloseDate, qFundCode and qAccountCode in that order.
                ' Only qAgentCode is cached in a field, and none of the four forms a key.
                Return Me.tableAgentTrailerHst
            End Get
        End Property

        ''' <summary>
        ''' Typed handler signature for AgentAUMHst row events. The handler receives the row already
        ''' cast to AgentAUMHstRow, together with the DataRowAction that triggered the event.
        ''' </summary>
        Public Delegate Sub AgentAUMHstRowChangeEventHandler(ByVal sender As Object, ByVal e As AgentAUMHstRowChangeEvent)

        ''' <summary>
        ''' Signature for the four typed MasterAgentHst events that MasterAgentHstDataTable raises
        ''' from its row-change overrides. It lets handlers read a MasterAgentHstRow without casting
        ''' e.Row themselves.
        ''' </summary>
        Public Delegate Sub MasterAgentHstRowChangeEventHandler(ByVal sender As Object, ByVal e As MasterAgentHstRowChangeEvent)

        Partial Public Class MasterAgentCalsavoDataTable

            ''' <summary>
            ''' These cached column references are filled by InitClass at construction and refreshed
            ''' by InitVars after a clone. The column properties return them without any name
            ''' lookup.
            ''' </summary>
            Private columnqAgentCode As DataColumn
            Private columnqSubAgentCode As DataColumn

            ''' <summary>
            ''' TableName is set before InitClass so that the columns are added to a table that
            ''' already has its final name. BeginInit and EndInit bracket InitClass so the table is
            ''' initialized as one unit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "MasterAgentCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' This constructor hands the new table and the source table to
            ''' TypedDataSetSupport.CopyTableSettings. It does not itself call InitClass or
            ''' InitVars.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' This property returns whichever column InitClass or InitVars last stored in the
            ''' field. If the table was built another way and the field was never bound, it returns
            ''' Nothing.
            ''' </summary>
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property

            Public ReadOnly Property qSubAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqSubAgentCode
                End Get
            End Property

            ''' <summary>
            ''' The index is zero-based and passed straight to the Rows collection, which throws
            ''' IndexOutOfRangeException outside 0 to Count minus 1. The cast holds for rows created
            ''' through this table's NewRowFromBuilder.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As MasterAgentCalsavoRow
                Get
                    Return CType(Me.Rows(index),MasterAgentCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' DataTable.Clone copies the schema but no rows, creating the new object through
            ''' CreateInstance. InitVars then rebinds the clone's column fields by name, so they
            ''' refer to columns in the clone's own Columns collection.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As MasterAgentCalsavoDataTable = CType(MyBase.Clone,MasterAgentCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' DataTable.Clone and Copy call this to make the new table. Returning the typed class
            ''' keeps clones and copies typed, so the cast in Clone succeeds.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New MasterAgentCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Each column is looked up by name, and the name indexer yields Nothing for a missing
            ''' column. If a loaded table lacks qSubAgentCode, for example, qSubAgentCodeColumn
            ''' returns Nothing and no error is raised here.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqSubAgentCode = MyBase.Columns("qSubAgentCode")
            End Sub

            ''' <summary>
            ''' Columns are added in order, so qAgentCode sits at ordinal 0 and qSubAgentCode at
            ''' ordinal 1. Adding a name that already exists throws DuplicateNameException, so this
            ''' method must run only once on a table.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                Me.columnqSubAgentCode = MyBase.Columns.Add("qSubAgentCode", GetType(String))
            End Sub

            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder, so the result is already a
            ''' MasterAgentCalsavoRow. The row stays detached until it is passed to Rows.Add, and
            ''' only then is it counted or checked against constraints.
            ''' </summary>
            Public Function NewMasterAgentCalsavoRow() As MasterAgentCalsavoRow
                Return CType(Me.NewRow,MasterAgentCalsavoRow)
            End Function

            ''' <summary>
            ''' The DataTable calls this whenever it needs a row object. Building the typed class
            ''' here makes every row created by this table a MasterAgentCalsavoRow, which the casts
            ''' in Item and NewMasterAgentCalsavoRow rely on.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New MasterAgentCalsavoRow(builder)
            End Function

            ''' <summary>
            ''' This reports the row class to the base DataTable, and it must name the same class
            ''' that NewRowFromBuilder creates. If the two disagree, base code that builds row
            ''' arrays of this type would mismatch the actual rows.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(MasterAgentCalsavoRow)
            End Function
        End Class

        Partial Public Class MasterAgentCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' The owning table is cached in typed form when the row is built, so later access
            ''' needs no repeated cast of Me.Table.
            ''' </summary>
            Private tableMasterAgentCalsavo As MasterAgentCalsavoDataTable

            ''' <summary>
            ''' The builder ties the row to the table that asked for it, so Me.Table already refers
            ''' to that table when the cast runs. A row built by another table type would fail the
            ''' cast.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableMasterAgentCalsavo = CType(Me.Table,MasterAgentCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AgentAUMHstRow
            Inherits DataRow

            ''' <summary>
            ''' This holds the row's owning table as an AgentAUMHstDataTable, captured once when the
            ''' builder creates the row.
            ''' </summary>
            Private tableAgentAUMHst As AgentAUMHstDataTable

            ''' <summary>
            ''' The cast assumes the row is built by an AgentAUMHstDataTable. That holds when the
            ''' row comes through the NewRowFromBuilder override of that table.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentAUMHst = CType(Me.Table,AgentAUMHstDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Event arguments for the AgentAUMHstRowChangeEventHandler delegate. They carry the typed
        ''' row and the DataRowAction; both are fixed at construction and exposed read-only.
        ''' </summary>
        Public Class AgentAUMHstRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As AgentAUMHstRow
            Private eventAction As DataRowAction

            ''' <summary>
            ''' Both values are stored as given and never changed afterwards. A handler reading Row
            ''' or Action therefore sees exactly what the raising code passed in.
            ''' </summary>
            Public Sub New(ByVal row As AgentAUMHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            ''' <summary>
            ''' The row instance is returned exactly as stored, so edits made through it affect that
            ''' row in its table.
            ''' </summary>
            Public ReadOnly Property Row() As AgentAUMHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            ''' <summary>
            ''' The DataRowAction names the kind of change being reported, such as Add, Change or
            ''' Delete, as passed in by the code raising the event.
            ''' </summary>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        Partial Public Class MasterAgentHstDataTable

            ''' <summary>
            ''' These five columns are declared in this part. InitVars and InitClass also assign
            ''' further fields, from columnHistoryDate through columnlastKeyInDate, that belong to
            ''' the same partial class.
            ''' </summary>
            Private columnqLstLinkAgentCode As DataColumn
            Private columnAgentRank As DataColumn
            Private columnSubAgentRank As DataColumn
            Private columnLstLinkAgentRank As DataColumn
            Private columnOverrideRate As DataColumn

            ''' <summary>
            ''' Like the other DataTable-taking constructors, this one passes both tables to
            ''' TypedDataSetSupport.CopyTableSettings and calls neither InitClass nor InitVars
            ''' itself.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' The base constructor restores the table, columns included, from serialized data
            ''' without running InitClass. InitVars then binds the fields to the restored columns by
            ''' name, and any name absent from the stream leaves its field Nothing.
            ''' </summary>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

            ''' <summary>
            ''' This returns the field that InitClass or InitVars set. Because both assign it, it
            ''' points at this table's own column after construction, deserialization or cloning.
            ''' </summary>
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property

            ''' <summary>
            ''' The column behind this property is added third by InitClass, at ordinal 2, after
            ''' HistoryDate and qAgentCode.
            ''' </summary>
            Public ReadOnly Property qSubAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqSubAgentCode
                End Get
            End Property

            ''' <summary>
            ''' This casts the row at the given zero-based position to MasterAgentHstRow. An index
            ''' equal to Rows.Count or higher throws IndexOutOfRangeException from the Rows
            ''' collection.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As MasterAgentHstRow
                Get
                    Return CType(Me.Rows(index),MasterAgentHstRow)
                End Get
            End Property

            ''' <summary>
            ''' A clone carries the fourteen-column schema but no rows. InitVars rebinds all
            ''' fourteen fields so that none of them points at a column outside the clone.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As MasterAgentHstDataTable = CType(MyBase.Clone,MasterAgentHstDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' This calls this class's parameterless constructor, which lets the base Clone and
            ''' Copy produce a MasterAgentHstDataTable rather than a plain DataTable.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New MasterAgentHstDataTable()
            End Function

            ''' <summary>
            ''' All fourteen columns are looked up by exact name. Any that is missing, for instance
            ''' OverrideRate in a table loaded from other data, leaves its field Nothing, which
            ''' shows up only when a caller uses that column.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqSubAgentCode = MyBase.Columns("qSubAgentCode")
                Me.columnsaleComRate = MyBase.Columns("saleComRate")
                Me.columntrailerRate = MyBase.Columns("trailerRate")
                Me.columnstartDate = MyBase.Columns("startDate")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnlastKeyInDate = MyBase.Columns("lastKeyInDate")
                Me.columnqLstLinkAgentCode = MyBase.Columns("qLstLinkAgentCode")
                Me.columnAgentRank = MyBase.Columns("AgentRank")
                Me.columnSubAgentRank = MyBase.Columns("SubAgentRank")
                Me.columnLstLinkAgentRank = MyBase.Columns("LstLinkAgentRank")
                Me.columnOverrideRate = MyBase.Columns("OverrideRate")
            End Sub

            ''' <summary>
            ''' Column order sets the ordinals: HistoryDate is 0, qAgentCode 1, qSubAgentCode 2,
            ''' saleComRate 3, and so on up to OverrideRate at 13. Reordering these lines changes
            ''' positions that code reading by ordinal would depend on.
            ''' </summary>
            Private Sub InitClass()
                Me.columnHistoryDate = MyBase.Columns.Add("HistoryDate", GetType(Date))
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                Me.columnqSubAgentCode = MyBase.Columns.Add("qSubAgentCode", GetType(String))
                ' The rate columns saleComRate, trailerRate and, later, OverrideRate are Decimal,
                ' so values stored in them keep decimal precision rather than binary floating
                ' point.
                Me.columnsaleComRate = MyBase.Columns.Add("saleComRate", GetType(Decimal))
                Me.columntrailerRate = MyBase.Columns.Add("trailerRate", GetType(Decimal))
                Me.columnstartDate = MyBase.Columns.Add("startDate", GetType(Date))
                Me.columnStatus = MyBase.Columns.Add("Status", GetType(String))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                Me.columnlastKeyInDate = MyBase.Columns.Add("lastKeyInDate", GetType(Date))
                Me.columnqLstLinkAgentCode = MyBase.Columns.Add("qLstLinkAgentCode", GetType(String))
                ' The three rank columns are Integer, so assigning a non-numeric value to
                ' AgentRank, SubAgentRank or LstLinkAgentRank fails on conversion when the value
                ' is stored.
                Me.columnAgentRank = MyBase.Columns.Add("AgentRank", GetType(Integer))
                Me.columnSubAgentRank = MyBase.Columns.Add("SubAgentRank", GetType(Integer))
                Me.columnLstLinkAgentRank = MyBase.Columns.Add("LstLinkAgentRank", GetType(Integer))
                Me.columnOverrideRate = MyBase.Columns.Add("OverrideRate", GetType(Decimal))
            End Sub

            ''' <summary>
            ''' This returns a detached MasterAgentHstRow that already has all fourteen columns,
            ''' each holding its default value, until Rows.Add attaches it.
            ''' </summary>
            Public Function NewMasterAgentHstRow() As MasterAgentHstRow
                Return CType(Me.NewRow,MasterAgentHstRow)
            End Function

            ''' <summary>
            ''' Every row this table makes is a MasterAgentHstRow. The casts in Item,
            ''' NewMasterAgentHstRow and the row-event overrides depend on that.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New MasterAgentHstRow(builder)
            End Function

            ''' <summary>
            ''' This must stay in step with NewRowFromBuilder, since both name MasterAgentHstRow as
            ''' the row class of this table.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(MasterAgentHstRow)
            End Function

            ''' <summary>
            ''' The base call runs first, so plain RowChanged handlers fire before the typed one.
            ''' MasterAgentHstRowChangedEvent is the backing delegate field Visual Basic generates
            ''' for the event; checking it for Nothing skips building the typed arguments when no
            ''' handler is attached.
            ''' </summary>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.MasterAgentHstRowChangedEvent) Is Nothing) Then
                    ' e.Row is cast to MasterAgentHstRow, which holds because this table builds
                    ' only that row class. e.Action is passed through unchanged to the typed
                    ' arguments.
                    RaiseEvent MasterAgentHstRowChanged(Me, New MasterAgentHstRowChangeEvent(CType(e.Row,MasterAgentHstRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' This runs before the change is committed, and the base handlers fire first. An
            ''' exception thrown by any handler propagates out of the edit and stops the change from
            ''' being applied.
            ''' </summary>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.MasterAgentHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent MasterAgentHstRowChanging(Me, New MasterAgentHstRowChangeEvent(CType(e.Row,MasterAgentHstRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' The typed Deleted event follows the base RowDeleted event. By this point the row's
            ''' state is Deleted, so handlers should not read its current values.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.MasterAgentHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent MasterAgentHstRowDeleted(Me, New MasterAgentHstRowChangeEvent(CType(e.Row,MasterAgentHstRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' This fires before the deletion takes effect, after the base RowDeleting handlers. A
            ''' handler that throws here prevents the row from being deleted.
            ''' </summary>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.MasterAgentHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent MasterAgentHstRowDeleting(Me, New MasterAgentHstRowChangeEvent(CType(e.Row,MasterAgentHstRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove detaches the row from the table entirely rather than marking it Deleted.
            ''' A later DataAdapter update will therefore see no deletion for it; call the row's
            ''' Delete instead when the database row must also go.
            ''' </summary>
            Public Sub RemoveMasterAgentHstRow(ByVal row As MasterAgentHstRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Each call builds a fresh dsAgent, running its full constructor, and passes it, its
            ''' serializable schema and the class name MasterAgentHstDataTable to
            ''' TypedDataSetSupport.TypedTableSchema. The XmlSchemaComplexType that call returns is
            ''' returned as is.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim ds As dsAgent = New dsAgent()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "MasterAgentHstDataTable")
            End Function
        End Class

        Partial Public Class MasterAgentHstRow
            Inherits DataRow

            ''' <summary>
            ''' This is the owning table in typed form, captured once when the row is created.
            ''' </summary>
            Private tableMasterAgentHst As MasterAgentHstDataTable

            ''' <summary>
            ''' The row is always created through a MasterAgentHstDataTable's builder, so the cast
            ''' of Me.Table to that type succeeds.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableMasterAgentHst = CType(Me.Table,MasterAgentHstDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Arguments for the four typed MasterAgentHst events. Each instance is built fresh in an
        ''' OnRow override with the cast row and the action from the base event.
        ''' </summary>
        Public Class MasterAgentHstRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As MasterAgentHstRow
            Private eventAction As DataRowAction

            ''' <summary>
            ''' The row and action are captured once here, and the read-only properties below expose
            ''' them unchanged.
            ''' </summary>
            Public Sub New(ByVal row As MasterAgentHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            ''' <summary>
            ''' This is the same MasterAgentHstRow object the table passed in, so a Changing handler
            ''' that reads it sees the row being changed.
            ''' </summary>
            Public ReadOnly Property Row() As MasterAgentHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            ''' <summary>
            ''' This is the DataRowAction copied from the base DataRowChangeEventArgs, so it matches
            ''' what the untyped event reported.
            ''' </summary>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        Partial Public Class AgentOverrideHistoryDataTable
            Inherits TypedTableBase(Of AgentOverrideHistoryRow)

            ''' <summary>
            ''' This caches the qAgentcode column, the only one of the table's two columns that has
            ''' a field. CloseDate is reached through Columns by name.
            ''' </summary>
            Private columnqAgentcode As DataColumn

            ''' <summary>
            ''' The name is set first, then InitClass adds both columns inside the BeginInit and
            ''' EndInit bracket.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AgentOverrideHistory"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' As in the other tables, the source table goes to
            ''' TypedDataSetSupport.CopyTableSettings, and this constructor binds no column fields
            ''' itself.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' This returns the cached qAgentcode column. The name keeps its lower-case c, matching
            ''' the column name used in InitClass and InitVars.
            ''' </summary>
            Public ReadOnly Property qAgentcodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentcode
                End Get
            End Property

            ''' <summary>
            ''' This wraps Rows(index) in a cast to AgentOverrideHistoryRow. A negative index or one
            ''' equal to or above Rows.Count throws from the Rows collection.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentOverrideHistoryRow
                Get
                    Return CType(Me.Rows(index),AgentOverrideHistoryRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone keeps both columns but no rows. InitVars rebinds only qAgentcode, since
            ''' CloseDate has no field to refresh.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AgentOverrideHistoryDataTable = CType(MyBase.Clone,AgentOverrideHistoryDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Creating the typed class here keeps Clone and Copy results castable to
            ''' AgentOverrideHistoryDataTable.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentOverrideHistoryDataTable()
            End Function

            ''' <summary>
            ''' Only qAgentcode is rebound. CloseDate needs no binding because nothing in this class
            ''' caches it.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAgentcode = MyBase.Columns("qAgentcode")
            End Sub

            ''' <summary>
            ''' qAgentcode lands at ordinal 0 and CloseDate at 1. CloseDate is added without keeping
            ''' the returned column, so it is reached only through Columns.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentcode = MyBase.Columns.Add("qAgentcode", GetType(String))
                MyBase.Columns.Add("CloseDate", GetType(Date))
            End Sub

            ''' <summary>
            ''' The returned row is detached. Its two values stay unchecked until Rows.Add attaches
            ''' it, and this table has no key or non-null rule to enforce even then.
            ''' </summary>
            Public Function NewAgentOverrideHistoryRow() As AgentOverrideHistoryRow
                Return CType(Me.NewRow,AgentOverrideHistoryRow)
            End Function

            ''' <summary>
            ''' This builds the typed row class, so every row in this table can be cast to
            ''' AgentOverrideHistoryRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentOverrideHistoryRow(builder)
            End Function

            ''' <summary>
            ''' This agrees with NewRowFromBuilder on AgentOverrideHistoryRow as the table's row
            ''' class.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentOverrideHistoryRow)
            End Function
        End Class

        Partial Public Class AgentOverrideHistoryRow
            Inherits DataRow

            ''' <summary>
            ''' This keeps the owning table as an AgentOverrideHistoryDataTable from the moment the
            ''' row is built.
            ''' </summary>
            Private tableAgentOverrideHistory As AgentOverrideHistoryDataTable

            ''' <summary>
            ''' The row builder belongs to the table that creates the row, so Me.Table is that
            ''' AgentOverrideHistoryDataTable when the cast runs.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentOverrideHistory = CType(Me.Table,AgentOverrideHistoryDataTable)
            End Sub
        End Class

        Partial Public Class sp_GetAgentAccountHistoryDataTable
            Inherits TypedTableBase(Of sp_GetAgentAccountHistoryRow)

            ''' <summary>
            ''' Only the name is set. With no InitClass call the table has zero columns until
            ''' something loads or adds them, for example a DataAdapter fill, which by default adds
            ''' result columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetAgentAccountHistory"
            End Sub

            ''' <summary>
            ''' This shares the CopyTableSettings path with the other tables. With no column fields
            ''' in this class, nothing needs rebinding afterwards.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' The zero-based index goes to Rows, and the row is cast to
            ''' sp_GetAgentAccountHistoryRow. An out-of-range index throws IndexOutOfRangeException.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetAgentAccountHistoryRow
                Get
                    Return CType(Me.Rows(index),sp_GetAgentAccountHistoryRow)
                End Get
            End Property

            ''' <summary>
            ''' This is left empty because the class caches no columns. It keeps the same InitVars
            ''' member the other tables have.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Rows built here are sp_GetAgentAccountHistoryRow objects, which makes the cast in
            ''' Item valid for every row this table creates.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetAgentAccountHistoryRow(builder)
            End Function

            ''' <summary>
            ''' This names the same row class that NewRowFromBuilder builds, keeping the two
            ''' consistent.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetAgentAccountHistoryRow)
            End Function
        End Class

        Partial Public Class sp_GetAgentAccountHistoryRow
            Inherits DataRow

            ''' <summary>
            ''' This is the owning table cached in its typed form when the row is created.
            ''' </summary>
            Private tablesp_GetAgentAccountHistory As sp_GetAgentAccountHistoryDataTable

            ''' <summary>
            ''' The cast succeeds because the builder comes from an
            ''' sp_GetAgentAccountHistoryDataTable.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GetAgentAccountHistory = CType(Me.Table,sp_GetAgentAccountHistoryDataTable)
            End Sub
        End Class

        Partial Public Class AgentUplineDataTable
            Inherits TypedTableBase(Of AgentUplineRow)

            ''' <summary>
            ''' Both columns of this table are cached here and exposed through the two column
            ''' properties.
            ''' </summary>
            Private columnqAgentCode As DataColumn
            Private columnqAgentComCategory As DataColumn

            ''' <summary>
            ''' The table name is set first, then InitClass adds the two columns within the
            ''' initialization bracket.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AgentUpline"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' This is the DataTable-taking constructor. Binding the column fields is left to other
            ''' calls, because it runs neither InitClass nor InitVars.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' This returns the qAgentCode column, which sits at ordinal 0 after InitClass.
            ''' </summary>
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property

            ''' <summary>
            ''' This returns the qAgentComCategory column at ordinal 1. AgentComCategoryCalsavo is
            ''' keyed on a column with the same name.
            ''' </summary>
            Public ReadOnly Property qAgentComCategoryColumn() As DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property

            ''' <summary>
            ''' This casts the indexed row to AgentUplineRow. Indices run from 0 to Rows.Count minus
            ''' 1.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentUplineRow
                Get
                    Return CType(Me.Rows(index),AgentUplineRow)
                End Get
            End Property

            ''' <summary>
            ''' The cloned schema carries both columns and no rows. InitVars points the two fields
            ''' at the clone's own columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AgentUplineDataTable = CType(MyBase.Clone,AgentUplineDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Returning the typed class here is what lets the cast in Clone succeed.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentUplineDataTable()
            End Function

            ''' <summary>
            ''' Both lookups are by name. A reloaded table missing either column leaves the matching
            ''' field Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
            End Sub

            ''' <summary>
            ''' Two string columns are added and no constraint is set, so duplicate and null values
            ''' are both accepted.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                Me.columnqAgentComCategory = MyBase.Columns.Add("qAgentComCategory", GetType(String))
            End Sub

            ''' <summary>
            ''' This returns a detached AgentUplineRow. The caller must call Rows.Add before the row
            ''' counts as part of the table.
            ''' </summary>
            Public Function NewAgentUplineRow() As AgentUplineRow
                Return CType(Me.NewRow,AgentUplineRow)
            End Function

            ''' <summary>
            ''' Every row this table builds is an AgentUplineRow, so Item's cast holds for those
            ''' rows.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentUplineRow(builder)
            End Function

            ''' <summary>
            ''' This must match NewRowFromBuilder, and both name AgentUplineRow.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentUplineRow)
            End Function
        End Class

        Partial Public Class AgentUplineRow
            Inherits DataRow

            ''' <summary>
            ''' The owning AgentUpline table is cached here when the row is built.
            ''' </summary>
            Private tableAgentUpline As AgentUplineDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentUpline = CType(Me.Table,AgentUplineDataTable)
            End Sub
        End Class

        Partial Public Class CommRelationshipCalsavoDataTable
            Inherits TypedTableBase(Of CommRelationshipCalsavoRow)

            ''' <summary>
            ''' Only qAgentComCategory has a public column property. MasterRank, SubRank and OvrRate
            ''' are cached privately.
            ''' </summary>
            Private columnqAgentComCategory As DataColumn
            Private columnMasterRank As DataColumn
            Private columnSubRank As DataColumn
            Private columnOvrRate As DataColumn

            ''' <summary>
            ''' Setting the name and then running InitClass inside BeginInit and EndInit also
            ''' installs the three-column key.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "CommRelationshipCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' This returns the category column, the first of the three key columns.
            ''' </summary>
            Public ReadOnly Property qAgentComCategoryColumn() As DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As CommRelationshipCalsavoRow
                Get
                    Return CType(Me.Rows(index),CommRelationshipCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' DataTable.Clone carries the columns and, with them, the unique key. InitVars then
            ''' rebinds all four fields to the clone's columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As CommRelationshipCalsavoDataTable = CType(MyBase.Clone,CommRelationshipCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New CommRelationshipCalsavoDataTable()
            End Function

            ''' <summary>
            ''' All four columns are bound by name. The key itself is not touched here; it comes
            ''' with the schema.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnMasterRank = MyBase.Columns("MasterRank")
                Me.columnSubRank = MyBase.Columns("SubRank")
                Me.columnOvrRate = MyBase.Columns("OvrRate")
            End Sub

            ''' <summary>
            ''' The ordinals are qAgentComCategory 0, MasterRank 1, SubRank 2 and OvrRate 3. OvrRate
            ''' is Decimal and the ranks are Integer.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentComCategory = MyBase.Columns.Add("qAgentComCategory", GetType(String))
                Me.columnMasterRank = MyBase.Columns.Add("MasterRank", GetType(Integer))
                Me.columnSubRank = MyBase.Columns.Add("SubRank", GetType(Integer))
                Me.columnOvrRate = MyBase.Columns.Add("OvrRate", GetType(Decimal))
                ' The True argument makes this the table's primary key. With constraints enforced,
                ' rows ("A",2,1) and ("A",1,2) can coexist, but a second ("A",2,1) raises a
                ' ConstraintException. Rows.Find also works on these three columns.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentComCategory, Me.columnMasterRank, Me.columnSubRank}, true))
                ' None of the three key columns may hold DBNull, so a row missing any of them is
                ' rejected when added. OvrRate is the only column here that accepts DBNull.
                Me.columnqAgentComCategory.AllowDBNull = false
                Me.columnMasterRank.AllowDBNull = false
                Me.columnSubRank.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Set all three key columns before Rows.Add, since adding checks both the non-null
            ''' rules and the unique key.
            ''' </summary>
            Public Function NewCommRelationshipCalsavoRow() As CommRelationshipCalsavoRow
                Return CType(Me.NewRow,CommRelationshipCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New CommRelationshipCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(CommRelationshipCalsavoRow)
            End Function
        End Class

        Partial Public Class CommRelationshipCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' The owning CommRelationshipCalsavo table is kept in typed form from the moment the
            ''' row is built.
            ''' </summary>
            Private tableCommRelationshipCalsavo As CommRelationshipCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableCommRelationshipCalsavo = CType(Me.Table,CommRelationshipCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AgentRankingDetailsDataTable
            Inherits TypedTableBase(Of AgentRankingDetailsRow)

            ''' <summary>
            ''' Only the name is set and no columns exist. The table's shape comes entirely from
            ''' whatever fills it later.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AgentRankingDetails"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentRankingDetailsRow
                Get
                    Return CType(Me.Rows(index),AgentRankingDetailsRow)
                End Get
            End Property

            ''' <summary>
            ''' This is empty because no column fields are cached here, so there is nothing to
            ''' rebind.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Rows are built as AgentRankingDetailsRow, which keeps the Item cast valid.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentRankingDetailsRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentRankingDetailsRow)
            End Function
        End Class

        Partial Public Class AgentRankingDetailsRow
            Inherits DataRow

            Private tableAgentRankingDetails As AgentRankingDetailsDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentRankingDetails = CType(Me.Table,AgentRankingDetailsDataTable)
            End Sub
        End Class

        Partial Public Class MasterAgentOvrrateDataTable
            Inherits TypedTableBase(Of MasterAgentOvrrateRow)

            ''' <summary>
            ''' The table gets its name but no columns and no key, so any rows loaded into it are
            ''' accepted as they come.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "MasterAgentOvrrate"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As MasterAgentOvrrateRow
                Get
                    Return CType(Me.Rows(index),MasterAgentOvrrateRow)
                End Get
            End Property

            ''' <summary>
            ''' Nothing is bound here, because this class keeps no column fields.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New MasterAgentOvrrateRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(MasterAgentOvrrateRow)
            End Function
        End Class

        Partial Public Class MasterAgentOvrrateRow
            Inherits DataRow

            Private tableMasterAgentOvrrate As MasterAgentOvrrateDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableMasterAgentOvrrate = CType(Me.Table,MasterAgentOvrrateDataTable)
            End Sub
        End Class

        Partial Public Class CommChartCalsavoDataTable
            Inherits TypedTableBase(Of CommChartCalsavoRow)

            ''' <summary>
            ''' This caches the single column of this table and is returned by
            ''' qAgentComCategoryColumn.
            ''' </summary>
            Private columnqAgentComCategory As DataColumn

            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit after the name is set, and adds one
            ''' string column.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "CommChartCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qAgentComCategoryColumn() As DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As CommChartCalsavoRow
                Get
                    Return CType(Me.Rows(index),CommChartCalsavoRow)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
                Dim cln As CommChartCalsavoDataTable = CType(MyBase.Clone,CommChartCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New CommChartCalsavoDataTable()
            End Function

            Friend Sub InitVars()
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
            End Sub

            Private Sub InitClass()
                ' This is the only column, at ordinal 0. There is no key, so categories may repeat
                ' and may be null.
                Me.columnqAgentComCategory = MyBase.Columns.Add("qAgentComCategory", GetType(String))
            End Sub

            ''' <summary>
            ''' This returns a detached CommChartCalsavoRow with one column. It joins the table only
            ''' through Rows.Add.
            ''' </summary>
            Public Function NewCommChartCalsavoRow() As CommChartCalsavoRow
                Return CType(Me.NewRow,CommChartCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New CommChartCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(CommChartCalsavoRow)
            End Function
        End Class

        Partial Public Class CommChartCalsavoRow
            Inherits DataRow

            Private tableCommChartCalsavo As CommChartCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableCommChartCalsavo = CType(Me.Table,CommChartCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class v_AgentAccountHstDataTable
            Inherits TypedTableBase(Of v_AgentAccountHstRow)

            ''' <summary>
            ''' This caches the AgentCode column, which has no public property, so outside code
            ''' reaches it only through Columns.
            ''' </summary>
            Private columnAgentCode As DataColumn

            Public Sub New()
                MyBase.New
                Me.TableName = "v_AgentAccountHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' This returns the row at a zero-based index, cast to v_AgentAccountHstRow.
            ''' Out-of-range indices throw from Rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As v_AgentAccountHstRow
                Get
                    Return CType(Me.Rows(index),v_AgentAccountHstRow)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
                Dim cln As v_AgentAccountHstDataTable = CType(MyBase.Clone,v_AgentAccountHstDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New v_AgentAccountHstDataTable()
            End Function

            ''' <summary>
            ''' This rebinds the AgentCode field by name after a clone. The name has no q prefix,
            ''' unlike AgentAccountHst's qAgentCode.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnAgentCode = MyBase.Columns("AgentCode")
            End Sub

            Private Sub InitClass()
                ' The single string column sits at ordinal 0, with no key or non-null rule.
                Me.columnAgentCode = MyBase.Columns.Add("AgentCode", GetType(String))
            End Sub

            Public Function Newv_AgentAccountHstRow() As v_AgentAccountHstRow
                Return CType(Me.NewRow,v_AgentAccountHstRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_AgentAccountHstRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_AgentAccountHstRow)
            End Function
        End Class

        Partial Public Class v_AgentAccountHstRow
            Inherits DataRow

            Private tablev_AgentAccountHst As v_AgentAccountHstDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablev_AgentAccountHst = CType(Me.Table,v_AgentAccountHstDataTable)
            End Sub
        End Class

        Partial Public Class v_AgentOverrideHistoryDataTable
            Inherits TypedTableBase(Of v_AgentOverrideHistoryRow)

            ''' <summary>
            ''' This caches the Agentcode column, spelled with a lower-case c. No public property
            ''' exposes it.
            ''' </summary>
            Private columnAgentcode As DataColumn

            Public Sub New()
                MyBase.New
                Me.TableName = "v_AgentOverrideHistory"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As v_AgentOverrideHistoryRow
                Get
                    Return CType(Me.Rows(index),v_AgentOverrideHistoryRow)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
                Dim cln As v_AgentOverrideHistoryDataTable = CType(MyBase.Clone,v_AgentOverrideHistoryDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New v_AgentOverrideHistoryDataTable()
            End Function

            Friend Sub InitVars()
                ' The lookup uses the exact spelling Agentcode. A loaded table whose column is
                ' named differently leaves this field Nothing.
                Me.columnAgentcode = MyBase.Columns("Agentcode")
            End Sub

            Private Sub InitClass()
                ' This adds the only column at ordinal 0, a nullable string with no uniqueness
                ' rule.
                Me.columnAgentcode = MyBase.Columns.Add("Agentcode", GetType(String))
            End Sub

            Public Function Newv_AgentOverrideHistoryRow() As v_AgentOverrideHistoryRow
                Return CType(Me.NewRow,v_AgentOverrideHistoryRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_AgentOverrideHistoryRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_AgentOverrideHistoryRow)
            End Function
        End Class

        Partial Public Class v_AgentOverrideHistoryRow
            Inherits DataRow

            Private tablev_AgentOverrideHistory As v_AgentOverrideHistoryDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablev_AgentOverrideHistory = CType(Me.Table,v_AgentOverrideHistoryDataTable)
            End Sub
        End Class

        Partial Public Class sp_GenerateAgentOverridingHstDataTable
            Inherits TypedTableBase(Of sp_GenerateAgentOverridingHstRow)

            ''' <summary>
            ''' Only the table name is set. The columns depend on what is loaded, since this class
            ''' adds none.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenerateAgentOverridingHst"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GenerateAgentOverridingHstRow
                Get
                    Return CType(Me.Rows(index),sp_GenerateAgentOverridingHstRow)
                End Get
            End Property

            ''' <summary>
            ''' This is kept empty because the class has no column fields.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GenerateAgentOverridingHstRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GenerateAgentOverridingHstRow)
            End Function
        End Class

        Partial Public Class sp_GenerateAgentOverridingHstRow
            Inherits DataRow

            Private tablesp_GenerateAgentOverridingHst As sp_GenerateAgentOverridingHstDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GenerateAgentOverridingHst = CType(Me.Table,sp_GenerateAgentOverridingHstDataTable)
            End Sub
        End Class

        Partial Public Class sp_GenerateAgentTrailerHistDataTable
            Inherits TypedTableBase(Of sp_GenerateAgentTrailerHistRow)

            ''' <summary>
            ''' This creates the table with its name alone, with no columns and no constraints.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenerateAgentTrailerHist"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GenerateAgentTrailerHistRow
                Get
                    Return CType(Me.Rows(index),sp_GenerateAgentTrailerHistRow)
                End Get
            End Property

            ''' <summary>
            ''' With no cached columns there is nothing to rebind, so this does nothing.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GenerateAgentTrailerHistRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GenerateAgentTrailerHistRow)
            End Function
        End Class

        Partial Public Class sp_GenerateAgentTrailerHistRow
            Inherits DataRow

            Private tablesp_GenerateAgentTrailerHist As sp_GenerateAgentTrailerHistDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GenerateAgentTrailerHist = CType(Me.Table,sp_GenerateAgentTrailerHistDataTable)
            End Sub
        End Class

        Partial Public Class sp_GetAgentCommissionsDataTable
            Inherits TypedTableBase(Of sp_GetAgentCommissionsRow)

            ''' <summary>
            ''' This table starts with a name and no schema. It exposes no column properties, so
            ''' values are read by column name or ordinal.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetAgentCommissions"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetAgentCommissionsRow
                Get
                    Return CType(Me.Rows(index),sp_GetAgentCommissionsRow)
                End Get
            End Property

            ''' <summary>
            ''' This is empty for the same reason as in the other name-only tables: no column fields
            ''' exist to refresh.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetAgentCommissionsRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetAgentCommissionsRow)
            End Function
        End Class

        Partial Public Class sp_GetAgentCommissionsRow
            Inherits DataRow

            Private tablesp_GetAgentCommissions As sp_GetAgentCommissionsDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GetAgentCommissions = CType(Me.Table,sp_GetAgentCommissionsDataTable)
            End Sub
        End Class

        Partial Public Class sp_GenerateAgentAUMDataTable
            Inherits TypedTableBase(Of sp_GenerateAgentAUMRow)

            ''' <summary>
            ''' The constructor sets the name only, so the columns come from whoever fills the
            ''' table.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenerateAgentAUM"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GenerateAgentAUMRow
                Get
                    Return CType(Me.Rows(index),sp_GenerateAgentAUMRow)
                End Get
            End Property

            ''' <summary>
            ''' No fields are bound, so cloning or reloading leaves nothing stale in this class.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GenerateAgentAUMRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GenerateAgentAUMRow)
            End Function
        End Class

        Partial Public Class sp_GenerateAgentAUMRow
            Inherits DataRow

            Private tablesp_GenerateAgentAUM As sp_GenerateAgentAUMDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GenerateAgentAUM = CType(Me.Table,sp_GenerateAgentAUMDataTable)
            End Sub
        End Class

        Partial Public Class AgentGroupCalsavoDataTable
            Inherits TypedTableBase(Of AgentGroupCalsavoRow)

            ''' <summary>
            ''' Two columns are cached: the key column qAgentGroupCode, which is exposed publicly,
            ''' and Description, which is not.
            ''' </summary>
            Private columnqAgentGroupCode As DataColumn
            Private columnDescription As DataColumn

            Public Sub New()
                MyBase.New
                Me.TableName = "AgentGroupCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qAgentGroupCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentGroupCode
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentGroupCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentGroupCalsavoRow)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
                Dim cln As AgentGroupCalsavoDataTable = CType(MyBase.Clone,AgentGroupCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentGroupCalsavoDataTable()
            End Function

            Friend Sub InitVars()
                Me.columnqAgentGroupCode = MyBase.Columns("qAgentGroupCode")
                Me.columnDescription = MyBase.Columns("Description")
            End Sub

            Private Sub InitClass()
                ' qAgentGroupCode takes ordinal 0 and Description ordinal 1, and both are strings.
                Me.columnqAgentGroupCode = MyBase.Columns.Add("qAgentGroupCode", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                ' This makes qAgentGroupCode the primary key. A second row with the same group
                ' code fails with a ConstraintException while constraints are enforced, and
                ' Rows.Find can locate a group by its code.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentGroupCode}, true))
                ' The group code may not be DBNull, so a row added without it is rejected.
                ' Description may stay null.
                Me.columnqAgentGroupCode.AllowDBNull = false
            End Sub

            Public Function NewAgentGroupCalsavoRow() As AgentGroupCalsavoRow
                Return CType(Me.NewRow,AgentGroupCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentGroupCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentGroupCalsavoRow)
            End Function
        End Class

        Partial Public Class AgentGroupCalsavoRow
            Inherits DataRow

            Private tableAgentGroupCalsavo As AgentGroupCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentGroupCalsavo = CType(Me.Table,AgentGroupCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AgentAccountHstDataTable
            Inherits TypedTableBase(Of AgentAccountHstRow)

            ''' <summary>
            ''' This class caches all twenty-three columns, though only qAgentCode has a public
            ''' property. Together with qAgentCode, closeDate forms the key.
            ''' </summary>
            Private columncloseDate As DataColumn
            Private columnqAgentCode As DataColumn
            Private columnPrevCloseDate As DataColumn
            Private columnlastPaidDate As DataColumn
            Private columnSaleVolume As DataColumn
            Private columnSaleVolwComm As DataColumn
            Private columnBaseComm As DataColumn
            Private columnTrailerComm As DataColumn
            Private columnOverrideSaleComm As DataColumn
            Private columnOverrideTrailerComm As DataColumn
            Private columnTotalCommEarn As DataColumn
            Private columnCommGST As DataColumn
            Private columnCommPaid As DataColumn
            Private columnBFTrailerComm As DataColumn
            Private columnBFOvrTrailerComm As DataColumn
            Private columnBFOverrideComm As DataColumn
            Private columnBFBaseComm As DataColumn
            Private columnBFCommGST As DataColumn
            ''' <summary>
            ''' The BF-prefixed columns, like the other money columns, are Decimal. No column in
            ''' this table is computed from another, so any totals must be set by whoever writes the
            ''' row.
            ''' </summary>
            Private columnBFCummEarn As DataColumn
            Private columnBFCummPaid As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnCurrency As DataColumn

            Public Sub New()
                MyBase.New
                Me.TableName = "AgentAccountHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' This returns qAgentCode, the second column of the composite key, at ordinal 1.
            ''' </summary>
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentAccountHstRow
                Get
                    Return CType(Me.Rows(index),AgentAccountHstRow)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
                Dim cln As AgentAccountHstDataTable = CType(MyBase.Clone,AgentAccountHstDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentAccountHstDataTable()
            End Function

            ''' <summary>
            ''' All twenty-three fields are rebound by name. A table loaded with a differently
            ''' spelled column, such as CloseDate in place of closeDate, may bind a different column
            ''' or leave the field Nothing depending on the name match, so keep the spellings
            ''' unchanged.
            ''' </summary>
            Friend Sub InitVars()
                Me.columncloseDate = MyBase.Columns("closeDate")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnPrevCloseDate = MyBase.Columns("PrevCloseDate")
                Me.columnlastPaidDate = MyBase.Columns("lastPaidDate")
                Me.columnSaleVolume = MyBase.Columns("SaleVolume")
                Me.columnSaleVolwComm = MyBase.Columns("SaleVolwComm")
                Me.columnBaseComm = MyBase.Columns("BaseComm")
                Me.columnTrailerComm = MyBase.Columns("TrailerComm")
                Me.columnOverrideSaleComm = MyBase.Columns("OverrideSaleComm")
                Me.columnOverrideTrailerComm = MyBase.Columns("OverrideTrailerComm")
                Me.columnTotalCommEarn = MyBase.Columns("TotalCommEarn")
                Me.columnCommGST = MyBase.Columns("CommGST")
                Me.columnCommPaid = MyBase.Columns("CommPaid")
                Me.columnBFTrailerComm = MyBase.Columns("BFTrailerComm")
                Me.columnBFOvrTrailerComm = MyBase.Columns("BFOvrTrailerComm")
                Me.columnBFOverrideComm = MyBase.Columns("BFOverrideComm")
                Me.columnBFBaseComm = MyBase.Columns("BFBaseComm")
                Me.columnBFCommGST = MyBase.Columns("BFCommGST")
                Me.columnBFCummEarn = MyBase.Columns("BFCummEarn")
                Me.columnBFCummPaid = MyBase.Columns("BFCummPaid")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnCurrency = MyBase.Columns("Currency")
            End Sub

            Private Sub InitClass()
                ' The ordinals run from closeDate at 0 and qAgentCode at 1 through Currency at 22.
                ' Date columns hold closeDate, PrevCloseDate, lastPaidDate and LastKeyInDate, and
                ' the amount columns are Decimal.
                Me.columncloseDate = MyBase.Columns.Add("closeDate", GetType(Date))
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                Me.columnPrevCloseDate = MyBase.Columns.Add("PrevCloseDate", GetType(Date))
                Me.columnlastPaidDate = MyBase.Columns.Add("lastPaidDate", GetType(Date))
                Me.columnSaleVolume = MyBase.Columns.Add("SaleVolume", GetType(Decimal))
                Me.columnSaleVolwComm = MyBase.Columns.Add("SaleVolwComm", GetType(Decimal))
                Me.columnBaseComm = MyBase.Columns.Add("BaseComm", GetType(Decimal))
                Me.columnTrailerComm = MyBase.Columns.Add("TrailerComm", GetType(Decimal))
                Me.columnOverrideSaleComm = MyBase.Columns.Add("OverrideSaleComm", GetType(Decimal))
                Me.columnOverrideTrailerComm = MyBase.Columns.Add("OverrideTrailerComm", GetType(Decimal))
                Me.columnTotalCommEarn = MyBase.Columns.Add("TotalCommEarn", GetType(Decimal))
                Me.columnCommGST = MyBase.Columns.Add("CommGST", GetType(Decimal))
                Me.columnCommPaid = MyBase.Columns.Add("CommPaid", GetType(Decimal))
                Me.columnBFTrailerComm = MyBase.Columns.Add("BFTrailerComm", GetType(Decimal))
                Me.columnBFOvrTrailerComm = MyBase.Columns.Add("BFOvrTrailerComm", GetType(Decimal))
                Me.columnBFOverrideComm = MyBase.Columns.Add("BFOverrideComm", GetType(Decimal))
                Me.columnBFBaseComm = MyBase.Columns.Add("BFBaseComm", GetType(Decimal))
                Me.columnBFCommGST = MyBase.Columns.Add("BFCommGST", GetType(Decimal))
                Me.columnBFCummEarn = MyBase.Columns.Add("BFCummEarn", GetType(Decimal))
                Me.columnBFCummPaid = MyBase.Columns.Add("BFCummPaid", GetType(Decimal))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnCurrency = MyBase.Columns.Add("Currency", GetType(String))
                ' This sets the primary key to closeDate plus qAgentCode. Two rows for agent "A"
                ' with the same close date collide with a ConstraintException, while rows with
                ' different close dates are allowed.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columncloseDate, Me.columnqAgentCode}, true))
                ' Both key columns reject DBNull. Set closeDate and qAgentCode before Rows.Add, or
                ' adding the row fails.
                Me.columncloseDate.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
            End Sub

            Public Function NewAgentAccountHstRow() As AgentAccountHstRow
                Return CType(Me.NewRow,AgentAccountHstRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentAccountHstRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentAccountHstRow)
            End Function
        End Class

        Partial Public Class AgentAccountHstRow
            Inherits DataRow

            Private tableAgentAccountHst As AgentAccountHstDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentAccountHst = CType(Me.Table,AgentAccountHstDataTable)
            End Sub
        End Class

        Partial Public Class AgentComCategoryCalsavoDataTable
            Inherits TypedTableBase(Of AgentComCategoryCalsavoRow)

            ''' <summary>
            ''' Four columns are cached here. Only the key column qAgentComCategory is exposed
            ''' publicly.
            ''' </summary>
            Private columnqAgentComCategory As DataColumn
            Private columnDescription As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            Public Sub New()
                MyBase.New
                Me.TableName = "AgentComCategoryCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qAgentComCategoryColumn() As DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentComCategoryCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentComCategoryCalsavoRow)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
                Dim cln As AgentComCategoryCalsavoDataTable = CType(MyBase.Clone,AgentComCategoryCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentComCategoryCalsavoDataTable()
            End Function

            Friend Sub InitVars()
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            Private Sub InitClass()
                ' The ordinals are qAgentComCategory 0, Description 1, LastKeyInDate 2 and
                ' LastKeyInBy 3.
                Me.columnqAgentComCategory = MyBase.Columns.Add("qAgentComCategory", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' This makes qAgentComCategory the primary key, so each category appears once and
                ' Rows.Find can look it up by that value. A duplicate raises a ConstraintException
                ' while constraints are enforced.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentComCategory}, true))
                Me.columnqAgentComCategory.AllowDBNull = false
            End Sub

            Public Function NewAgentComCategoryCalsavoRow() As AgentComCategoryCalsavoRow
                Return CType(Me.NewRow,AgentComCategoryCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentComCategoryCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentComCategoryCalsavoRow)
            End Function
        End Class

        Partial Public Class AgentComCategoryCalsavoRow
            Inherits DataRow

            Private tableAgentComCategoryCalsavo As AgentComCategoryCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentComCategoryCalsavo = CType(Me.Table,AgentComCategoryCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AgentFundTrailerCalsavoDataTable
            Inherits TypedTableBase(Of AgentFundTrailerCalsavoRow)

            ''' <summary>
            ''' Six columns are cached. qAgentGroupCode is exposed publicly, and qAgentGroupCode
            ''' with qFundCode form the key.
            ''' </summary>
            Private columnqAgentGroupCode As DataColumn
            Private columnqFundCode As DataColumn
            Private columnTrailerRate1 As DataColumn
            Private columnTrailerRate2 As DataColumn
            Private columnKeyInDate As DataColumn
            Private columnKeyInBy As DataColumn

            Public Sub New()
                MyBase.New
                Me.TableName = "AgentFundTrailerCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qAgentGroupCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentGroupCode
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentFundTrailerCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentFundTrailerCalsavoRow)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
                Dim cln As AgentFundTrailerCalsavoDataTable = CType(MyBase.Clone,AgentFundTrailerCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentFundTrailerCalsavoDataTable()
            End Function

            Friend Sub InitVars()
                Me.columnqAgentGroupCode = MyBase.Columns("qAgentGroupCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnTrailerRate1 = MyBase.Columns("TrailerRate1")
                Me.columnTrailerRate2 = MyBase.Columns("TrailerRate2")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub

            Private Sub InitClass()
                Me.columnqAgentGroupCode = MyBase.Columns.Add("qAgentGroupCode", GetType(String))
                Me.columnqFundCode = MyBase.Columns.Add("qFundCode", GetType(String))
                ' The two trailer rates are Decimal and both nullable, so a row can exist for a
                ' group and fund pair with either rate unset.
                Me.columnTrailerRate1 = MyBase.Columns.Add("TrailerRate1", GetType(Decimal))
                Me.columnTrailerRate2 = MyBase.Columns.Add("TrailerRate2", GetType(Decimal))
                Me.columnKeyInDate = MyBase.Columns.Add("KeyInDate", GetType(Date))
                Me.columnKeyInBy = MyBase.Columns.Add("KeyInBy", GetType(String))
                ' This is a composite primary key. Group "G" may have rows for funds "F1" and
                ' "F2", but a second ("G","F1") row is rejected, and Rows.Find takes both values
                ' in that order.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentGroupCode, Me.columnqFundCode}, true))
                Me.columnqAgentGroupCode.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
            End Sub

            Public Function NewAgentFundTrailerCalsavoRow() As AgentFundTrailerCalsavoRow
                Return CType(Me.NewRow,AgentFundTrailerCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentFundTrailerCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentFundTrailerCalsavoRow)
            End Function
        End Class

        Partial Public Class AgentFundTrailerCalsavoRow
            Inherits DataRow

            Private tableAgentFundTrailerCalsavo As AgentFundTrailerCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentFundTrailerCalsavo = CType(Me.Table,AgentFundTrailerCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AgentGroupAssignCalsavoDataTable
            Inherits TypedTableBase(Of AgentGroupAssignCalsavoRow)

            ''' <summary>
            ''' Four columns are cached. The composite key is built from the first two.
            ''' </summary>
            Private columnqAgentGroupCode As DataColumn
            Private columnqAgentCode As DataColumn
            Private columnKeyInDate As DataColumn
            Private columnKeyInBy As DataColumn

            Public Sub New()
                MyBase.New
                Me.TableName = "AgentGroupAssignCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qAgentGroupCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentGroupCode
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentGroupAssignCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentGroupAssignCalsavoRow)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
                Dim cln As AgentGroupAssignCalsavoDataTable = CType(MyBase.Clone,AgentGroupAssignCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentGroupAssignCalsavoDataTable()
            End Function

            Friend Sub InitVars()
                Me.columnqAgentGroupCode = MyBase.Columns("qAgentGroupCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub

            Private Sub InitClass()
                Me.columnqAgentGroupCode = MyBase.Columns.Add("qAgentGroupCode", GetType(String))
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                Me.columnKeyInDate = MyBase.Columns.Add("KeyInDate", GetType(Date))
                Me.columnKeyInBy = MyBase.Columns.Add("KeyInBy", GetType(String))
                ' With qAgentGroupCode and qAgentCode as the primary key, an agent listed under
                ' groups "G1" and "G2" gives two rows. Listing the same agent twice under "G1"
                ' raises a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentGroupCode, Me.columnqAgentCode}, true))
                Me.columnqAgentGroupCode.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
            End Sub

            Public Function NewAgentGroupAssignCalsavoRow() As AgentGroupAssignCalsavoRow
                Return CType(Me.NewRow,AgentGroupAssignCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentGroupAssignCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentGroupAssignCalsavoRow)
            End Function
        End Class

        Partial Public Class AgentGroupAssignCalsavoRow
            Inherits DataRow

            Private tableAgentGroupAssignCalsavo As AgentGroupAssignCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentGroupAssignCalsavo = CType(Me.Table,AgentGroupAssignCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AgentTypeCalsavoDataTable
            Inherits TypedTableBase(Of AgentTypeCalsavoRow)

            ''' <summary>
            ''' Four columns are cached, and qAgentType, the key, is the one with a public property.
            ''' </summary>
            Private columnqAgentType As DataColumn
            Private columnDescription As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            Public Sub New()
                MyBase.New
                Me.TableName = "AgentTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qAgentTypeColumn() As DataColumn
                Get
                    Return Me.columnqAgentType
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentTypeCalsavoRow)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
                Dim cln As AgentTypeCalsavoDataTable = CType(MyBase.Clone,AgentTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentTypeCalsavoDataTable()
            End Function

            Friend Sub InitVars()
                Me.columnqAgentType = MyBase.Columns("qAgentType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            Private Sub InitClass()
                Me.columnqAgentType = MyBase.Columns.Add("qAgentType", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' This makes qAgentType the primary key, so each type occurs once and Rows.Find
                ' can look it up. The next line also forbids DBNull in that column.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentType}, true))
                Me.columnqAgentType.AllowDBNull = false
            End Sub

            Public Function NewAgentTypeCalsavoRow() As AgentTypeCalsavoRow
                Return CType(Me.NewRow,AgentTypeCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentTypeCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentTypeCalsavoRow)
            End Function
        End Class

        Partial Public Class AgentTypeCalsavoRow
            Inherits DataRow

            Private tableAgentTypeCalsavo As AgentTypeCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentTypeCalsavo = CType(Me.Table,AgentTypeCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AttributeCalsavoDataTable
            Inherits TypedTableBase(Of AttributeCalsavoRow)

            ''' <summary>
            ''' The table is created with its name and nothing else. Rows loaded later bring
            ''' whatever columns the loader adds.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AttributeCalsavo"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As AttributeCalsavoRow
                Get
                    Return CType(Me.Rows(index),AttributeCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' This is empty because the class caches no columns.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AttributeCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AttributeCalsavoRow)
            End Function
        End Class

        Partial Public Class AttributeCalsavoRow
            Inherits DataRow

            Private tableAttributeCalsavo As AttributeCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAttributeCalsavo = CType(Me.Table,AttributeCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AgentCalsavoDataTable
            Inherits TypedTableBase(Of AgentCalsavoRow)

            ''' <summary>
            ''' This caches all forty columns. qAgentCode, qAgentComCategory and qAgentType have
            ''' public properties; the rest are reachable only through these fields or Columns.
            ''' </summary>
            Private columnqAgentCode As DataColumn
            Private columnqAgentComCategory As DataColumn
            Private columnqAgentType As DataColumn
            Private columnqAgencyCode As DataColumn
            Private columnAgentName As DataColumn
            Private columnFUTMRegoDate As DataColumn
            Private columnFUTMRenewalDate As DataColumn
            Private columnFMUTM As DataColumn
            Private columnStartDate As DataColumn
            Private columnStatus As DataColumn
            Private columnIncorporationNo As DataColumn
            Private columnContactPerson As DataColumn
            Private columnDesignation As DataColumn
            Private columnICNumber As DataColumn
            Private columnTel As DataColumn
            Private columnMobile As DataColumn
            Private columnEmail As DataColumn
            Private columnSecContactPerson As DataColumn
            Private columnSecDesignation As DataColumn
            Private columnSecICNumber As DataColumn
            Private columnSecTel As DataColumn
            Private columnSecMobile As DataColumn
            Private columnSecEmail As DataColumn
            Private columnAddress As DataColumn
            Private columnMailAddress As DataColumn
            Private columnRecruiter As DataColumn
            Private columnUpline As DataColumn
            Private columnRank As DataColumn
            Private columnTrailerFlag As DataColumn
            Private columnBankAccount1 As DataColumn
            Private columnBankAccount2 As DataColumn
            Private columnGSTRegNo As DataColumn
            Private columnGSTRegDate As DataColumn
            Private columnBaseRateOvr As DataColumn
            Private columnCrSettlementLag As DataColumn
            Private columnSubAgentType As DataColumn
            Private columnqCompanyID As DataColumn
            Private columnFXSource As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnLastKeyInDate As DataColumn

            Public Sub New()
                MyBase.New
                Me.TableName = "AgentCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' This returns the key column qAgentCode, at ordinal 0.
            ''' </summary>
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property

            Public ReadOnly Property qAgentComCategoryColumn() As DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property

            Public ReadOnly Property qAgentTypeColumn() As DataColumn
                Get
                    Return Me.columnqAgentType
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentCalsavoRow)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
                Dim cln As AgentCalsavoDataTable = CType(MyBase.Clone,AgentCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentCalsavoDataTable()
            End Function

            ''' <summary>
            ''' All forty columns are rebound by exact name after a clone. Any name missing from a
            ''' reloaded table leaves its field Nothing without raising an error.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnqAgentType = MyBase.Columns("qAgentType")
                Me.columnqAgencyCode = MyBase.Columns("qAgencyCode")
                Me.columnAgentName = MyBase.Columns("AgentName")
                Me.columnFUTMRegoDate = MyBase.Columns("FUTMRegoDate")
                Me.columnFUTMRenewalDate = MyBase.Columns("FUTMRenewalDate")
                Me.columnFMUTM = MyBase.Columns("FMUTM")
                Me.columnStartDate = MyBase.Columns("StartDate")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnIncorporationNo = MyBase.Columns("IncorporationNo")
                Me.columnContactPerson = MyBase.Columns("ContactPerson")
                Me.columnDesignation = MyBase.Columns("Designation")
                Me.columnICNumber = MyBase.Columns("ICNumber")
                Me.columnTel = MyBase.Columns("Tel")
                Me.columnMobile = MyBase.Columns("Mobile")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnSecContactPerson = MyBase.Columns("SecContactPerson")
                Me.columnSecDesignation = MyBase.Columns("SecDesignation")
                Me.columnSecICNumber = MyBase.Columns("SecICNumber")
                Me.columnSecTel = MyBase.Columns("SecTel")
                Me.columnSecMobile = MyBase.Columns("SecMobile")
                Me.columnSecEmail = MyBase.Columns("SecEmail")
                Me.columnAddress = MyBase.Columns("Address")
                Me.columnMailAddress = MyBase.Columns("MailAddress")
                Me.columnRecruiter = MyBase.Columns("Recruiter")
                Me.columnUpline = MyBase.Columns("Upline")
                Me.columnRank = MyBase.Columns("Rank")
                Me.columnTrailerFlag = MyBase.Columns("TrailerFlag")
                Me.columnBankAccount1 = MyBase.Columns("BankAccount1")
                Me.columnBankAccount2 = MyBase.Columns("BankAccount2")
                Me.columnGSTRegNo = MyBase.Columns("GSTRegNo")
                Me.columnGSTRegDate = MyBase.Columns("GSTRegDate")
                Me.columnBaseRateOvr = MyBase.Columns("BaseRateOvr")
                Me.columnCrSettlementLag = MyBase.Columns("CrSettlementLag")
                Me.columnSubAgentType = MyBase.Columns("SubAgentType")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnFXSource = MyBase.Columns("FXSource")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
            End Sub

            Private Sub InitClass()
                ' This adds forty columns, from qAgentCode at ordinal 0 to LastKeyInDate at 39.
                ' Most are strings; the date, Integer, Boolean and Decimal columns are noted where
                ' they appear.
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                Me.columnqAgentComCategory = MyBase.Columns.Add("qAgentComCategory", GetType(String))
                Me.columnqAgentType = MyBase.Columns.Add("qAgentType", GetType(String))
                Me.columnqAgencyCode = MyBase.Columns.Add("qAgencyCode", GetType(String))
                Me.columnAgentName = MyBase.Columns.Add("AgentName", GetType(String))
                Me.columnFUTMRegoDate = MyBase.Columns.Add("FUTMRegoDate", GetType(Date))
                Me.columnFUTMRenewalDate = MyBase.Columns.Add("FUTMRenewalDate", GetType(Date))
                Me.columnFMUTM = MyBase.Columns.Add("FMUTM", GetType(String))
                Me.columnStartDate = MyBase.Columns.Add("StartDate", GetType(Date))
                Me.columnStatus = MyBase.Columns.Add("Status", GetType(String))
                Me.columnIncorporationNo = MyBase.Columns.Add("IncorporationNo", GetType(String))
                Me.columnContactPerson = MyBase.Columns.Add("ContactPerson", GetType(String))
                Me.columnDesignation = MyBase.Columns.Add("Designation", GetType(String))
                Me.columnICNumber = MyBase.Columns.Add("ICNumber", GetType(String))
                Me.columnTel = MyBase.Columns.Add("Tel", GetType(String))
                Me.columnMobile = MyBase.Columns.Add("Mobile", GetType(String))
                Me.columnEmail = MyBase.Columns.Add("Email", GetType(String))
                Me.columnSecContactPerson = MyBase.Columns.Add("SecContactPerson", GetType(String))
                Me.columnSecDesignation = MyBase.Columns.Add("SecDesignation", GetType(String))
                Me.columnSecICNumber = MyBase.Columns.Add("SecICNumber", GetType(String))
                Me.columnSecTel = MyBase.Columns.Add("SecTel", GetType(String))
                Me.columnSecMobile = MyBase.Columns.Add("SecMobile", GetType(String))
                Me.columnSecEmail = MyBase.Columns.Add("SecEmail", GetType(String))
                Me.columnAddress = MyBase.Columns.Add("Address", GetType(String))
                Me.columnMailAddress = MyBase.Columns.Add("MailAddress", GetType(String))
                Me.columnRecruiter = MyBase.Columns.Add("Recruiter", GetType(String))
                Me.columnUpline = MyBase.Columns.Add("Upline", GetType(String))
                ' Rank and, further down, SubAgentType are Integer columns. Assigning a value that
                ' cannot convert to an integer fails when it is stored.
                Me.columnRank = MyBase.Columns.Add("Rank", GetType(Integer))
                ' TrailerFlag is Boolean, so it holds True, False or DBNull and nothing else.
                Me.columnTrailerFlag = MyBase.Columns.Add("TrailerFlag", GetType(Boolean))
                ' BankAccount1 and BankAccount2 are Integer columns, so the values stored in them
                ' must fit in a 32-bit integer, and digits with leading zeros are not kept as
                ' written.
                Me.columnBankAccount1 = MyBase.Columns.Add("BankAccount1", GetType(Integer))
                Me.columnBankAccount2 = MyBase.Columns.Add("BankAccount2", GetType(Integer))
                Me.columnGSTRegNo = MyBase.Columns.Add("GSTRegNo", GetType(String))
                Me.columnGSTRegDate = MyBase.Columns.Add("GSTRegDate", GetType(Date))
                ' BaseRateOvr is the only Decimal column in this table. CrSettlementLag is
                ' declared as a string, not a number.
                Me.columnBaseRateOvr = MyBase.Columns.Add("BaseRateOvr", GetType(Decimal))
                Me.columnCrSettlementLag = MyBase.Columns.Add("CrSettlementLag", GetType(String))
                Me.columnSubAgentType = MyBase.Columns.Add("SubAgentType", GetType(Integer))
                Me.columnqCompanyID = MyBase.Columns.Add("qCompanyID", GetType(String))
                Me.columnFXSource = MyBase.Columns.Add("FXSource", GetType(String))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                ' This makes qAgentCode the primary key, so each agent code appears once and
                ' Rows.Find can look up an agent by it. A duplicate raises a ConstraintException
                ' while constraints are enforced.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentCode}, true))
                Me.columnqAgentCode.AllowDBNull = false
            End Sub

            Public Function NewAgentCalsavoRow() As AgentCalsavoRow
                Return CType(Me.NewRow,AgentCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentCalsavoRow)
            End Function
        End Class

        Partial Public Class AgentCalsavoRow
            Inherits DataRow

            Private tableAgentCalsavo As AgentCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentCalsavo = CType(Me.Table,AgentCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AgentTrailerHstDataTable
            Inherits TypedTableBase(Of AgentTrailerHstRow)

            ''' <summary>
            ''' Only qAgentCode has a field. The other three columns are added without one and are
            ''' read by name.
            ''' </summary>
            Private columnqAgentCode As DataColumn

            Public Sub New()
                MyBase.New
                Me.TableName = "AgentTrailerHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentTrailerHstRow
                Get
                    Return CType(Me.Rows(index),AgentTrailerHstRow)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
                Dim cln As AgentTrailerHstDataTable = CType(MyBase.Clone,AgentTrailerHstDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentTrailerHstDataTable()
            End Function

            ''' <summary>
            ''' This rebinds only qAgentCode. CloseDate, qFundCode and qAccountCode need no binding
            ''' because nothing in the class caches them.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            End Sub

            ''' <summary>
            ''' The ordinals are qAgentCode 0, CloseDate 1, qFundCode 2 and qAccountCode 3. There is
            ''' no key, so identical rows may be added more than once.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                MyBase.Columns.Add("CloseDate", GetType(Date))
                MyBase.Columns.Add("qFundCode", GetType(String))
                MyBase.Columns.Add("qAccountCode", GetType(String))
            End Sub

            Public Function NewAgentTrailerHstRow() As AgentTrailerHstRow
                Return CType(Me.NewRow,AgentTrailerHstRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentTrailerHstRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentTrailerHstRow)
            End Function
        End Class

        Partial Public Class AgentTrailerHstRow
            Inherits DataRow

            ''' <summary>
            ''' This caches the owning AgentTrailerHst table in typed form when the row is built.
            ''' </summary>
            Private tableAgentTrailerHst As AgentTrailerHstDataTable

            ''' <summary>
            ''' This cast holds for rows built by AgentTrailerHstDataTable's NewRowFromBuilder,
            ''' which is how that table creates all of its rows.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentTrailerHst = CType(Me.Table,AgentTrailerHstDataTable)
            End Sub
        End Class
    End Class
End Namespace
