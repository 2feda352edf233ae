' Rest of the generated typed dataset dsAgent (namespace RS_AgentService): the tables, rows and
' members that its other pieces refer to but no piece declares. Columns as the pieces and their
' callers use them.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Xml.Schema

Namespace RS_AgentService

    Partial Public Class dsAgent


        ''' <summary>
        ''' Builds the dataset with all its tables already attached. The ISupportInitialize pair
        ''' BeginInit and EndInit brackets InitClass, so the dataset counts as initializing while
        ''' its name, namespace, constraint mode, serialization mode and 33 tables are set. It
        ''' returns to its normal state only after EndInit. Because InitClass assigns every table
        ''' field, each typed table property returns a table right after construction, and callers
        ''' need no null check.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Sets the dataset-wide XML and constraint settings first. Then, for each table, it
        ''' creates the typed instance, stores it in its field and adds that same instance to
        ''' Tables, so the field and the Tables entry are one object. The order of the Add calls
        ''' fixes each table's position: Tables(0) is AgentAccountHst, Tables(4) is AgentCalsavo,
        ''' Tables(23) is CommChartCalsavo and Tables(32) is v_AgentOverrideHistory.
        ''' </summary>
        Private Sub InitClass()
            ' DataSetName becomes the root element of the XML that WriteXml and GetXml produce, so
            ' changing it changes the shape of any stored or exchanged XML of this dataset. Prefix
            ' is left empty, so elements are written without a namespace prefix.
            Me.DataSetName = "dsAgent"
            Me.Prefix = ""
            ' The namespace is stamped on the elements the dataset writes and is part of how
            ' ReadXml matches elements to tables, so the writer and the reader of an XML round
            ' trip must agree on it.
            Me.Namespace = "http://tempuri.org/dsAgent.xsd"
            ' With EnforceConstraints on, the unique keys and non-null rules that the tables
            ' declare are checked as rows are added or changed. For example, adding a second
            ' AgentCalsavo row with an existing qAgentCode throws a ConstraintException at the Add
            ' call, not later when constraints are switched back on.
            Me.EnforceConstraints = true
            ' IncludeSchema makes serialization of the dataset, for instance across a web service,
            ' carry the full schema with the data. The receiving side then rebuilds the same
            ' tables, column types and keys even when it deserializes into a plain DataSet.
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            ' Each table is created before Tables.Add, so whatever its own constructor sets, such
            ' as its TableName and, through InitClass, its columns and keys, is in place when it
            ' joins the dataset. Tables.Add throws a DuplicateNameException when a table with the
            ' same name and namespace is already present, so every table added here needs a
            ' distinct name.
            Me.tableAgentAccountHst = New AgentAccountHstDataTable()
            MyBase.Tables.Add(Me.tableAgentAccountHst)
            Me.tablesp_CreateAgentPair = New sp_CreateAgentPairDataTable()
            MyBase.Tables.Add(Me.tablesp_CreateAgentPair)
            Me.tablespGetAgentListing = New spGetAgentListingDataTable()
            MyBase.Tables.Add(Me.tablespGetAgentListing)
            Me.tableTrailerCommCalsavo = New TrailerCommCalsavoDataTable()
            MyBase.Tables.Add(Me.tableTrailerCommCalsavo)
            ' Several AgentCalsavo columns share their name and type with the keys of other tables
            ' added here: qAgentComCategory with AgentComCategoryCalsavo, qAgentType with
            ' AgentTypeCalsavo, qAgencyCode with AgencyCalsavo and SubAgentType with
            ' SubAgentTypeCalsavo. A value read from an agent row can therefore be passed directly
            ' to Rows.Find on those tables.
            Me.tableAgentCalsavo = New AgentCalsavoDataTable()
            MyBase.Tables.Add(Me.tableAgentCalsavo)
            Me.tableAgentCalsavoHst = New AgentCalsavoHstDataTable()
            MyBase.Tables.Add(Me.tableAgentCalsavoHst)
            Me.tableAgentUpline = New AgentUplineDataTable()
            MyBase.Tables.Add(Me.tableAgentUpline)
            ' CommRelationshipCalsavo, like CommChartCalsavo further down, has a String
            ' qAgentComCategory column of the same type as the AgentComCategoryCalsavo key, so one
            ' category value works as a lookup value in all three tables.
            Me.tableCommRelationshipCalsavo = New CommRelationshipCalsavoDataTable()
            MyBase.Tables.Add(Me.tableCommRelationshipCalsavo)
            Me.tableAgentRankingDetails = New AgentRankingDetailsDataTable()
            MyBase.Tables.Add(Me.tableAgentRankingDetails)
            Me.tableMasterAgentOvrrate = New MasterAgentOvrrateDataTable()
            MyBase.Tables.Add(Me.tableMasterAgentOvrrate)
            Me.tableAgentGroupCalsavo = New AgentGroupCalsavoDataTable()
            MyBase.Tables.Add(Me.tableAgentGroupCalsavo)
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
            Me.tablesp_GetAgentAccountHistory = New sp_GetAgentAccountHistoryDataTable()
            MyBase.Tables.Add(Me.tablesp_GetAgentAccountHistory)
            Me.tablesp_GenAgentAccountHist = New sp_GenAgentAccountHistDataTable()
            MyBase.Tables.Add(Me.tablesp_GenAgentAccountHist)
            Me.tablesp_GenerateAgentOverridingHst = New sp_GenerateAgentOverridingHstDataTable()
            MyBase.Tables.Add(Me.tablesp_GenerateAgentOverridingHst)
            Me.tablesp_RollAgentComm = New sp_RollAgentCommDataTable()
            MyBase.Tables.Add(Me.tablesp_RollAgentComm)
            Me.tablesp_GenAgentAUMListing = New sp_GenAgentAUMListingDataTable()
            MyBase.Tables.Add(Me.tablesp_GenAgentAUMListing)
            Me.tablesp_GenerateAgentTrailerHist = New sp_GenerateAgentTrailerHistDataTable()
            MyBase.Tables.Add(Me.tablesp_GenerateAgentTrailerHist)
            Me.tablev_AgentTrailerHst = New v_AgentTrailerHstDataTable()
            MyBase.Tables.Add(Me.tablev_AgentTrailerHst)
            Me.tableCommChartCalsavo = New CommChartCalsavoDataTable()
            MyBase.Tables.Add(Me.tableCommChartCalsavo)
            Me.tableMasterAgentHst = New MasterAgentHstDataTable()
            MyBase.Tables.Add(Me.tableMasterAgentHst)
            Me.tablespBulkCreateCommChart = New spBulkCreateCommChartDataTable()
            MyBase.Tables.Add(Me.tablespBulkCreateCommChart)
            Me.tableAgencyCalsavo = New AgencyCalsavoDataTable()
            MyBase.Tables.Add(Me.tableAgencyCalsavo)
            ' AgentPaymentTrn generates its own key. Its qPaymentID column counts up by itself as
            ' rows are added, whereas the keyed tables built by InitClass in this dataset need
            ' their key values supplied by the caller.
            Me.tableAgentPaymentTrn = New AgentPaymentTrnDataTable()
            MyBase.Tables.Add(Me.tableAgentPaymentTrn)
            Me.tableSubAgentTypeCalsavo = New SubAgentTypeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableSubAgentTypeCalsavo)
            Me.tablespGetAgentAccountCommSum = New spGetAgentAccountCommSumDataTable()
            MyBase.Tables.Add(Me.tablespGetAgentAccountCommSum)
            Me.tablespGetAgentAccountCommDetails = New spGetAgentAccountCommDetailsDataTable()
            MyBase.Tables.Add(Me.tablespGetAgentAccountCommDetails)
            Me.tablev_AgentAccountHst = New v_AgentAccountHstDataTable()
            MyBase.Tables.Add(Me.tablev_AgentAccountHst)
            Me.tablev_AgentOverrideHistory = New v_AgentOverrideHistoryDataTable()
            ' The last Add puts v_AgentOverrideHistory at index 32, which makes 33 tables. Code
            ' that walks Tables by position depends on this order, so inserting a table anywhere
            ' except at the end shifts every later index.
            MyBase.Tables.Add(Me.tablev_AgentOverrideHistory)
        End Sub

        ''' <summary>
        ''' Browsable(false) keeps this property out of the property grid, and
        ''' DesignerSerializationVisibility.Content makes a designer serialize the table's contents
        ''' rather than assign a new table to the property. Every table property below carries the
        ''' same pair of attributes.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentAccountHst() As AgentAccountHstDataTable
            Get
                ' Returns the field filled in InitClass, not a lookup in Tables. If a caller
                ' removes this table from Tables, the property still returns it. AgentAccountHst
                ' sits at Tables(0).
                Return Me.tableAgentAccountHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_CreateAgentPair() As sp_CreateAgentPairDataTable
            Get
                Return Me.tablesp_CreateAgentPair
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetAgentListing() As spGetAgentListingDataTable
            Get
                Return Me.tablespGetAgentListing
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TrailerCommCalsavo() As TrailerCommCalsavoDataTable
            Get
                Return Me.tableTrailerCommCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentCalsavo() As AgentCalsavoDataTable
            Get
                ' The returned table is keyed on qAgentCode alone, so AgentCalsavo.Rows.Find("X1")
                ' returns the one agent row whose code is "X1", or Nothing when no such row
                ' exists.
                Return Me.tableAgentCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentCalsavoHst() As AgentCalsavoHstDataTable
            Get
                Return Me.tableAgentCalsavoHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentUpline() As AgentUplineDataTable
            Get
                Return Me.tableAgentUpline
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property CommRelationshipCalsavo() As CommRelationshipCalsavoDataTable
            Get
                ' The rows of this table are keyed on three columns together, and Find takes the
                ' values in key order. For category "C1", master rank 3 and sub rank 1, the call
                ' is CommRelationshipCalsavo.Rows.Find(New Object() {"C1", 3, 1}).
                Return Me.tableCommRelationshipCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentRankingDetails() As AgentRankingDetailsDataTable
            Get
                Return Me.tableAgentRankingDetails
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property MasterAgentOvrrate() As MasterAgentOvrrateDataTable
            Get
                Return Me.tableMasterAgentOvrrate
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentGroupCalsavo() As AgentGroupCalsavoDataTable
            Get
                Return Me.tableAgentGroupCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentComCategoryCalsavo() As AgentComCategoryCalsavoDataTable
            Get
                Return Me.tableAgentComCategoryCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentFundTrailerCalsavo() As AgentFundTrailerCalsavoDataTable
            Get
                ' Keyed on qAgentGroupCode and qFundCode, so a fund can carry different trailer
                ' rates in different agent groups, but only one pair of rates within a single
                ' group.
                Return Me.tableAgentFundTrailerCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentGroupAssignCalsavo() As AgentGroupAssignCalsavoDataTable
            Get
                ' Keyed on qAgentGroupCode and qAgentCode, so an agent can appear in several
                ' groups but only once in each group.
                Return Me.tableAgentGroupAssignCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentTypeCalsavo() As AgentTypeCalsavoDataTable
            Get
                Return Me.tableAgentTypeCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AttributeCalsavo() As AttributeCalsavoDataTable
            Get
                Return Me.tableAttributeCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetAgentAccountHistory() As sp_GetAgentAccountHistoryDataTable
            Get
                Return Me.tablesp_GetAgentAccountHistory
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenAgentAccountHist() As sp_GenAgentAccountHistDataTable
            Get
                Return Me.tablesp_GenAgentAccountHist
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenerateAgentOverridingHst() As sp_GenerateAgentOverridingHstDataTable
            Get
                Return Me.tablesp_GenerateAgentOverridingHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RollAgentComm() As sp_RollAgentCommDataTable
            Get
                Return Me.tablesp_RollAgentComm
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenAgentAUMListing() As sp_GenAgentAUMListingDataTable
            Get
                Return Me.tablesp_GenAgentAUMListing
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenerateAgentTrailerHist() As sp_GenerateAgentTrailerHistDataTable
            Get
                Return Me.tablesp_GenerateAgentTrailerHist
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AgentTrailerHst() As v_AgentTrailerHstDataTable
            Get
                Return Me.tablev_AgentTrailerHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property CommChartCalsavo() As CommChartCalsavoDataTable
            Get
                ' Keyed on four columns in the order qFundComCategory, qAgentComCategory,
                ' AccountCAT, Rank, which is also the order in which Rows.Find expects its values.
                Return Me.tableCommChartCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property MasterAgentHst() As MasterAgentHstDataTable
            Get
                ' The returned table declares no key, so it keeps every row it is given,
                ' duplicates included, and Rows.Find on it throws a MissingPrimaryKeyException.
                Return Me.tableMasterAgentHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spBulkCreateCommChart() As spBulkCreateCommChartDataTable
            Get
                Return Me.tablespBulkCreateCommChart
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgencyCalsavo() As AgencyCalsavoDataTable
            Get
                Return Me.tableAgencyCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentPaymentTrn() As AgentPaymentTrnDataTable
            Get
                ' The payment table numbers its rows itself through the auto-increment qPaymentID
                ' key, so a caller adds rows without setting an ID.
                Return Me.tableAgentPaymentTrn
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SubAgentTypeCalsavo() As SubAgentTypeCalsavoDataTable
            Get
                Return Me.tableSubAgentTypeCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetAgentAccountCommSum() As spGetAgentAccountCommSumDataTable
            Get
                Return Me.tablespGetAgentAccountCommSum
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetAgentAccountCommDetails() As spGetAgentAccountCommDetailsDataTable
            Get
                Return Me.tablespGetAgentAccountCommDetails
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AgentAccountHst() As v_AgentAccountHstDataTable
            Get
                Return Me.tablev_AgentAccountHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AgentOverrideHistory() As v_AgentOverrideHistoryDataTable
            Get
                Return Me.tablev_AgentOverrideHistory
            End Get
        End Property

        ''' <summary>
        ''' Handler signature for typed change notifications on AgentAccountHst rows. The sender is
        ''' the raising table, and e supplies the row already typed as AgentAccountHstRow together
        ''' with its DataRowAction, so a handler needs no cast.
        ''' </summary>
        Public Delegate Sub AgentAccountHstRowChangeEventHandler(ByVal sender As Object, ByVal e As AgentAccountHstRowChangeEvent)

        ''' <summary>
        ''' Same handler shape for spGetAgentListing. Its argument class,
        ''' spGetAgentListingRowChangeEvent, fixes the row type, so a method written for this
        ''' delegate takes only spGetAgentListingRow arguments and cannot serve another table's
        ''' typed rows.
        ''' </summary>
        Public Delegate Sub spGetAgentListingRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetAgentListingRowChangeEvent)

        Public Delegate Sub TrailerCommCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As TrailerCommCalsavoRowChangeEvent)

        ''' <summary>
        ''' Handler signature matching the argument that AgentCalsavoHstDataTable builds in its
        ''' OnRowChanging, OnRowDeleting and OnRowDeleted overrides below. Each override wraps the
        ''' affected row and its action in an AgentCalsavoHstRowChangeEvent.
        ''' </summary>
        Public Delegate Sub AgentCalsavoHstRowChangeEventHandler(ByVal sender As Object, ByVal e As AgentCalsavoHstRowChangeEvent)

        Partial Public Class AgentAccountHstDataTable

            ''' <summary>
            ''' Names the table before InitClass runs, so the table already has its final name while
            ''' its schema is set, and BeginInit and EndInit bracket that setup. The name is also
            ''' what Tables("AgentAccountHst") and the XML element of each row use, so renaming it
            ''' breaks lookups by that string.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AgentAccountHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Builds a table from an existing DataTable by handing both to
            ''' TypedDataSetSupport.CopyTableSettings. It does not run InitClass itself, so the
            ''' resulting shape depends on what that call transfers from the source table.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub
        End Class

        Partial Public Class AgentAccountHstRow
            Inherits DataRow

            ''' <summary>
            ''' The row's typed table, cached once so that accessors reach typed members of the
            ''' table without a cast on every access.
            ''' </summary>
            Private tableAgentAccountHst As AgentAccountHstDataTable

            ''' <summary>
            ''' Only a DataTable supplies a DataRowBuilder, so this constructor runs when the table
            ''' creates the row, for example in NewRow. By then Me.Table is set, and the cast
            ''' assumes that table is an AgentAccountHstDataTable.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentAccountHst = CType(Me.Table,AgentAccountHstDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Event argument that pairs a typed row with the DataRowAction that produced it. Both
        ''' values are set once in the constructor and exposed read-only, so one handler cannot
        ''' replace the row or action that the next handler sees.
        ''' </summary>
        Public Class AgentAccountHstRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As AgentAccountHstRow
            Private eventAction As DataRowAction

            ''' <summary>
            ''' Stores both values exactly as given. A Nothing row is accepted and passed on to
            ''' handlers unchanged.
            ''' </summary>
            Public Sub New(ByVal row As AgentAccountHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As AgentAccountHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            ''' <summary>
            ''' Tells handlers what happened to the row, for example DataRowAction.Add for a newly
            ''' added row, Change for an edit and Delete for a deletion.
            ''' </summary>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        Partial Public Class sp_CreateAgentPairDataTable

            ''' <summary>
            ''' Has nothing to bind because the table keeps no column fields, so running it after a
            ''' copy or clone leaves the table as it is.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Adds no columns, so the table takes its whole shape from what is loaded into it. For
            ''' example, DataAdapter.Fill with its default MissingSchemaAction of Add creates the
            ''' columns of the result.
            ''' </summary>
            Private Sub InitClass()
            End Sub

            ''' <summary>
            ''' The DataTable calls this override whenever it builds a row for this table, NewRow
            ''' included. Every row it creates is therefore an sp_CreateAgentPairRow, and casting
            ''' any of its rows to that type succeeds.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_CreateAgentPairRow(builder)
            End Function

            ''' <summary>
            ''' Tells the DataTable base which class its rows are. The base uses it where it builds
            ''' arrays of rows for this table, such as the result of Select.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_CreateAgentPairRow)
            End Function

            ''' <summary>
            ''' Builds the XML schema type for this table. It creates a new dsAgent, which runs the
            ''' whole InitClass with all 33 tables, and takes that dataset's schema from
            ''' GetSchemaSerializable. It then passes the schema set, the dataset, that schema and
            ''' the name "sp_CreateAgentPairDataTable" to TypedDataSetSupport.TypedTableSchema and
            ''' returns what that call returns.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' The method is Shared and has no instance to use, so it builds its own dataset.
                ' The schema therefore reflects only the declared structure, never columns added
                ' to a live instance at run time, and each call pays for constructing a whole
                ' dsAgent.
                Dim ds As dsAgent = New dsAgent()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "sp_CreateAgentPairDataTable")
            End Function
        End Class

        Partial Public Class sp_CreateAgentPairRow
            Inherits DataRow

            Private tablesp_CreateAgentPair As sp_CreateAgentPairDataTable

            ''' <summary>
            ''' Runs once for each row the table builds and caches the table cast to
            ''' spGetAgentListingDataTable; the cast holds as long as rows come from that table.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_CreateAgentPair = CType(Me.Table,sp_CreateAgentPairDataTable)
            End Sub
        End Class

        Partial Public Class spGetAgentListingDataTable

            ''' <summary>
            ''' Sets TableName, which is both the key for Tables("spGetAgentListing") and the XML
            ''' element name of each row, before InitClass builds the schema inside the BeginInit
            ''' and EndInit bracket.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetAgentListing"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub
        End Class

        Partial Public Class spGetAgentListingRow
            Inherits DataRow

            Private tablespGetAgentListing As spGetAgentListingDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespGetAgentListing = CType(Me.Table,spGetAgentListingDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Event argument for spGetAgentListing rows. The row and action are fixed at construction,
        ''' so all handlers of one notification see the same pair.
        ''' </summary>
        Public Class spGetAgentListingRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As spGetAgentListingRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As spGetAgentListingRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As spGetAgentListingRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        Partial Public Class TrailerCommCalsavoDataTable

            ''' <summary>
            ''' Same construction order as the other named tables: the name is set first, then the
            ''' schema is built inside BeginInit and EndInit, so TrailerCommCalsavo is complete
            ''' before InitClass in dsAgent adds it to Tables.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "TrailerCommCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub
        End Class

        Partial Public Class TrailerCommCalsavoRow
            Inherits DataRow

            Private tableTrailerCommCalsavo As TrailerCommCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableTrailerCommCalsavo = CType(Me.Table,TrailerCommCalsavoDataTable)
            End Sub
        End Class

        Public Class TrailerCommCalsavoRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As TrailerCommCalsavoRow
            Private eventAction As DataRowAction

            ''' <summary>
            ''' Keeps the row and the action exactly as passed. The Action value tells a handler
            ''' whether the row was added, changed or deleted, because the same argument class
            ''' serves every kind of notification.
            ''' </summary>
            Public Sub New(ByVal row As TrailerCommCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As TrailerCommCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        Partial Public Class AgentCalsavoDataTable

            ''' <summary>
            ''' Gives typed positional access through Me.Rows(index) for index 0 to Rows.Count - 1,
            ''' so with 3 rows index 3 throws an IndexOutOfRangeException. Rows come in the order
            ''' they were added or loaded, not sorted by qAgentCode. The cast holds because
            ''' NewRowFromBuilder below creates every row of this table as an AgentCalsavoRow.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The base Clone copies the structure, columns and constraints but no rows, and
            ''' creates the new table through CreateInstance. InitVars then binds the 40 column
            ''' fields of the clone to the clone's own columns by name, so typed accessors used on
            ''' the clone read its columns rather than the source's.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AgentCalsavoDataTable = CType(MyBase.Clone,AgentCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' DataTable's Clone and Copy create their new table through this override, so both
            ''' return an AgentCalsavoDataTable rather than a plain DataTable, which the CType in
            ''' Clone relies on.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Rebinds each column field by looking up its name in Columns. The name indexer
            ''' returns Nothing for an absent name, so every name here must match the one InitClass
            ''' adds, or that field stays empty and the typed code that uses it fails.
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

            ''' <summary>
            ''' Adds the 40 columns in a fixed order that becomes their ordinal: qAgentCode is
            ''' column 0, Rank 27, TrailerFlag 28 and LastKeyInDate 39. ItemArray and any positional
            ''' access follow this order, so inserting a column shifts every later index.
            ''' </summary>
            Private Sub InitClass()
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
                ' Rank is an Integer column. A value assigned through the row is converted to
                ' Integer, so "5" is stored as 5, while a value that cannot convert, such as
                ' "five", throws an ArgumentException naming the column.
                Me.columnRank = MyBase.Columns.Add("Rank", GetType(Integer))
                ' TrailerFlag is Boolean, so reading it through row("TrailerFlag") gives True or
                ' False, or DBNull.Value when the cell was never set.
                Me.columnTrailerFlag = MyBase.Columns.Add("TrailerFlag", GetType(Boolean))
                Me.columnBankAccount1 = MyBase.Columns.Add("BankAccount1", GetType(Integer))
                Me.columnBankAccount2 = MyBase.Columns.Add("BankAccount2", GetType(Integer))
                Me.columnGSTRegNo = MyBase.Columns.Add("GSTRegNo", GetType(String))
                Me.columnGSTRegDate = MyBase.Columns.Add("GSTRegDate", GetType(Date))
                ' BaseRateOvr is Decimal, so a rate such as 0.15 is stored exactly as 0.15 rather
                ' than as the binary approximation a Double column would hold.
                Me.columnBaseRateOvr = MyBase.Columns.Add("BaseRateOvr", GetType(Decimal))
                Me.columnCrSettlementLag = MyBase.Columns.Add("CrSettlementLag", GetType(String))
                ' SubAgentType is an Integer, the same type as the SubAgentTypeCalsavo key, so an
                ' agent's value can be passed directly to SubAgentTypeCalsavo.Rows.Find.
                Me.columnSubAgentType = MyBase.Columns.Add("SubAgentType", GetType(Integer))
                Me.columnqCompanyID = MyBase.Columns.Add("qCompanyID", GetType(String))
                Me.columnFXSource = MyBase.Columns.Add("FXSource", GetType(String))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                ' Passing True for isPrimaryKey makes this constraint the table's PrimaryKey, so
                ' Rows.Find takes a single qAgentCode value. While constraints are enforced,
                ' adding a second row whose qAgentCode already exists throws a
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentCode}, true))
                ' A row without a qAgentCode cannot join the table. Calling Rows.Add on a new row
                ' whose qAgentCode was never set throws a NoNullAllowedException.
                Me.columnqAgentCode.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' The row from NewRow is detached and holds the columns' default values. It is not in
            ''' Rows until the caller passes it to Rows.Add, which is where the key and non-null
            ''' checks run.
            ''' </summary>
            Public Function NewAgentCalsavoRow() As AgentCalsavoRow
                Return CType(Me.NewRow,AgentCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentCalsavoRow)
            End Function

            ''' <summary>
            ''' Returns the schema type for AgentCalsavo under the name "AgentCalsavoDataTable".
            ''' Like every GetTypedTableSchema here, it constructs a whole dsAgent with all 33
            ''' tables on each call, so a caller that needs it repeatedly does better to keep the
            ''' result.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim ds As dsAgent = New dsAgent()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "AgentCalsavoDataTable")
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

        Partial Public Class AgentCalsavoHstDataTable

            ''' <summary>
            ''' Same setup order as the other named tables: TableName "AgentCalsavoHst" is set
            ''' first, then the schema is built inside BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AgentCalsavoHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Runs the base handler first, which raises DataTable's own RowChanging event, and
            ''' then raises the typed AgentCalsavoHstRowChanging event. Untyped subscribers
            ''' therefore see each change before typed ones, and an exception thrown by either stops
            ''' the change before it is applied.
            ''' </summary>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' AgentCalsavoHstRowChangingEvent is the hidden delegate field behind the event
                ' and is Nothing while no handler is attached. This check skips building the
                ' argument object when nobody listens.
                If (Not (Me.AgentCalsavoHstRowChangingEvent) Is Nothing) Then
                    ' Wraps the row, cast to AgentCalsavoHstRow, together with the action reported
                    ' by the base. The cast assumes every row of this table is of that class.
                    RaiseEvent AgentCalsavoHstRowChanging(Me, New AgentCalsavoHstRowChangeEvent(CType(e.Row,AgentCalsavoHstRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised after the row is marked deleted, so its current values can no longer be read.
            ''' For a row that had been loaded or accepted, a handler must ask for
            ''' DataRowVersion.Original, as in row("col", DataRowVersion.Original); otherwise it
            ''' gets a DeletedRowInaccessibleException.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.AgentCalsavoHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent AgentCalsavoHstRowDeleted(Me, New AgentCalsavoHstRowChangeEvent(CType(e.Row,AgentCalsavoHstRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before the deletion takes effect, so the row's values are still readable
            ''' here, and an exception thrown by a handler stops the delete.
            ''' </summary>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.AgentCalsavoHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent AgentCalsavoHstRowDeleting(Me, New AgentCalsavoHstRowChangeEvent(CType(e.Row,AgentCalsavoHstRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ''' no deleted row remains for a later update to send. Passing a row that is not in this
            ''' table throws an ArgumentException.
            ''' </summary>
            Public Sub RemoveAgentCalsavoHstRow(ByVal row As AgentCalsavoHstRow)
                Me.Rows.Remove(row)
            End Sub
        End Class

        Partial Public Class AgentCalsavoHstRow
            Inherits DataRow

            Private tableAgentCalsavoHst As AgentCalsavoHstDataTable

            ''' <summary>
            ''' Caches the owning table for this row; Me.Table is already set when the builder hands
            ''' the row over.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentCalsavoHst = CType(Me.Table,AgentCalsavoHstDataTable)
            End Sub
        End Class

        Public Class AgentCalsavoHstRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As AgentCalsavoHstRow
            Private eventAction As DataRowAction

            ''' <summary>
            ''' Stores the row and its action for handlers of the three overrides above. For a
            ''' deletion the Action is Delete, and the row may already be in the Deleted state.
            ''' </summary>
            Public Sub New(ByVal row As AgentCalsavoHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As AgentCalsavoHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        Partial Public Class AgentUplineDataTable
            Inherits TypedTableBase(Of AgentUplineRow)

            ''' <summary>
            ''' Keeps two column fields. As a TypedTableBase, the table can be walked with For Each
            ''' or queried with LINQ as AgentUplineRow items without casts.
            ''' </summary>
            Private columnqAgentCode As DataColumn
            Private columnqAgentComCategory As DataColumn

            ''' <summary>
            ''' Builds the two columns through InitClass. The table declares no key, so it accepts
            ''' two rows with the same qAgentCode and qAgentComCategory, and Rows.Find on it throws
            ''' a MissingPrimaryKeyException.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AgentUpline"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentUplineRow
                Get
                    Return CType(Me.Rows(index),AgentUplineRow)
                End Get
            End Property

            ''' <summary>
            ''' After the base Clone, InitVars ties the two fields to the columns actually present
            ''' in the returned clone, so code reading qAgentCode through the clone's fields uses
            ''' the clone's own columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AgentUplineDataTable = CType(MyBase.Clone,AgentUplineDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Builds the new instance through the public constructor, so a table created for Clone
            ''' or Copy starts named "AgentUpline" and with both columns.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentUplineDataTable()
            End Function

            ''' <summary>
            ''' Name lookups of the two columns. They must spell qAgentCode and qAgentComCategory
            ''' exactly as InitClass adds them, or the fields end up Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
            End Sub

            ''' <summary>
            ''' Adds the two String columns in ordinal order, qAgentCode at 0 and qAgentComCategory
            ''' at 1, with no key and no non-null rule, so both columns may hold DBNull.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                Me.columnqAgentComCategory = MyBase.Columns.Add("qAgentComCategory", GetType(String))
            End Sub

            ''' <summary>
            ''' Returns a detached row whose two cells hold DBNull until set. With no key on the
            ''' table, Rows.Add never rejects it for a duplicate.
            ''' </summary>
            Public Function NewAgentUplineRow() As AgentUplineRow
                Return CType(Me.NewRow,AgentUplineRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentUplineRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentUplineRow)
            End Function
        End Class

        Partial Public Class AgentUplineRow
            Inherits DataRow

            Private tableAgentUpline As AgentUplineDataTable

            ''' <summary>
            ''' Caches the owning table as AgentUplineDataTable for this row.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentUpline = CType(Me.Table,AgentUplineDataTable)
            End Sub
        End Class

        Partial Public Class CommRelationshipCalsavoDataTable
            Inherits TypedTableBase(Of CommRelationshipCalsavoRow)

            ''' <summary>
            ''' Four column fields. qAgentComCategory, MasterRank and SubRank together form the key,
            ''' and OvrRate holds the value stored for each combination.
            ''' </summary>
            Private columnqAgentComCategory As DataColumn
            Private columnMasterRank As DataColumn
            Private columnSubRank As DataColumn
            Private columnOvrRate As DataColumn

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
            ''' Exposes the DataColumn objects through which the row properties read and write. Each
            ''' property returns the field set by InitClass or InitVars.
            ''' </summary>
            Public ReadOnly Property qAgentComCategoryColumn() As DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property

            Public ReadOnly Property MasterRankColumn() As DataColumn
                Get
                    Return Me.columnMasterRank
                End Get
            End Property

            Public ReadOnly Property SubRankColumn() As DataColumn
                Get
                    Return Me.columnSubRank
                End Get
            End Property

            Public ReadOnly Property OvrRateColumn() As DataColumn
                Get
                    Return Me.columnOvrRate
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As CommRelationshipCalsavoRow
                Get
                    Return CType(Me.Rows(index),CommRelationshipCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone carries the same three-column key but no rows, and InitVars points its
            ''' four fields at its own columns.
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
            ''' Looks up all four columns by name. The spellings must match InitClass, since the
            ''' typed row properties go through these fields.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnMasterRank = MyBase.Columns("MasterRank")
                Me.columnSubRank = MyBase.Columns("SubRank")
                Me.columnOvrRate = MyBase.Columns("OvrRate")
            End Sub

            ''' <summary>
            ''' Adds the columns in ordinal order: qAgentComCategory 0, MasterRank 1, SubRank 2 and
            ''' OvrRate 3.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentComCategory = MyBase.Columns.Add("qAgentComCategory", GetType(String))
                Me.columnMasterRank = MyBase.Columns.Add("MasterRank", GetType(Integer))
                Me.columnSubRank = MyBase.Columns.Add("SubRank", GetType(Integer))
                Me.columnOvrRate = MyBase.Columns.Add("OvrRate", GetType(Decimal))
                ' The three columns form one primary key. Under category "C1", rows with ranks (3,
                ' 1) and (3, 2) coexist, and so do (3, 1) and (1, 3), but adding a second (3, 1)
                ' row throws a ConstraintException while constraints are enforced.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentComCategory, Me.columnMasterRank, Me.columnSubRank}, true))
                ' Every key column must hold a value, so adding a row with any of
                ' qAgentComCategory, MasterRank or SubRank unset throws a NoNullAllowedException.
                ' OvrRate is left nullable.
                Me.columnqAgentComCategory.AllowDBNull = false
                Me.columnMasterRank.AllowDBNull = false
                Me.columnSubRank.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached typed row. All three key properties need setting before Rows.Add,
            ''' or the non-null rules reject it.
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

            Private tableCommRelationshipCalsavo As CommRelationshipCalsavoDataTable

            ''' <summary>
            ''' Caches the typed table so the four properties reach its column objects directly.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableCommRelationshipCalsavo = CType(Me.Table,CommRelationshipCalsavoDataTable)
            End Sub

            ''' <summary>
            ''' The getter converts the cell straight to String. A DBNull cell cannot convert and
            ''' throws an InvalidCastException, so the getter depends on the column's non-null rule.
            ''' </summary>
            Public Property qAgentComCategory() As String
                Get
                    Return CType(Me(Me.tableCommRelationshipCalsavo.qAgentComCategoryColumn),String)
                End Get
                Set
                    ' Setting a key column on a row already in the table is checked at once.
                    ' Changing qAgentComCategory so that all three key values equal another row's
                    ' throws a ConstraintException, unless the row is between BeginEdit and
                    ' EndEdit, where the check waits for EndEdit.
                    Me(Me.tableCommRelationshipCalsavo.qAgentComCategoryColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' MasterRank is an Integer key part, so the getter never meets DBNull on a row that
            ''' passed Rows.Add.
            ''' </summary>
            Public Property MasterRank() As Integer
                Get
                    Return CType(Me(Me.tableCommRelationshipCalsavo.MasterRankColumn),Integer)
                End Get
                Set
                    Me(Me.tableCommRelationshipCalsavo.MasterRankColumn) = value
                End Set
            End Property

            Public Property SubRank() As Integer
                Get
                    Return CType(Me(Me.tableCommRelationshipCalsavo.SubRankColumn),Integer)
                End Get
                Set
                    Me(Me.tableCommRelationshipCalsavo.SubRankColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' OvrRate allows DBNull, and the getter converts straight to Decimal, so reading it on
            ''' a row whose rate was never set throws an InvalidCastException. Check
            ''' IsNull(OvrRateColumn) first.
            ''' </summary>
            Public Property OvrRate() As Decimal
                Get
                    Return CType(Me(Me.tableCommRelationshipCalsavo.OvrRateColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCommRelationshipCalsavo.OvrRateColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class AgentRankingDetailsDataTable
            Inherits TypedTableBase(Of AgentRankingDetailsRow)

            ''' <summary>
            ''' Builds its six columns directly in the constructor, without an InitClass and without
            ''' BeginInit and EndInit. Their ordinals are AgentCode 0, AgentName 1, AgentRank 2,
            ''' SubAgentCode 3, SubAgentName 4 and SubAgentRank 5. No key is declared, so duplicate
            ''' rows are kept and Rows.Find throws a MissingPrimaryKeyException.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AgentRankingDetails"
                ' The ranking columns FormAgentAction reads.
                MyBase.Columns.Add("AgentCode", GetType(String))
                MyBase.Columns.Add("AgentName", GetType(String))
                ' AgentRank and SubAgentRank are Integer, so a row's ranks read as
                ' row("AgentRank") come back boxed as Integer, or as DBNull when unset.
                MyBase.Columns.Add("AgentRank", GetType(Integer))
                MyBase.Columns.Add("SubAgentCode", GetType(String))
                MyBase.Columns.Add("SubAgentName", GetType(String))
                MyBase.Columns.Add("SubAgentRank", GetType(Integer))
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
            ''' Empty because the table keeps no column fields. Its columns are reached by name, for
            ''' example row("SubAgentRank").
            ''' </summary>
            Friend Sub InitVars()
            End Sub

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
            ''' Sets only the table name. The table has no columns and no key until data is loaded
            ''' into it, so its shape comes entirely from what is loaded.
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
            ''' Nothing to rebind, since the table holds no column fields.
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

            ''' <summary>
            ''' Caches the owning table for the row; the table declares no typed accessors on its
            ''' rows, so values are read by column name.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableMasterAgentOvrrate = CType(Me.Table,MasterAgentOvrrateDataTable)
            End Sub
        End Class

        Partial Public Class AgentGroupCalsavoDataTable
            Inherits TypedTableBase(Of AgentGroupCalsavoRow)

            ''' <summary>
            ''' The two column fields. qAgentGroupCode is the key and Description its text.
            ''' </summary>
            Private columnqAgentGroupCode As DataColumn
            Private columnDescription As DataColumn

            ''' <summary>
            ''' Named first, then given its two columns and key through InitClass inside BeginInit
            ''' and EndInit.
            ''' </summary>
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

            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentGroupCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentGroupCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone keeps the qAgentGroupCode key but no rows, and InitVars rebinds both
            ''' fields to the clone's columns.
            ''' </summary>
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

            ''' <summary>
            ''' Adds qAgentGroupCode as column 0 and Description as column 1.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentGroupCode = MyBase.Columns.Add("qAgentGroupCode", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                ' qAgentGroupCode alone is the primary key, so Rows.Find("G1") returns the single
                ' group "G1", and adding a second "G1" throws a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentGroupCode}, true))
                ' A group row without a code is rejected with a NoNullAllowedException when it is
                ' added.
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

            ''' <summary>
            ''' The key property. Changing it on a row in the table to a code another row has throws
            ''' a ConstraintException, unless inside BeginEdit.
            ''' </summary>
            Public Property qAgentGroupCode() As String
                Get
                    Return CType(Me(Me.tableAgentGroupCalsavo.qAgentGroupCodeColumn),String)
                End Get
                Set
                    Me(Me.tableAgentGroupCalsavo.qAgentGroupCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Description may be DBNull, and the getter converts straight to String, so reading an
            ''' unset description throws an InvalidCastException.
            ''' </summary>
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableAgentGroupCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableAgentGroupCalsavo.DescriptionColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class AgentComCategoryCalsavoDataTable
            Inherits TypedTableBase(Of AgentComCategoryCalsavoRow)

            ''' <summary>
            ''' Four column fields: the qAgentComCategory key, its Description and the LastKeyInDate
            ''' and LastKeyInBy stamps.
            ''' </summary>
            Private columnqAgentComCategory As DataColumn
            Private columnDescription As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Named "AgentComCategoryCalsavo" before InitClass, inside BeginInit and EndInit.
            ''' </summary>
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

            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property

            ''' <summary>
            ''' Column object behind the LastKeyInDate row property. Being a Date column, it
            ''' converts assigned values to DateTime.
            ''' </summary>
            Public ReadOnly Property LastKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property

            Public ReadOnly Property LastKeyInByColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentComCategoryCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentComCategoryCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone carries the qAgentComCategory key and no rows, and InitVars rebinds the
            ''' four fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AgentComCategoryCalsavoDataTable = CType(MyBase.Clone,AgentComCategoryCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentComCategoryCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Name lookups for the four columns. The spellings must match InitClass exactly for
            ''' the typed properties to work on clones.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Column ordinals: qAgentComCategory 0, Description 1, LastKeyInDate 2, LastKeyInBy 3.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentComCategory = MyBase.Columns.Add("qAgentComCategory", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' qAgentComCategory alone is the primary key, so the category "C1" can exist only
                ' once, and Rows.Find("C1") gives that row or Nothing.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentComCategory}, true))
                Me.columnqAgentComCategory.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row. Its qAgentComCategory must be set before Rows.Add or the
            ''' non-null rule rejects it.
            ''' </summary>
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

            ''' <summary>
            ''' Reads the key as String; the non-null rule means a row in the table always has a
            ''' value here.
            ''' </summary>
            Public Property qAgentComCategory() As String
                Get
                    Return CType(Me(Me.tableAgentComCategoryCalsavo.qAgentComCategoryColumn),String)
                End Get
                Set
                    Me(Me.tableAgentComCategoryCalsavo.qAgentComCategoryColumn) = value
                End Set
            End Property

            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableAgentComCategoryCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableAgentComCategoryCalsavo.DescriptionColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' LastKeyInDate may be DBNull, and the getter converts straight to Date, so reading it
            ''' on a row where it was never set throws an InvalidCastException.
            ''' </summary>
            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableAgentComCategoryCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableAgentComCategoryCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' LastKeyInBy is nullable as well, so the same DBNull rule applies to this getter.
            ''' </summary>
            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableAgentComCategoryCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableAgentComCategoryCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class AgentFundTrailerCalsavoDataTable
            Inherits TypedTableBase(Of AgentFundTrailerCalsavoRow)

            ''' <summary>
            ''' Six column fields. qAgentGroupCode and qFundCode form the key, two Decimal trailer
            ''' rates are stored per pair, and KeyInDate and KeyInBy stamp the entry.
            ''' </summary>
            Private columnqAgentGroupCode As DataColumn
            Private columnqFundCode As DataColumn
            Private columnTrailerRate1 As DataColumn
            Private columnTrailerRate2 As DataColumn
            Private columnKeyInDate As DataColumn
            Private columnKeyInBy As DataColumn

            ''' <summary>
            ''' Named first, then built through InitClass inside BeginInit and EndInit.
            ''' </summary>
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

            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property

            ''' <summary>
            ''' Column object for the first trailer rate, a Decimal column that the TrailerRate1 row
            ''' property reads through.
            ''' </summary>
            Public ReadOnly Property TrailerRate1Column() As DataColumn
                Get
                    Return Me.columnTrailerRate1
                End Get
            End Property

            Public ReadOnly Property TrailerRate2Column() As DataColumn
                Get
                    Return Me.columnTrailerRate2
                End Get
            End Property

            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property

            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentFundTrailerCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentFundTrailerCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone keeps the two-column key and no rows, and InitVars rebinds all six fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AgentFundTrailerCalsavoDataTable = CType(MyBase.Clone,AgentFundTrailerCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AgentFundTrailerCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Name lookups for the six columns. They must match InitClass letter for letter, since
            ''' the typed row properties depend on these fields.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAgentGroupCode = MyBase.Columns("qAgentGroupCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnTrailerRate1 = MyBase.Columns("TrailerRate1")
                Me.columnTrailerRate2 = MyBase.Columns("TrailerRate2")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub

            ''' <summary>
            ''' Column ordinals: qAgentGroupCode 0, qFundCode 1, TrailerRate1 2, TrailerRate2 3,
            ''' KeyInDate 4, KeyInBy 5.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentGroupCode = MyBase.Columns.Add("qAgentGroupCode", GetType(String))
                Me.columnqFundCode = MyBase.Columns.Add("qFundCode", GetType(String))
                Me.columnTrailerRate1 = MyBase.Columns.Add("TrailerRate1", GetType(Decimal))
                Me.columnTrailerRate2 = MyBase.Columns.Add("TrailerRate2", GetType(Decimal))
                Me.columnKeyInDate = MyBase.Columns.Add("KeyInDate", GetType(Date))
                Me.columnKeyInBy = MyBase.Columns.Add("KeyInBy", GetType(String))
                ' The two code columns form the primary key. ("G1", "F1") and ("G2", "F1")
                ' coexist, while a second ("G1", "F1") throws a ConstraintException, and Find
                ' takes them in the order New Object() {"G1", "F1"}.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentGroupCode, Me.columnqFundCode}, true))
                ' Both key parts must be set, otherwise Rows.Add throws a NoNullAllowedException.
                Me.columnqAgentGroupCode.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row. Set qAgentGroupCode and qFundCode before Rows.Add, because
            ''' the key and non-null checks run there.
            ''' </summary>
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

            ''' <summary>
            ''' Changing a key part on a row in the table is checked immediately against every other
            ''' row's pair, unless the row is inside BeginEdit.
            ''' </summary>
            Public Property qAgentGroupCode() As String
                Get
                    Return CType(Me(Me.tableAgentFundTrailerCalsavo.qAgentGroupCodeColumn),String)
                End Get
                Set
                    Me(Me.tableAgentFundTrailerCalsavo.qAgentGroupCodeColumn) = value
                End Set
            End Property

            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableAgentFundTrailerCalsavo.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableAgentFundTrailerCalsavo.qFundCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' TrailerRate1 may be DBNull, and reading it through this Decimal getter then throws
            ''' an InvalidCastException.
            ''' </summary>
            Public Property TrailerRate1() As Decimal
                Get
                    Return CType(Me(Me.tableAgentFundTrailerCalsavo.TrailerRate1Column),Decimal)
                End Get
                Set
                    Me(Me.tableAgentFundTrailerCalsavo.TrailerRate1Column) = value
                End Set
            End Property

            Public Property TrailerRate2() As Decimal
                Get
                    Return CType(Me(Me.tableAgentFundTrailerCalsavo.TrailerRate2Column),Decimal)
                End Get
                Set
                    Me(Me.tableAgentFundTrailerCalsavo.TrailerRate2Column) = value
                End Set
            End Property

            ''' <summary>
            ''' KeyInDate is nullable, and the getter converts straight to Date, so an unset stamp
            ''' throws an InvalidCastException on read.
            ''' </summary>
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableAgentFundTrailerCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableAgentFundTrailerCalsavo.KeyInDateColumn) = value
                End Set
            End Property

            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableAgentFundTrailerCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableAgentFundTrailerCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class AgentGroupAssignCalsavoDataTable
            Inherits TypedTableBase(Of AgentGroupAssignCalsavoRow)

            ''' <summary>
            ''' Four column fields. qAgentGroupCode and qAgentCode form the key, and KeyInDate and
            ''' KeyInBy record the entry.
            ''' </summary>
            Private columnqAgentGroupCode As DataColumn
            Private columnqAgentCode As DataColumn
            Private columnKeyInDate As DataColumn
            Private columnKeyInBy As DataColumn

            ''' <summary>
            ''' Named "AgentGroupAssignCalsavo" first, then built through InitClass inside BeginInit
            ''' and EndInit.
            ''' </summary>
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

            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property

            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property

            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentGroupAssignCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentGroupAssignCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone keeps the two-column key and no rows, and InitVars rebinds its four
            ''' fields.
            ''' </summary>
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

            ''' <summary>
            ''' Column ordinals: qAgentGroupCode 0, qAgentCode 1, KeyInDate 2, KeyInBy 3.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentGroupCode = MyBase.Columns.Add("qAgentGroupCode", GetType(String))
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                Me.columnKeyInDate = MyBase.Columns.Add("KeyInDate", GetType(Date))
                Me.columnKeyInBy = MyBase.Columns.Add("KeyInBy", GetType(String))
                ' The group and agent codes form the primary key. ("G1", "X1") and ("G2", "X1")
                ' are both accepted, but adding ("G1", "X1") a second time throws a
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentGroupCode, Me.columnqAgentCode}, true))
                Me.columnqAgentGroupCode.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached assignment row. Both codes must be set before Rows.Add.
            ''' </summary>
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

            Public Property qAgentGroupCode() As String
                Get
                    Return CType(Me(Me.tableAgentGroupAssignCalsavo.qAgentGroupCodeColumn),String)
                End Get
                Set
                    Me(Me.tableAgentGroupAssignCalsavo.qAgentGroupCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Setting qAgentCode on a row in the table to a value that makes its pair match
            ''' another row throws a ConstraintException outside BeginEdit and EndEdit.
            ''' </summary>
            Public Property qAgentCode() As String
                Get
                    Return CType(Me(Me.tableAgentGroupAssignCalsavo.qAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.tableAgentGroupAssignCalsavo.qAgentCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' KeyInDate accepts DBNull, and this getter then throws an InvalidCastException, so
            ''' check IsNull first.
            ''' </summary>
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableAgentGroupAssignCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableAgentGroupAssignCalsavo.KeyInDateColumn) = value
                End Set
            End Property

            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableAgentGroupAssignCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableAgentGroupAssignCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class AgentTypeCalsavoDataTable
            Inherits TypedTableBase(Of AgentTypeCalsavoRow)

            ''' <summary>
            ''' Four column fields: the qAgentType key, Description and the two last-entry stamps.
            ''' </summary>
            Private columnqAgentType As DataColumn
            Private columnDescription As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Named "AgentTypeCalsavo" first, then built through InitClass inside BeginInit and
            ''' EndInit.
            ''' </summary>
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

            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property

            Public ReadOnly Property LastKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property

            Public ReadOnly Property LastKeyInByColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgentTypeCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone keeps the qAgentType key but no rows, and InitVars points the four fields
            ''' at its columns.
            ''' </summary>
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

            ''' <summary>
            ''' Column ordinals: qAgentType 0, Description 1, LastKeyInDate 2, LastKeyInBy 3.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentType = MyBase.Columns.Add("qAgentType", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' qAgentType alone is the primary key, so each type code exists once, and
                ' Rows.Find("T1") returns that row or Nothing.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentType}, true))
                Me.columnqAgentType.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row whose qAgentType must be set before Rows.Add.
            ''' </summary>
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

            ''' <summary>
            ''' Reads the key as String; because the column forbids DBNull, a row in the table
            ''' always yields a value.
            ''' </summary>
            Public Property qAgentType() As String
                Get
                    Return CType(Me(Me.tableAgentTypeCalsavo.qAgentTypeColumn),String)
                End Get
                Set
                    Me(Me.tableAgentTypeCalsavo.qAgentTypeColumn) = value
                End Set
            End Property

            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableAgentTypeCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableAgentTypeCalsavo.DescriptionColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' LastKeyInDate is nullable, and reading an unset value through this Date getter
            ''' throws an InvalidCastException.
            ''' </summary>
            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableAgentTypeCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableAgentTypeCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableAgentTypeCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableAgentTypeCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class AttributeCalsavoDataTable
            Inherits TypedTableBase(Of AttributeCalsavoRow)

            ''' <summary>
            ''' Sets only the name. AttributeCalsavo has no columns or key until data is loaded into
            ''' it.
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
            ''' Nothing to rebind: the table holds no column fields.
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

            ''' <summary>
            ''' Caches the owning table for each row the table builds.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAttributeCalsavo = CType(Me.Table,AttributeCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class sp_GetAgentAccountHistoryDataTable
            Inherits TypedTableBase(Of sp_GetAgentAccountHistoryRow)

            ''' <summary>
            ''' Sets only the name, so sp_GetAgentAccountHistory starts without columns and takes
            ''' whatever columns the loaded result brings.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetAgentAccountHistory"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Positional typed access. On an empty table any index throws an
            ''' IndexOutOfRangeException, so check Rows.Count first.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetAgentAccountHistoryRow
                Get
                    Return CType(Me.Rows(index),sp_GetAgentAccountHistoryRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetAgentAccountHistoryRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetAgentAccountHistoryRow)
            End Function
        End Class

        Partial Public Class sp_GetAgentAccountHistoryRow
            Inherits DataRow

            Private tablesp_GetAgentAccountHistory As sp_GetAgentAccountHistoryDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GetAgentAccountHistory = CType(Me.Table,sp_GetAgentAccountHistoryDataTable)
            End Sub
        End Class

        Partial Public Class sp_GenAgentAccountHistDataTable
            Inherits TypedTableBase(Of sp_GenAgentAccountHistRow)

            ''' <summary>
            ''' Sets only the name. sp_GenAgentAccountHist holds no columns or key of its own until
            ''' data is loaded.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenAgentAccountHist"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GenAgentAccountHistRow
                Get
                    Return CType(Me.Rows(index),sp_GenAgentAccountHistRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GenAgentAccountHistRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GenAgentAccountHistRow)
            End Function
        End Class

        Partial Public Class sp_GenAgentAccountHistRow
            Inherits DataRow

            Private tablesp_GenAgentAccountHist As sp_GenAgentAccountHistDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GenAgentAccountHist = CType(Me.Table,sp_GenAgentAccountHistDataTable)
            End Sub
        End Class

        Partial Public Class sp_GenerateAgentOverridingHstDataTable
            Inherits TypedTableBase(Of sp_GenerateAgentOverridingHstRow)

            ''' <summary>
            ''' Sets only the name. sp_GenerateAgentOverridingHst gets its columns from what is
            ''' loaded, and with no key it keeps duplicate rows.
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

        Partial Public Class sp_RollAgentCommDataTable
            Inherits TypedTableBase(Of sp_RollAgentCommRow)

            ''' <summary>
            ''' Sets only the name. sp_RollAgentComm has no columns until data arrives, and no key.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_RollAgentComm"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_RollAgentCommRow
                Get
                    Return CType(Me.Rows(index),sp_RollAgentCommRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_RollAgentCommRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RollAgentCommRow)
            End Function
        End Class

        Partial Public Class sp_RollAgentCommRow
            Inherits DataRow

            Private tablesp_RollAgentComm As sp_RollAgentCommDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_RollAgentComm = CType(Me.Table,sp_RollAgentCommDataTable)
            End Sub
        End Class

        Partial Public Class sp_GenAgentAUMListingDataTable
            Inherits TypedTableBase(Of sp_GenAgentAUMListingRow)

            ''' <summary>
            ''' Sets only the name, so sp_GenAgentAUMListing is shaped by the data loaded into it.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenAgentAUMListing"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GenAgentAUMListingRow
                Get
                    Return CType(Me.Rows(index),sp_GenAgentAUMListingRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GenAgentAUMListingRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GenAgentAUMListingRow)
            End Function
        End Class

        Partial Public Class sp_GenAgentAUMListingRow
            Inherits DataRow

            Private tablesp_GenAgentAUMListing As sp_GenAgentAUMListingDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GenAgentAUMListing = CType(Me.Table,sp_GenAgentAUMListingDataTable)
            End Sub
        End Class

        Partial Public Class sp_GenerateAgentTrailerHistDataTable
            Inherits TypedTableBase(Of sp_GenerateAgentTrailerHistRow)

            ''' <summary>
            ''' Sets only the name. sp_GenerateAgentTrailerHist holds neither columns nor a key of
            ''' its own.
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

        Partial Public Class v_AgentTrailerHstDataTable
            Inherits TypedTableBase(Of v_AgentTrailerHstRow)

            ''' <summary>
            ''' The only column field kept for this table. The other three columns are reached by
            ''' name.
            ''' </summary>
            Private columnAgentcode As DataColumn

            ''' <summary>
            ''' Named "v_AgentTrailerHst" first, then given its four columns through InitClass
            ''' inside BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "v_AgentTrailerHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As v_AgentTrailerHstRow
                Get
                    Return CType(Me.Rows(index),v_AgentTrailerHstRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone has the same four columns but no rows, and InitVars rebinds the single
            ''' field.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As v_AgentTrailerHstDataTable = CType(MyBase.Clone,v_AgentTrailerHstDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New v_AgentTrailerHstDataTable()
            End Function

            ''' <summary>
            ''' Looks the column up as "Agentcode", matching InitClass. Columns lookups ignore case
            ''' when only one column matches, but XML written from this table uses the spelling as
            ''' given.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnAgentcode = MyBase.Columns("Agentcode")
            End Sub

            ''' <summary>
            ''' Column ordinals: Agentcode 0, EndDate 1, TrailerComm 2, TrailerCommGST 3. No key is
            ''' declared, so several rows for one agent and date are kept, and Rows.Find throws a
            ''' MissingPrimaryKeyException.
            ''' </summary>
            Private Sub InitClass()
                Me.columnAgentcode = MyBase.Columns.Add("Agentcode", GetType(String))
                ' The trailer columns UcHomeAgentListing shows.
                MyBase.Columns.Add("EndDate", GetType(Date))
                ' TrailerComm and TrailerCommGST are Decimal, so amounts such as 10.05 are stored
                ' exactly, and sums over rows add without rounding error.
                MyBase.Columns.Add("TrailerComm", GetType(Decimal))
                MyBase.Columns.Add("TrailerCommGST", GetType(Decimal))
            End Sub

            ''' <summary>
            ''' Returns a detached row with all four cells DBNull. With no key or non-null rule,
            ''' Rows.Add accepts it as is.
            ''' </summary>
            Public Function Newv_AgentTrailerHstRow() As v_AgentTrailerHstRow
                Return CType(Me.NewRow,v_AgentTrailerHstRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_AgentTrailerHstRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_AgentTrailerHstRow)
            End Function
        End Class

        Partial Public Class v_AgentTrailerHstRow
            Inherits DataRow

            Private tablev_AgentTrailerHst As v_AgentTrailerHstDataTable

            ''' <summary>
            ''' Caches the owning table as v_AgentTrailerHstDataTable for the row.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablev_AgentTrailerHst = CType(Me.Table,v_AgentTrailerHstDataTable)
            End Sub
        End Class

        Partial Public Class CommChartCalsavoDataTable
            Inherits TypedTableBase(Of CommChartCalsavoRow)

            ''' <summary>
            ''' Only qAgentComCategory is kept as a field. The six other columns are reached by
            ''' name, as the PrimaryKey line in InitClass does.
            ''' </summary>
            Private columnqAgentComCategory As DataColumn

            ''' <summary>
            ''' Named "CommChartCalsavo" first, then built through InitClass inside BeginInit and
            ''' EndInit.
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

            Default Public ReadOnly Property Item(ByVal index As Integer) As CommChartCalsavoRow
                Get
                    Return CType(Me.Rows(index),CommChartCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone copies the four-column key along with the columns but no rows, and
            ''' InitVars rebinds the one field.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As CommChartCalsavoDataTable = CType(MyBase.Clone,CommChartCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New CommChartCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Rebinds the only column field by name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
            End Sub

            ''' <summary>
            ''' Column ordinals: qAgentComCategory 0, qFundComCategory 1, AccountCAT 2, Rank 3,
            ''' CommRate 4, LastKeyInBy 5, LastKeyInDate 6. The key order below differs from this
            ''' ordinal order.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgentComCategory = MyBase.Columns.Add("qAgentComCategory", GetType(String))
                ' The chart's other columns, as UcHomeCALSAVOCommissionChart lists and saves them:
                ' one rate per fund category, agent category, account category and rank.
                MyBase.Columns.Add("qFundComCategory", GetType(String))
                MyBase.Columns.Add("AccountCAT", GetType(String))
                MyBase.Columns.Add("Rank", GetType(Integer))
                MyBase.Columns.Add("CommRate", GetType(Decimal))
                MyBase.Columns.Add("LastKeyInBy", GetType(String))
                MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                ' Setting PrimaryKey makes the four columns non-null and their combination unique,
                ' in key order qFundComCategory, qAgentComCategory, AccountCAT, Rank.
                ' Rows.Find(New Object() {"F1", "C1", "A", 2}) finds one rate, and adding another
                ' ("F1", "C1", "A", 2) row throws a ConstraintException.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qFundComCategory"), Me.columnqAgentComCategory, MyBase.Columns("AccountCAT"), MyBase.Columns("Rank")}
            End Sub

            ''' <summary>
            ''' Returns a detached row. All four key columns must be set before Rows.Add, since
            ''' PrimaryKey forbids DBNull in them.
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

            ''' <summary>
            ''' Caches the owning table for this row.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableCommChartCalsavo = CType(Me.Table,CommChartCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class MasterAgentHstDataTable
            Inherits TypedTableBase(Of MasterAgentHstRow)

            ''' <summary>
            ''' Fourteen column fields. The table sets no key or non-null rule, so any of these
            ''' columns may hold DBNull.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            Private columnqAgentCode As DataColumn
            Private columnqSubAgentCode As DataColumn
            Private columnsaleComRate As DataColumn
            Private columntrailerRate As DataColumn
            Private columnstartDate As DataColumn
            Private columnStatus As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnlastKeyInDate As DataColumn
            Private columnqLstLinkAgentCode As DataColumn
            Private columnAgentRank As DataColumn
            Private columnSubAgentRank As DataColumn
            Private columnLstLinkAgentRank As DataColumn
            Private columnOverrideRate As DataColumn

            ''' <summary>
            ''' Named "MasterAgentHst" first, then built through InitClass inside BeginInit and
            ''' EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "MasterAgentHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Ten of the fourteen columns have a Column property and typed row property.
            ''' saleComRate, trailerRate, startDate and Status have fields only, so rows reach them
            ''' by name, for example row("saleComRate").
            ''' </summary>
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property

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

            Public ReadOnly Property LastKeyInByColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property

            ''' <summary>
            ''' The column and property are spelled lastKeyInDate with a lower-case l, while
            ''' LastKeyInBy starts upper-case. Both spellings appear as written in XML output.
            ''' </summary>
            Public ReadOnly Property lastKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnlastKeyInDate
                End Get
            End Property

            Public ReadOnly Property qLstLinkAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqLstLinkAgentCode
                End Get
            End Property

            Public ReadOnly Property AgentRankColumn() As DataColumn
                Get
                    Return Me.columnAgentRank
                End Get
            End Property

            Public ReadOnly Property SubAgentRankColumn() As DataColumn
                Get
                    Return Me.columnSubAgentRank
                End Get
            End Property

            Public ReadOnly Property LstLinkAgentRankColumn() As DataColumn
                Get
                    Return Me.columnLstLinkAgentRank
                End Get
            End Property

            Public ReadOnly Property OverrideRateColumn() As DataColumn
                Get
                    Return Me.columnOverrideRate
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As MasterAgentHstRow
                Get
                    Return CType(Me.Rows(index),MasterAgentHstRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone has the fourteen columns and no rows, and InitVars rebinds every field.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As MasterAgentHstDataTable = CType(MyBase.Clone,MasterAgentHstDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New MasterAgentHstDataTable()
            End Function

            ''' <summary>
            ''' Looks up all fourteen columns by the exact spellings InitClass uses, mixed case
            ''' included, such as "saleComRate" and "lastKeyInDate".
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
            ''' Column ordinals: HistoryDate 0, qAgentCode 1, qSubAgentCode 2, saleComRate 3,
            ''' trailerRate 4, startDate 5, Status 6, LastKeyInBy 7, lastKeyInDate 8,
            ''' qLstLinkAgentCode 9, AgentRank 10, SubAgentRank 11, LstLinkAgentRank 12,
            ''' OverrideRate 13.
            ''' </summary>
            Private Sub InitClass()
                Me.columnHistoryDate = MyBase.Columns.Add("HistoryDate", GetType(Date))
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                Me.columnqSubAgentCode = MyBase.Columns.Add("qSubAgentCode", GetType(String))
                Me.columnsaleComRate = MyBase.Columns.Add("saleComRate", GetType(Decimal))
                Me.columntrailerRate = MyBase.Columns.Add("trailerRate", GetType(Decimal))
                Me.columnstartDate = MyBase.Columns.Add("startDate", GetType(Date))
                Me.columnStatus = MyBase.Columns.Add("Status", GetType(String))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                Me.columnlastKeyInDate = MyBase.Columns.Add("lastKeyInDate", GetType(Date))
                Me.columnqLstLinkAgentCode = MyBase.Columns.Add("qLstLinkAgentCode", GetType(String))
                Me.columnAgentRank = MyBase.Columns.Add("AgentRank", GetType(Integer))
                Me.columnSubAgentRank = MyBase.Columns.Add("SubAgentRank", GetType(Integer))
                Me.columnLstLinkAgentRank = MyBase.Columns.Add("LstLinkAgentRank", GetType(Integer))
                ' OverrideRate is Decimal, and with no key on the table the same agent pair can
                ' appear on several dates.
                Me.columnOverrideRate = MyBase.Columns.Add("OverrideRate", GetType(Decimal))
            End Sub

            ''' <summary>
            ''' Returns a detached row with every cell DBNull. With no key and no non-null rule,
            ''' Rows.Add accepts it unchanged.
            ''' </summary>
            Public Function NewMasterAgentHstRow() As MasterAgentHstRow
                Return CType(Me.NewRow,MasterAgentHstRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New MasterAgentHstRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(MasterAgentHstRow)
            End Function
        End Class

        Partial Public Class MasterAgentHstRow
            Inherits DataRow

            Private tableMasterAgentHst As MasterAgentHstDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableMasterAgentHst = CType(Me.Table,MasterAgentHstDataTable)
            End Sub

            ''' <summary>
            ''' HistoryDate may be DBNull, since nothing here forbids it, and the getter converts
            ''' straight to Date, so reading an unset value throws an InvalidCastException.
            ''' </summary>
            Public Property HistoryDate() As Date
                Get
                    Return CType(Me(Me.tableMasterAgentHst.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tableMasterAgentHst.HistoryDateColumn) = value
                End Set
            End Property

            Public Property qAgentCode() As String
                Get
                    Return CType(Me(Me.tableMasterAgentHst.qAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.tableMasterAgentHst.qAgentCodeColumn) = value
                End Set
            End Property

            Public Property qSubAgentCode() As String
                Get
                    Return CType(Me(Me.tableMasterAgentHst.qSubAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.tableMasterAgentHst.qSubAgentCodeColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableMasterAgentHst.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableMasterAgentHst.LastKeyInByColumn) = value
                End Set
            End Property

            Public Property lastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableMasterAgentHst.lastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableMasterAgentHst.lastKeyInDateColumn) = value
                End Set
            End Property

            Public Property qLstLinkAgentCode() As String
                Get
                    Return CType(Me(Me.tableMasterAgentHst.qLstLinkAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.tableMasterAgentHst.qLstLinkAgentCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' AgentRank converts straight to Integer, so a DBNull rank throws an
            ''' InvalidCastException. Check IsNull(AgentRankColumn) before reading.
            ''' </summary>
            Public Property AgentRank() As Integer
                Get
                    Return CType(Me(Me.tableMasterAgentHst.AgentRankColumn),Integer)
                End Get
                Set
                    Me(Me.tableMasterAgentHst.AgentRankColumn) = value
                End Set
            End Property

            Public Property SubAgentRank() As Integer
                Get
                    Return CType(Me(Me.tableMasterAgentHst.SubAgentRankColumn),Integer)
                End Get
                Set
                    Me(Me.tableMasterAgentHst.SubAgentRankColumn) = value
                End Set
            End Property

            Public Property LstLinkAgentRank() As Integer
                Get
                    Return CType(Me(Me.tableMasterAgentHst.LstLinkAgentRankColumn),Integer)
                End Get
                Set
                    Me(Me.tableMasterAgentHst.LstLinkAgentRankColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' OverrideRate follows the same rule: the cell may be DBNull, and the Decimal getter
            ''' throws on it.
            ''' </summary>
            Public Property OverrideRate() As Decimal
                Get
                    Return CType(Me(Me.tableMasterAgentHst.OverrideRateColumn),Decimal)
                End Get
                Set
                    Me(Me.tableMasterAgentHst.OverrideRateColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class spBulkCreateCommChartDataTable
            Inherits TypedTableBase(Of spBulkCreateCommChartRow)

            ''' <summary>
            ''' Sets only the name. spBulkCreateCommChart has no columns or key until data is
            ''' loaded.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spBulkCreateCommChart"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As spBulkCreateCommChartRow
                Get
                    Return CType(Me.Rows(index),spBulkCreateCommChartRow)
                End Get
            End Property

            ''' <summary>
            ''' Nothing to rebind, since the table keeps no column fields.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spBulkCreateCommChartRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spBulkCreateCommChartRow)
            End Function
        End Class

        Partial Public Class spBulkCreateCommChartRow
            Inherits DataRow

            Private tablespBulkCreateCommChart As spBulkCreateCommChartDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespBulkCreateCommChart = CType(Me.Table,spBulkCreateCommChartDataTable)
            End Sub
        End Class

        Partial Public Class AgencyCalsavoDataTable
            Inherits TypedTableBase(Of AgencyCalsavoRow)

            ''' <summary>
            ''' Four column fields: the qAgencyCode key, AgencyName and the two last-entry stamps.
            ''' </summary>
            Private columnqAgencyCode As DataColumn
            Private columnAgencyName As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Named "AgencyCalsavo" first, then built through InitClass inside BeginInit and
            ''' EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AgencyCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qAgencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgencyCode
                End Get
            End Property

            Public ReadOnly Property AgencyNameColumn() As DataColumn
                Get
                    Return Me.columnAgencyName
                End Get
            End Property

            Public ReadOnly Property LastKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property

            Public ReadOnly Property LastKeyInByColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgencyCalsavoRow
                Get
                    Return CType(Me.Rows(index),AgencyCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone carries the qAgencyCode key and no rows, and InitVars rebinds the four
            ''' fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AgencyCalsavoDataTable = CType(MyBase.Clone,AgencyCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AgencyCalsavoDataTable()
            End Function

            Friend Sub InitVars()
                Me.columnqAgencyCode = MyBase.Columns("qAgencyCode")
                Me.columnAgencyName = MyBase.Columns("AgencyName")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Column ordinals: qAgencyCode 0, AgencyName 1, LastKeyInDate 2, LastKeyInBy 3.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAgencyCode = MyBase.Columns.Add("qAgencyCode", GetType(String))
                Me.columnAgencyName = MyBase.Columns.Add("AgencyName", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' qAgencyCode alone is the primary key, so an agency code appears once, and
                ' Rows.Find("A1") returns that agency or Nothing.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgencyCode}, true))
                Me.columnqAgencyCode.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row. qAgencyCode must be set before Rows.Add or the non-null rule
            ''' rejects it.
            ''' </summary>
            Public Function NewAgencyCalsavoRow() As AgencyCalsavoRow
                Return CType(Me.NewRow,AgencyCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgencyCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgencyCalsavoRow)
            End Function
        End Class

        Partial Public Class AgencyCalsavoRow
            Inherits DataRow

            Private tableAgencyCalsavo As AgencyCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgencyCalsavo = CType(Me.Table,AgencyCalsavoDataTable)
            End Sub

            Public Property qAgencyCode() As String
                Get
                    Return CType(Me(Me.tableAgencyCalsavo.qAgencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tableAgencyCalsavo.qAgencyCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' AgencyName is nullable, and its String getter throws an InvalidCastException on a
            ''' DBNull cell.
            ''' </summary>
            Public Property AgencyName() As String
                Get
                    Return CType(Me(Me.tableAgencyCalsavo.AgencyNameColumn),String)
                End Get
                Set
                    Me(Me.tableAgencyCalsavo.AgencyNameColumn) = value
                End Set
            End Property

            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableAgencyCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableAgencyCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableAgencyCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableAgencyCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class AgentPaymentTrnDataTable
            Inherits TypedTableBase(Of AgentPaymentTrnRow)

            ''' <summary>
            ''' Builds its ten columns directly in the constructor, without InitClass or BeginInit
            ''' and EndInit. Their ordinals follow the Add order: qPaymentID 0, qAgentCode 1,
            ''' Reference 2, Status 3, LastKeyInBy 4, CloseDate 5, PaymentDate 6, RevDate 7,
            ''' LastKeyInDate 8, PaymentAmount 9.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AgentPaymentTrn"
                ' The columns of a commission payment, as UcHomeAgentPayment lists, pays and reverses
                ' them: the agent's commission of a close date paid on a date (Status P), or reversed (R).
                Dim id As DataColumn = MyBase.Columns.Add("qPaymentID", GetType(Integer))
                ' With the default seed 0 and step 1, the first two rows added locally get
                ' qPaymentID 0 and 1 without the caller setting them.
                id.AutoIncrement = True
                ' Adds the String columns in list order, taking ordinals 1 to 4.
                For Each col As String In {"qAgentCode", "Reference", "Status", "LastKeyInBy"}
                    MyBase.Columns.Add(col, GetType(String))
                Next
                ' Adds the Date columns in list order, taking ordinals 5 to 8.
                For Each col As String In {"CloseDate", "PaymentDate", "RevDate", "LastKeyInDate"}
                    MyBase.Columns.Add(col, GetType(Date))
                Next
                ' PaymentAmount is Decimal, column 9, so amounts are stored exactly.
                MyBase.Columns.Add("PaymentAmount", GetType(Decimal))
                ' qPaymentID becomes the primary key, which also makes it non-null and unique, so
                ' Rows.Find(0) finds the first locally added payment.
                Me.PrimaryKey = New DataColumn() {id}
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentPaymentTrnRow
                Get
                    Return CType(Me.Rows(index),AgentPaymentTrnRow)
                End Get
            End Property

            ''' <summary>
            ''' Empty because the table keeps no column fields; its columns are reached by name, for
            ''' example row("PaymentAmount").
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AgentPaymentTrnRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AgentPaymentTrnRow)
            End Function
        End Class

        Partial Public Class AgentPaymentTrnRow
            Inherits DataRow

            Private tableAgentPaymentTrn As AgentPaymentTrnDataTable

            ''' <summary>
            ''' Caches the owning table for each payment row.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentPaymentTrn = CType(Me.Table,AgentPaymentTrnDataTable)
            End Sub
        End Class

        Partial Public Class SubAgentTypeCalsavoDataTable
            Inherits TypedTableBase(Of SubAgentTypeCalsavoRow)

            ''' <summary>
            ''' Four column fields: the Integer SubAgentType key, Description and the two last-entry
            ''' stamps.
            ''' </summary>
            Private columnSubAgentType As DataColumn
            Private columnDescription As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Named "SubAgentTypeCalsavo" first, then built through InitClass inside BeginInit and
            ''' EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "SubAgentTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property SubAgentTypeColumn() As DataColumn
                Get
                    Return Me.columnSubAgentType
                End Get
            End Property

            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property

            Public ReadOnly Property LastKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property

            Public ReadOnly Property LastKeyInByColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As SubAgentTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),SubAgentTypeCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone keeps the SubAgentType key and no rows, and InitVars rebinds the four
            ''' fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As SubAgentTypeCalsavoDataTable = CType(MyBase.Clone,SubAgentTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New SubAgentTypeCalsavoDataTable()
            End Function

            Friend Sub InitVars()
                Me.columnSubAgentType = MyBase.Columns("SubAgentType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Column ordinals: SubAgentType 0, Description 1, LastKeyInDate 2, LastKeyInBy 3.
            ''' </summary>
            Private Sub InitClass()
                ' The key is an Integer, unlike the String codes of the other lookup tables, so
                ' Find takes a number, as in Rows.Find(3), and a string such as "3" is converted
                ' when assigned to the column.
                Me.columnSubAgentType = MyBase.Columns.Add("SubAgentType", GetType(Integer))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' SubAgentType alone is the primary key, so type 3 can exist once, and adding a
                ' second row with 3 throws a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSubAgentType}, true))
                Me.columnSubAgentType.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row. Its SubAgentType must be set before Rows.Add.
            ''' </summary>
            Public Function NewSubAgentTypeCalsavoRow() As SubAgentTypeCalsavoRow
                Return CType(Me.NewRow,SubAgentTypeCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New SubAgentTypeCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SubAgentTypeCalsavoRow)
            End Function
        End Class

        Partial Public Class SubAgentTypeCalsavoRow
            Inherits DataRow

            Private tableSubAgentTypeCalsavo As SubAgentTypeCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableSubAgentTypeCalsavo = CType(Me.Table,SubAgentTypeCalsavoDataTable)
            End Sub

            ''' <summary>
            ''' Converts the cell straight to Integer; the key's non-null rule keeps rows in the
            ''' table from holding DBNull here.
            ''' </summary>
            Public Property SubAgentType() As Integer
                Get
                    Return CType(Me(Me.tableSubAgentTypeCalsavo.SubAgentTypeColumn),Integer)
                End Get
                Set
                    Me(Me.tableSubAgentTypeCalsavo.SubAgentTypeColumn) = value
                End Set
            End Property

            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableSubAgentTypeCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableSubAgentTypeCalsavo.DescriptionColumn) = value
                End Set
            End Property

            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableSubAgentTypeCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSubAgentTypeCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableSubAgentTypeCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableSubAgentTypeCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class spGetAgentAccountCommSumDataTable
            Inherits TypedTableBase(Of spGetAgentAccountCommSumRow)

            ''' <summary>
            ''' Sets only the name. spGetAgentAccountCommSum holds no columns or key of its own
            ''' until data is loaded.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetAgentAccountCommSum"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As spGetAgentAccountCommSumRow
                Get
                    Return CType(Me.Rows(index),spGetAgentAccountCommSumRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spGetAgentAccountCommSumRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGetAgentAccountCommSumRow)
            End Function
        End Class

        Partial Public Class spGetAgentAccountCommSumRow
            Inherits DataRow

            Private tablespGetAgentAccountCommSum As spGetAgentAccountCommSumDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespGetAgentAccountCommSum = CType(Me.Table,spGetAgentAccountCommSumDataTable)
            End Sub
        End Class

        Partial Public Class spGetAgentAccountCommDetailsDataTable
            Inherits TypedTableBase(Of spGetAgentAccountCommDetailsRow)

            ''' <summary>
            ''' Sets only the name, so spGetAgentAccountCommDetails is shaped by the data loaded
            ''' into it.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetAgentAccountCommDetails"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As spGetAgentAccountCommDetailsRow
                Get
                    Return CType(Me.Rows(index),spGetAgentAccountCommDetailsRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spGetAgentAccountCommDetailsRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGetAgentAccountCommDetailsRow)
            End Function
        End Class

        Partial Public Class spGetAgentAccountCommDetailsRow
            Inherits DataRow

            Private tablespGetAgentAccountCommDetails As spGetAgentAccountCommDetailsDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespGetAgentAccountCommDetails = CType(Me.Table,spGetAgentAccountCommDetailsDataTable)
            End Sub
        End Class

        Partial Public Class v_AgentAccountHstDataTable
            Inherits TypedTableBase(Of v_AgentAccountHstRow)

            ''' <summary>
            ''' The only column field kept. The thirteen other columns are reached by name.
            ''' </summary>
            Private columnAgentCode As DataColumn

            ''' <summary>
            ''' Named "v_AgentAccountHst" first, then given its fourteen columns through InitClass
            ''' inside BeginInit and EndInit.
            ''' </summary>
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

            Default Public ReadOnly Property Item(ByVal index As Integer) As v_AgentAccountHstRow
                Get
                    Return CType(Me.Rows(index),v_AgentAccountHstRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone copies the fourteen columns but no rows, and InitVars rebinds the one
            ''' field.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As v_AgentAccountHstDataTable = CType(MyBase.Clone,v_AgentAccountHstDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New v_AgentAccountHstDataTable()
            End Function

            ''' <summary>
            ''' Looks the column up as "AgentCode", with an upper-case C, while the trailer and
            ''' override tables name theirs "Agentcode".
            ''' </summary>
            Friend Sub InitVars()
                Me.columnAgentCode = MyBase.Columns("AgentCode")
            End Sub

            ''' <summary>
            ''' Column ordinals: AgentCode 0, closeDate 1, SaleVolume 2, SaleVolwComm 3, BaseComm 4,
            ''' BaseCommGST 5, TrailerComm 6, TrailerCommGST 7, OverrideSaleComm 8,
            ''' OverrideSaleCommGST 9, TotalCommEarn 10, CommGST 11, CommPaid 12, CommGSTPaid 13. No
            ''' key is declared, so rows repeat freely.
            ''' </summary>
            Private Sub InitClass()
                Me.columnAgentCode = MyBase.Columns.Add("AgentCode", GetType(String))
                ' The month-end account columns UcHomeAgentListing shows.
                MyBase.Columns.Add("closeDate", GetType(Date))
                ' All thirteen value columns are Decimal, so totals taken over them, for example
                ' with Compute("Sum(BaseComm)", ""), keep exact decimal amounts.
                MyBase.Columns.Add("SaleVolume", GetType(Decimal))
                MyBase.Columns.Add("SaleVolwComm", GetType(Decimal))
                MyBase.Columns.Add("BaseComm", GetType(Decimal))
                MyBase.Columns.Add("BaseCommGST", GetType(Decimal))
                MyBase.Columns.Add("TrailerComm", GetType(Decimal))
                MyBase.Columns.Add("TrailerCommGST", GetType(Decimal))
                MyBase.Columns.Add("OverrideSaleComm", GetType(Decimal))
                MyBase.Columns.Add("OverrideSaleCommGST", GetType(Decimal))
                MyBase.Columns.Add("TotalCommEarn", GetType(Decimal))
                MyBase.Columns.Add("CommGST", GetType(Decimal))
                MyBase.Columns.Add("CommPaid", GetType(Decimal))
                MyBase.Columns.Add("CommGSTPaid", GetType(Decimal))
            End Sub

            ''' <summary>
            ''' Returns a detached row with all fourteen cells DBNull. Rows.Add accepts it since no
            ''' rule applies.
            ''' </summary>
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
                ' Caches the owning table for the row.
                Me.tablev_AgentAccountHst = CType(Me.Table,v_AgentAccountHstDataTable)
            End Sub
        End Class

        Partial Public Class v_AgentOverrideHistoryDataTable
            Inherits TypedTableBase(Of v_AgentOverrideHistoryRow)

            ''' <summary>
            ''' The only column field kept. The six override columns are reached by name.
            ''' </summary>
            Private columnAgentcode As DataColumn

            ''' <summary>
            ''' Named "v_AgentOverrideHistory" first, then built through InitClass inside BeginInit
            ''' and EndInit.
            ''' </summary>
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

            ''' <summary>
            ''' The clone has the seven columns and no rows, and InitVars rebinds the one field.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As v_AgentOverrideHistoryDataTable = CType(MyBase.Clone,v_AgentOverrideHistoryDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New v_AgentOverrideHistoryDataTable()
            End Function

            ''' <summary>
            ''' Uses the "Agentcode" spelling that InitClass gives the column.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnAgentcode = MyBase.Columns("Agentcode")
            End Sub

            ''' <summary>
            ''' Column ordinals: Agentcode 0, SubAgentCode 1, CloseDate 2, SubAgentSales 3,
            ''' SubAgentComm 4, OverrideComm 5, OverrideCommGST 6. Without a key, one agent and
            ''' sub-agent pair may appear for many close dates, and Rows.Find throws a
            ''' MissingPrimaryKeyException.
            ''' </summary>
            Private Sub InitClass()
                Me.columnAgentcode = MyBase.Columns.Add("Agentcode", GetType(String))
                ' The override columns UcHomeAgentListing shows.
                MyBase.Columns.Add("SubAgentCode", GetType(String))
                ' CloseDate is a Date column, so a string assigned to it is converted on set, and
                ' one that cannot convert throws an ArgumentException.
                MyBase.Columns.Add("CloseDate", GetType(Date))
                MyBase.Columns.Add("SubAgentSales", GetType(Decimal))
                MyBase.Columns.Add("SubAgentComm", GetType(Decimal))
                MyBase.Columns.Add("OverrideComm", GetType(Decimal))
                MyBase.Columns.Add("OverrideCommGST", GetType(Decimal))
            End Sub

            ''' <summary>
            ''' Returns a detached row with all seven cells DBNull, which Rows.Add accepts as is.
            ''' </summary>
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

            ''' <summary>
            ''' Caches the owning table as v_AgentOverrideHistoryDataTable; the cast holds for rows
            ''' built by this table's NewRowFromBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablev_AgentOverrideHistory = CType(Me.Table,v_AgentOverrideHistoryDataTable)
            End Sub
        End Class
    End Class
End Namespace
