' Rest of the generated typed dataset dsTransaction (namespace RS_TransactionService): the tables, rows and
' members that its other pieces refer to but no piece declares. Columns as the pieces and their
' callers use them.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Xml.Schema

Namespace RS_TransactionService

    Partial Public Class dsTransaction

        ''' <summary>
        ''' Each table field holds the one instance that the matching read-only property hands out.
        ''' Every caller of the same dataset therefore shares it: a row added through
        ''' AgentTransbyCloseDate by one caller is visible to every other caller holding this
        ''' dataset.
        ''' </summary>
        Private tableAgentTransbyCloseDate As AgentTransbyCloseDateDataTable
        Private tablesp_GetAveragePrice As sp_GetAveragePriceDataTable
        Private tableUnitTrnReversalView As UnitTrnReversalViewDataTable
        Private tableIncomeDistMethodCalsavo As IncomeDistMethodCalsavoDataTable
        Private tableUnitTrn As UnitTrnDataTable
        Private tableTransferPadView As TransferPadViewDataTable
        Private tableUnsettleUnitTran As UnsettleUnitTranDataTable
        Private tablepUnitOrderView As pUnitOrderViewDataTable
        Private tableTransactionCodeCalsavo As TransactionCodeCalsavoDataTable
        Private tablesp_GetFundPrice As sp_GetFundPriceDataTable
        Private tablespGenIncomeDistribution As spGenIncomeDistributionDataTable
        Private tablespResetIncomeDistribution As spResetIncomeDistributionDataTable
        Private tableIncomeDistributionUnits As IncomeDistributionUnitsDataTable
        Private tableSettlementTrn As SettlementTrnDataTable
        Private tableUnitPricesTrn As UnitPricesTrnDataTable
        Private tablesp_GetCurrentUnitnValueForRedeemption As sp_GetCurrentUnitnValueForRedeemptionDataTable
        Private tableSwitchPadWrk As SwitchPadWrkDataTable
        Private tableSwitchPadWrkView As SwitchPadWrkViewDataTable
        Private tablesp_GetSwitchCount As sp_GetSwitchCountDataTable
        Private tableTransferPad As TransferPadDataTable
        Private tableEPF_LoadTransaction As EPF_LoadTransactionDataTable
        Private tableGetEPFTrnCode As GetEPFTrnCodeDataTable
        Private tablesp_RollFIFOMethod As sp_RollFIFOMethodDataTable
        Private tablesp_RollUnitTrnCost As sp_RollUnitTrnCostDataTable
        Private tablespComplianceCheck As spComplianceCheckDataTable
        Private tablespEODUpdateReInvUnit As spEODUpdateReInvUnitDataTable
        Private tablespIncomeDistAccUnitsDetails As spIncomeDistAccUnitsDetailsDataTable
        Private tablespUpAccByFundHistByTranID As spUpAccByFundHistByTranIDDataTable
        Private tablespGetReUnitisationTranID As spGetReUnitisationTranIDDataTable
        ''' <summary>
        ''' Relation fields sit beside the tables they link. IncomeDistMethodCalsavo and UnitTrn
        ''' both expose a qAccountCode column, which the two AccountCalsavo1 relations are named
        ''' after. The properties here never return these fields, so callers reach the relations
        ''' through the dataset's Relations collection.
        ''' </summary>
        Private relationFK_IncomeDistMethodCalsavo_AccountCalsavo1 As DataRelation
        ''' <summary>
        ''' Both SettlementTrnDataTable and UnitTrnDataTable expose a qTranIDColumn property, so
        ''' qTranID is the column the two tables have in common for this relation. Removing or
        ''' renaming that column in either table's InitClass would leave the relation without a
        ''' matching column.
        ''' </summary>
        Private relationFK_SettlementTrn_UnitTrn As DataRelation
        Private relationFK_UnitTrn_AccountCalsavo1 As DataRelation

        ''' <summary>
        ''' DataSet.BeginInit puts the dataset into its initializing state, InitClass builds the
        ''' tables and relations, and EndInit ends that state. Relations and constraints added with
        ''' AddRange while initializing are applied only at EndInit, so the order in which InitClass
        ''' adds them does not matter. Every GetTypedTableSchema call below runs this constructor on
        ''' a fresh dataset.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Browsable(false) keeps the table out of a designer property grid.
        ''' DesignerSerializationVisibility.Content tells the designer to serialize the table's
        ''' contents rather than assign a new object. The getter only returns the shared field and
        ''' never creates a table on demand; the same pattern repeats for every table property
        ''' below.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentTransbyCloseDate() As AgentTransbyCloseDateDataTable
            Get
                ' Returns the field itself rather than a copy, so changes made through the
                ' returned table land in this dataset.
                Return Me.tableAgentTransbyCloseDate
            End Get
        End Property

        ''' <summary>
        ''' Exposes the five-column result table whose InitClass types Fund, AccountCode (Integer),
        ''' qAgentCode, TTLUnits and TTLCost (Decimal).
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetAveragePrice() As sp_GetAveragePriceDataTable
            Get
                Return Me.tablesp_GetAveragePrice
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property UnitTrnReversalView() As UnitTrnReversalViewDataTable
            Get
                Return Me.tableUnitTrnReversalView
            End Get
        End Property

        ''' <summary>
        ''' IncomeDistMethodCalsavo keeps qAccountCode as a String. sp_GetAveragePrice keeps
        ''' AccountCode as an Integer, so matching account codes across the two tables needs an
        ''' explicit conversion.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property IncomeDistMethodCalsavo() As IncomeDistMethodCalsavoDataTable
            Get
                Return Me.tableIncomeDistMethodCalsavo
            End Get
        End Property

        ''' <summary>
        ''' UnitTrnDataTable exposes typed accessors for its qTranID and qAccountCode columns. Those
        ''' two columns are what the relations involving UnitTrn are named around.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property UnitTrn() As UnitTrnDataTable
            Get
                Return Me.tableUnitTrn
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TransferPadView() As TransferPadViewDataTable
            Get
                Return Me.tableTransferPadView
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property UnsettleUnitTran() As UnsettleUnitTranDataTable
            Get
                Return Me.tableUnsettleUnitTran
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pUnitOrderView() As pUnitOrderViewDataTable
            Get
                Return Me.tablepUnitOrderView
            End Get
        End Property

        ''' <summary>
        ''' This is the table with a unique, non-null key on qTrnCode, so adding a second row with
        ''' the same code through this property throws.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TransactionCodeCalsavo() As TransactionCodeCalsavoDataTable
            Get
                Return Me.tableTransactionCodeCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetFundPrice() As sp_GetFundPriceDataTable
            Get
                Return Me.tablesp_GetFundPrice
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGenIncomeDistribution() As spGenIncomeDistributionDataTable
            Get
                Return Me.tablespGenIncomeDistribution
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spResetIncomeDistribution() As spResetIncomeDistributionDataTable
            Get
                Return Me.tablespResetIncomeDistribution
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property IncomeDistributionUnits() As IncomeDistributionUnitsDataTable
            Get
                Return Me.tableIncomeDistributionUnits
            End Get
        End Property

        ''' <summary>
        ''' SettlementTrnDataTable builds exactly one column, qTranID, in its InitClass.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SettlementTrn() As SettlementTrnDataTable
            Get
                Return Me.tableSettlementTrn
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property UnitPricesTrn() As UnitPricesTrnDataTable
            Get
                Return Me.tableUnitPricesTrn
            End Get
        End Property

        ''' <summary>
        ''' The table behind this property carries the two Decimal columns TotalUnits and
        ''' TotalValues, read through its typed row properties.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetCurrentUnitnValueForRedeemption() As sp_GetCurrentUnitnValueForRedeemptionDataTable
            Get
                Return Me.tablesp_GetCurrentUnitnValueForRedeemption
            End Get
        End Property

        ''' <summary>
        ''' SwitchPadWrk sets a primary key on qSwitchID. Rows.Find with a switch id works on the
        ''' returned table, and a duplicate id is rejected when the row is added.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SwitchPadWrk() As SwitchPadWrkDataTable
            Get
                Return Me.tableSwitchPadWrk
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SwitchPadWrkView() As SwitchPadWrkViewDataTable
            Get
                Return Me.tableSwitchPadWrkView
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetSwitchCount() As sp_GetSwitchCountDataTable
            Get
                Return Me.tablesp_GetSwitchCount
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TransferPad() As TransferPadDataTable
            Get
                Return Me.tableTransferPad
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property EPF_LoadTransaction() As EPF_LoadTransactionDataTable
            Get
                Return Me.tableEPF_LoadTransaction
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property GetEPFTrnCode() As GetEPFTrnCodeDataTable
            Get
                Return Me.tableGetEPFTrnCode
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RollFIFOMethod() As sp_RollFIFOMethodDataTable
            Get
                Return Me.tablesp_RollFIFOMethod
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RollUnitTrnCost() As sp_RollUnitTrnCostDataTable
            Get
                Return Me.tablesp_RollUnitTrnCost
            End Get
        End Property

        ''' <summary>
        ''' The returned table holds BreachFlag as a Short and BreachDesc as a String, reachable
        ''' through typed row properties.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spComplianceCheck() As spComplianceCheckDataTable
            Get
                Return Me.tablespComplianceCheck
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spEODUpdateReInvUnit() As spEODUpdateReInvUnitDataTable
            Get
                Return Me.tablespEODUpdateReInvUnit
            End Get
        End Property

        ''' <summary>
        ''' The returned table keeps a field only for DistWTHTaxFlag; its other seven columns are
        ''' reached by name.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spIncomeDistAccUnitsDetails() As spIncomeDistAccUnitsDetailsDataTable
            Get
                Return Me.tablespIncomeDistAccUnitsDetails
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spUpAccByFundHistByTranID() As spUpAccByFundHistByTranIDDataTable
            Get
                Return Me.tablespUpAccByFundHistByTranID
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetReUnitisationTranID() As spGetReUnitisationTranIDDataTable
            Get
                Return Me.tablespGetReUnitisationTranID
            End Get
        End Property

        ''' <summary>
        ''' Typed handler signature for AgentTransbyCloseDate row events. Each table's OnRow
        ''' overrides pass Me as sender, so sender is always the table and never the row, and e
        ''' carries the typed row plus its DataRowAction.
        ''' </summary>
        Public Delegate Sub AgentTransbyCloseDateRowChangeEventHandler(ByVal sender As Object, ByVal e As AgentTransbyCloseDateRowChangeEvent)

        Public Delegate Sub sp_GetAveragePriceRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetAveragePriceRowChangeEvent)

        Public Delegate Sub UnitTrnReversalViewRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitTrnReversalViewRowChangeEvent)

        Public Delegate Sub IncomeDistMethodCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As IncomeDistMethodCalsavoRowChangeEvent)

        ''' <summary>
        ''' Handler shape for UnitTrn row events; e.Row is already cast to UnitTrnRow, so handlers
        ''' need no cast of their own.
        ''' </summary>
        Public Delegate Sub UnitTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitTrnRowChangeEvent)

        Public Delegate Sub TransferPadViewRowChangeEventHandler(ByVal sender As Object, ByVal e As TransferPadViewRowChangeEvent)

        ''' <summary>
        ''' Handler for UnitOrder row events. UnitOrderDataTable below declares four events of this
        ''' type: changing, changed, deleting and deleted.
        ''' </summary>
        Public Delegate Sub UnitOrderRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitOrderRowChangeEvent)

        ''' <summary>
        ''' Handler for sp_ClientView row events; the argument type wraps a sp_ClientViewRow and its
        ''' action.
        ''' </summary>
        Public Delegate Sub sp_ClientViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_ClientViewRowChangeEvent)

        Public Delegate Sub UnsettleUnitTranRowChangeEventHandler(ByVal sender As Object, ByVal e As UnsettleUnitTranRowChangeEvent)

        Public Delegate Sub pUnitOrderViewRowChangeEventHandler(ByVal sender As Object, ByVal e As pUnitOrderViewRowChangeEvent)

        ''' <summary>
        ''' Handler for pvPerfFeeEqualisationTrn row events, carrying a
        ''' pvPerfFeeEqualisationTrnRowChangeEvent.
        ''' </summary>
        Public Delegate Sub pvPerfFeeEqualisationTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As pvPerfFeeEqualisationTrnRowChangeEvent)

        Public Delegate Sub TransactionCodeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As TransactionCodeCalsavoRowChangeEvent)

        ''' <summary>
        ''' Handler type for the spAutoCreateMaturedFundUROrder table, whose only built column is
        ''' the String Msg.
        ''' </summary>
        Public Delegate Sub spAutoCreateMaturedFundUROrderRowChangeEventHandler(ByVal sender As Object, ByVal e As spAutoCreateMaturedFundUROrderRowChangeEvent)

        Public Delegate Sub pvUnitOrderDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As pvUnitOrderDetailsRowChangeEvent)

        Public Delegate Sub PerfFeeEqualisationTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As PerfFeeEqualisationTrnRowChangeEvent)

        ''' <summary>
        ''' Handler for IncomeDistributionEvent row events. Its argument class pairs an
        ''' IncomeDistributionEventRow with its DataRowAction.
        ''' </summary>
        Public Delegate Sub IncomeDistributionEventRowChangeEventHandler(ByVal sender As Object, ByVal e As IncomeDistributionEventRowChangeEvent)

        Partial Public Class AgentTransbyCloseDateDataTable

            ''' <summary>
            ''' TableName is set before InitClass runs. The name is what
            ''' Tables("AgentTransbyCloseDate") and XML reading and writing use to find this table,
            ''' so changing it breaks lookups by name. BeginInit and EndInit bracket the column
            ''' setup in InitClass.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AgentTransbyCloseDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Builds the typed table from an existing DataTable by handing both to
            ''' TypedDataSetSupport.CopyTableSettings. Unlike the public constructor it does not run
            ''' InitClass itself.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Zero-based typed indexer over Rows. With three rows, Item(2) is the last and Item(3)
            ''' throws IndexOutOfRangeException. The CType succeeds because NewRowFromBuilder
            ''' creates every row of this table as the typed row class.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AgentTransbyCloseDateRow
                Get
                    Return CType(Me.Rows(index),AgentTransbyCloseDateRow)
                End Get
            End Property
        End Class

        Partial Public Class AgentTransbyCloseDateRow
            Inherits DataRow

            ''' <summary>
            ''' Typed reference to the owning table, cached once in the constructor so row members
            ''' can reach the table's column accessors without casting Me.Table on each access.
            ''' </summary>
            Private tableAgentTransbyCloseDate As AgentTransbyCloseDateDataTable

            ''' <summary>
            ''' DataTable.NewRow passes the DataRowBuilder here through NewRowFromBuilder. The CType
            ''' of Me.Table only succeeds because the builder belongs to an
            ''' AgentTransbyCloseDateDataTable.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAgentTransbyCloseDate = CType(Me.Table,AgentTransbyCloseDateDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Immutable event argument: the row and action are fixed at construction and exposed
        ''' read-only, so every handler of one event sees the same pair.
        ''' </summary>
        Public Class AgentTransbyCloseDateRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As AgentTransbyCloseDateRow
            Private eventAction As DataRowAction

            ''' <summary>
            ''' Stores the row and the DataRowAction from the base DataRowChangeEventArgs. For
            ''' example, a Rows.Add produces DataRowAction.Add and a Delete produces
            ''' DataRowAction.Delete.
            ''' </summary>
            Public Sub New(ByVal row As AgentTransbyCloseDateRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            ''' <summary>
            ''' The affected row, already typed. In a Deleted event its current values can no longer
            ''' be read.
            ''' </summary>
            Public ReadOnly Property Row() As AgentTransbyCloseDateRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            ''' <summary>
            ''' The DataRowAction that triggered the event, such as Add, Change, Delete or Commit.
            ''' </summary>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        Partial Public Class sp_GetAveragePriceDataTable

            ''' <summary>
            ''' Typed events that fire after the base DataTable events through the OnRow overrides
            ''' below. Handlers receive sp_GetAveragePriceRowChangeEvent instead of
            ''' DataRowChangeEventArgs.
            ''' </summary>
            Public Event sp_GetAveragePriceRowChanged As sp_GetAveragePriceRowChangeEventHandler

            Public Event sp_GetAveragePriceRowDeleting As sp_GetAveragePriceRowChangeEventHandler

            Public Event sp_GetAveragePriceRowDeleted As sp_GetAveragePriceRowChangeEventHandler

            ''' <summary>
            ''' DataTable.Clone copies structure without rows, using CreateInstance for the blank
            ''' table. InitVars then re-reads each column field by name from the copy's Columns, so
            ''' the clone's typed members point at the clone's own DataColumn objects.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GetAveragePriceDataTable = CType(MyBase.Clone,sp_GetAveragePriceDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' DataTable.Clone and Copy call this to get the empty table they fill. Returning the
            ''' derived type is what lets the CType in Clone succeed; a plain DataTable here would
            ''' make that cast throw InvalidCastException.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetAveragePriceDataTable()
            End Function

            ''' <summary>
            ''' Re-reads the five column fields by name. The collection's name lookup returns
            ''' Nothing when no column matches, so a name that differs from the one used in
            ''' InitClass leaves that field Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnFund = MyBase.Columns("Fund")
                Me.columnAccountCode = MyBase.Columns("AccountCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnTTLUnits = MyBase.Columns("TTLUnits")
                Me.columnTTLCost = MyBase.Columns("TTLCost")
            End Sub

            ''' <summary>
            ''' Adds the five columns in order and keeps each returned DataColumn in its field.
            ''' Columns.Add throws DuplicateNameException if a column of the same name already
            ''' exists, so running this twice on one table fails.
            ''' </summary>
            Private Sub InitClass()
                Me.columnFund = MyBase.Columns.Add("Fund", GetType(String))
                Me.columnAccountCode = MyBase.Columns.Add("AccountCode", GetType(Integer))
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                Me.columnTTLUnits = MyBase.Columns.Add("TTLUnits", GetType(Decimal))
                Me.columnTTLCost = MyBase.Columns.Add("TTLCost", GetType(Decimal))
            End Sub

            ''' <summary>
            ''' Returns a detached typed row whose cells start at their column defaults. The row is
            ''' not in the table until it is passed to Rows.Add.
            ''' </summary>
            Public Function Newsp_GetAveragePriceRow() As sp_GetAveragePriceRow
                Return CType(Me.NewRow,sp_GetAveragePriceRow)
            End Function

            ''' <summary>
            ''' Override that makes every row DataTable creates for this table a
            ''' sp_GetAveragePriceRow; Item and the event overrides depend on this for their casts.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetAveragePriceRow(builder)
            End Function

            ''' <summary>
            ''' Tells DataTable which row type to use when it allocates row arrays, such as for
            ''' Select results, so those arrays hold sp_GetAveragePriceRow.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetAveragePriceRow)
            End Function

            ''' <summary>
            ''' The base call runs first, so plain DataTable.RowChanged handlers see the change
            ''' before the typed event. The hidden sp_GetAveragePriceRowChangedEvent field is
            ''' Nothing when no typed handler is attached, so no argument object is built in that
            ''' case.
            ''' </summary>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetAveragePriceRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetAveragePriceRowChanged(Me, New sp_GetAveragePriceRowChangeEvent(CType(e.Row,sp_GetAveragePriceRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' RowChanging fires before the change is accepted. An exception thrown by a handler
            ''' here propagates out of the call that made the change.
            ''' </summary>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetAveragePriceRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetAveragePriceRowChanging(Me, New sp_GetAveragePriceRowChangeEvent(CType(e.Row,sp_GetAveragePriceRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' RowDeleted fires after the row has entered the Deleted state. Reading e.Row's
            ''' current values in a handler throws DeletedRowInaccessibleException; only
            ''' DataRowVersion.Original can still be read.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetAveragePriceRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetAveragePriceRowDeleted(Me, New sp_GetAveragePriceRowChangeEvent(CType(e.Row,sp_GetAveragePriceRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' RowDeleting fires while the row still holds its current values, so this is the last
            ''' point at which handlers can read them normally.
            ''' </summary>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetAveragePriceRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetAveragePriceRowDeleting(Me, New sp_GetAveragePriceRowChangeEvent(CType(e.Row,sp_GetAveragePriceRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted. No
            ''' pending delete is left, so a later adapter update has nothing to send for it.
            ''' </summary>
            Public Sub Removesp_GetAveragePriceRow(ByVal row As sp_GetAveragePriceRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Creates a complete new dsTransaction on every call, which runs its constructor and
            ''' InitClass, and hands it with this class's name to
            ''' TypedDataSetSupport.TypedTableSchema.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim ds As dsTransaction = New dsTransaction()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "sp_GetAveragePriceDataTable")
            End Function
        End Class

        Partial Public Class sp_GetAveragePriceRow
            Inherits DataRow

            ''' <summary>
            ''' Cached typed owner table, set once when DataTable builds the row.
            ''' </summary>
            Private tablesp_GetAveragePrice As sp_GetAveragePriceDataTable

            ''' <summary>
            ''' The cast of Me.Table holds because only
            ''' sp_GetAveragePriceDataTable.NewRowFromBuilder constructs this row type.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GetAveragePrice = CType(Me.Table,sp_GetAveragePriceDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Read-only pairing of a sp_GetAveragePriceRow and its DataRowAction, built by each OnRow
        ''' override of the table.
        ''' </summary>
        Public Class sp_GetAveragePriceRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As sp_GetAveragePriceRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As sp_GetAveragePriceRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As sp_GetAveragePriceRow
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

        Partial Public Class UnitTrnReversalViewDataTable

            ''' <summary>
            ''' Sets the table name used for Tables lookups and XML before InitClass builds the
            ''' columns inside BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "UnitTrnReversalView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Alternative constructor that starts from an existing DataTable and takes its
            ''' settings through TypedDataSetSupport.CopyTableSettings instead of running InitClass.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Zero-based typed indexer. A negative index, or one equal to Rows.Count, throws
            ''' IndexOutOfRangeException before the cast is reached.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As UnitTrnReversalViewRow
                Get
                    Return CType(Me.Rows(index),UnitTrnReversalViewRow)
                End Get
            End Property

            ''' <summary>
            ''' Four typed events, for changing, changed, deleting and deleted, each using
            ''' UnitTrnReversalViewRowChangeEventHandler.
            ''' </summary>
            Public Event UnitTrnReversalViewRowChanging As UnitTrnReversalViewRowChangeEventHandler

            Public Event UnitTrnReversalViewRowChanged As UnitTrnReversalViewRowChangeEventHandler

            Public Event UnitTrnReversalViewRowDeleting As UnitTrnReversalViewRowChangeEventHandler

            Public Event UnitTrnReversalViewRowDeleted As UnitTrnReversalViewRowChangeEventHandler

            ''' <summary>
            ''' Copies the schema without rows, then InitVars points the clone's column fields at
            ''' its own columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As UnitTrnReversalViewDataTable = CType(MyBase.Clone,UnitTrnReversalViewDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Gives DataTable.Clone and Copy an empty instance of this exact type, which the CType
            ''' in Clone relies on.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New UnitTrnReversalViewDataTable()
            End Function
        End Class

        Partial Public Class UnitTrnReversalViewRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference kept by each UnitTrnReversalViewRow.
            ''' </summary>
            Private tableUnitTrnReversalView As UnitTrnReversalViewDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableUnitTrnReversalView = CType(Me.Table,UnitTrnReversalViewDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Argument object for UnitTrnReversalView events; it holds the typed row and its action
        ''' and exposes both read-only.
        ''' </summary>
        Public Class UnitTrnReversalViewRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As UnitTrnReversalViewRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As UnitTrnReversalViewRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As UnitTrnReversalViewRow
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

        Partial Public Class IncomeDistMethodCalsavoDataTable

            ''' <summary>
            ''' Clone returns a rowless copy whose column fields InitVars re-reads by name, so typed
            ''' access on the copy does not point at this table's columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As IncomeDistMethodCalsavoDataTable = CType(MyBase.Clone,IncomeDistMethodCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New IncomeDistMethodCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Field refresh by name for the five columns. Any name missing from the clone's
            ''' Columns leaves its field Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAccountCode = MyBase.Columns("qAccountCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnDistMethod = MyBase.Columns("DistMethod")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub

            ''' <summary>
            ''' Builds qAccountCode, qFundCode, DistMethod and KeyInBy as String and KeyInDate as
            ''' Date. Assigning a value that cannot convert to Date into KeyInDate fails when the
            ''' cell is set.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAccountCode = MyBase.Columns.Add("qAccountCode", GetType(String))
                Me.columnqFundCode = MyBase.Columns.Add("qFundCode", GetType(String))
                Me.columnDistMethod = MyBase.Columns.Add("DistMethod", GetType(String))
                Me.columnKeyInDate = MyBase.Columns.Add("KeyInDate", GetType(Date))
                Me.columnKeyInBy = MyBase.Columns.Add("KeyInBy", GetType(String))
            End Sub

            ''' <summary>
            ''' Detached typed row factory; add the result with Rows.Add before it counts as part of
            ''' the table.
            ''' </summary>
            Public Function NewIncomeDistMethodCalsavoRow() As IncomeDistMethodCalsavoRow
                Return CType(Me.NewRow,IncomeDistMethodCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New IncomeDistMethodCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(IncomeDistMethodCalsavoRow)
            End Function

            ''' <summary>
            ''' Base handlers run before the typed IncomeDistMethodCalsavoRowChanged event, and the
            ''' typed event is skipped when its hidden handler field is Nothing.
            ''' </summary>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.IncomeDistMethodCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent IncomeDistMethodCalsavoRowChanged(Me, New IncomeDistMethodCalsavoRowChangeEvent(CType(e.Row,IncomeDistMethodCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' The typed changing event fires before the change is committed, after the base
            ''' RowChanging handlers.
            ''' </summary>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.IncomeDistMethodCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent IncomeDistMethodCalsavoRowChanging(Me, New IncomeDistMethodCalsavoRowChangeEvent(CType(e.Row,IncomeDistMethodCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' By the time this runs the row is Deleted, so handlers must read original values
            ''' only.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.IncomeDistMethodCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent IncomeDistMethodCalsavoRowDeleted(Me, New IncomeDistMethodCalsavoRowChangeEvent(CType(e.Row,IncomeDistMethodCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Handlers of this event can still read the row's current values, because the delete
            ''' has not happened yet.
            ''' </summary>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.IncomeDistMethodCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent IncomeDistMethodCalsavoRowDeleting(Me, New IncomeDistMethodCalsavoRowChangeEvent(CType(e.Row,IncomeDistMethodCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Removes the row outright with no Deleted state left behind, unlike calling Delete on
            ''' the row.
            ''' </summary>
            Public Sub RemoveIncomeDistMethodCalsavoRow(ByVal row As IncomeDistMethodCalsavoRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' A fresh dsTransaction is built per call so the schema comes from a fully initialized
            ''' dataset; the class name string identifies this table's type.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim ds As dsTransaction = New dsTransaction()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "IncomeDistMethodCalsavoDataTable")
            End Function
        End Class

        Partial Public Class IncomeDistMethodCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed reference to the IncomeDistMethodCalsavo table that owns this row.
            ''' </summary>
            Private tableIncomeDistMethodCalsavo As IncomeDistMethodCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableIncomeDistMethodCalsavo = CType(Me.Table,IncomeDistMethodCalsavoDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' EventArgs subclass carrying the typed row and action for IncomeDistMethodCalsavo events.
        ''' </summary>
        Public Class IncomeDistMethodCalsavoRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As IncomeDistMethodCalsavoRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As IncomeDistMethodCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As IncomeDistMethodCalsavoRow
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

        Partial Public Class UnitTrnDataTable

            ''' <summary>
            ''' Names the table UnitTrn, then builds its columns inside BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "UnitTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an existing DataTable by way of
            ''' TypedDataSetSupport.CopyTableSettings; InitClass is not run on this path.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Returns the cached qTranID column object. Using the object rather than the name
            ''' avoids a name lookup on each cell access.
            ''' </summary>
            Public ReadOnly Property qTranIDColumn() As DataColumn
                Get
                    Return Me.columnqTranID
                End Get
            End Property

            ''' <summary>
            ''' Cached column object for qAccountCode, the column the UnitTrn to AccountCalsavo1
            ''' relation is named after.
            ''' </summary>
            Public ReadOnly Property qAccountCodeColumn() As DataColumn
                Get
                    Return Me.columnqAccountCode
                End Get
            End Property
        End Class

        Partial Public Class UnitTrnRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table field set in the row constructor.
            ''' </summary>
            Private tableUnitTrn As UnitTrnDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableUnitTrn = CType(Me.Table,UnitTrnDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Holds a UnitTrnRow and its DataRowAction for UnitTrn event handlers.
        ''' </summary>
        Public Class UnitTrnRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As UnitTrnRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As UnitTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As UnitTrnRow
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

        Partial Public Class TransferPadViewDataTable

            ''' <summary>
            ''' Rowless structural copy; InitVars then re-binds all fifteen column fields to the
            ''' clone's columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As TransferPadViewDataTable = CType(MyBase.Clone,TransferPadViewDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New TransferPadViewDataTable()
            End Function

            ''' <summary>
            ''' Re-reads each field by exact name. Lowercase status is looked up as written, and the
            ''' collection's lookup falls back to a case-insensitive match if needed.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnEdit = MyBase.Columns("Edit")
                Me.columnID = MyBase.Columns("ID")
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnAccountFrom = MyBase.Columns("AccountFrom")
                Me.columnAgentFrom = MyBase.Columns("AgentFrom")
                Me.columnAccountTo = MyBase.Columns("AccountTo")
                Me.columnAgentTo = MyBase.Columns("AgentTo")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnValue = MyBase.Columns("Value")
                Me.columnTransferFee = MyBase.Columns("TransferFee")
                Me.columnstatus = MyBase.Columns("status")
                Me.columnExcludeCost = MyBase.Columns("ExcludeCost")
                Me.columnFullTransfer = MyBase.Columns("FullTransfer")
            End Sub

            ''' <summary>
            ''' AccountFrom and AccountTo are Integer while AgentFrom, AgentTo and the ID column are
            ''' String. Units, Value, TransferFee and ExcludeCost are Decimal, and the two dates are
            ''' Date. Writing text such as "abc" into AccountFrom fails the Integer conversion when
            ''' the cell is set.
            ''' </summary>
            Private Sub InitClass()
                Me.columnEdit = MyBase.Columns.Add("Edit", GetType(String))
                Me.columnID = MyBase.Columns.Add("ID", GetType(String))
                Me.columnFundCode = MyBase.Columns.Add("FundCode", GetType(String))
                Me.columnAccountFrom = MyBase.Columns.Add("AccountFrom", GetType(Integer))
                Me.columnAgentFrom = MyBase.Columns.Add("AgentFrom", GetType(String))
                Me.columnAccountTo = MyBase.Columns.Add("AccountTo", GetType(Integer))
                Me.columnAgentTo = MyBase.Columns.Add("AgentTo", GetType(String))
                Me.columnAccDate = MyBase.Columns.Add("AccDate", GetType(Date))
                Me.columnValueDate = MyBase.Columns.Add("ValueDate", GetType(Date))
                Me.columnUnits = MyBase.Columns.Add("Units", GetType(Decimal))
                Me.columnValue = MyBase.Columns.Add("Value", GetType(Decimal))
                Me.columnTransferFee = MyBase.Columns.Add("TransferFee", GetType(Decimal))
                Me.columnstatus = MyBase.Columns.Add("status", GetType(String))
                Me.columnExcludeCost = MyBase.Columns.Add("ExcludeCost", GetType(Decimal))
                Me.columnFullTransfer = MyBase.Columns.Add("FullTransfer", GetType(String))
            End Sub

            ''' <summary>
            ''' Returns a detached TransferPadViewRow; it joins the table only through Rows.Add.
            ''' </summary>
            Public Function NewTransferPadViewRow() As TransferPadViewRow
                Return CType(Me.NewRow,TransferPadViewRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New TransferPadViewRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(TransferPadViewRow)
            End Function

            ''' <summary>
            ''' Forwards RowChanged to the typed event after the base handlers, wrapping the row and
            ''' action in a TransferPadViewRowChangeEvent.
            ''' </summary>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.TransferPadViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent TransferPadViewRowChanged(Me, New TransferPadViewRowChangeEvent(CType(e.Row,TransferPadViewRow), e.Action))
                End If
            End Sub

            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.TransferPadViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent TransferPadViewRowChanging(Me, New TransferPadViewRowChangeEvent(CType(e.Row,TransferPadViewRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Deleted-state rows reach handlers here, and only their original version is readable.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.TransferPadViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TransferPadViewRowDeleted(Me, New TransferPadViewRowChangeEvent(CType(e.Row,TransferPadViewRow), e.Action))
                End If
            End Sub

            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.TransferPadViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TransferPadViewRowDeleting(Me, New TransferPadViewRowChangeEvent(CType(e.Row,TransferPadViewRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Immediate removal: the row leaves Rows without a Deleted marker, so no delete is
            ''' pending for it afterwards.
            ''' </summary>
            Public Sub RemoveTransferPadViewRow(ByVal row As TransferPadViewRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Builds a throwaway dsTransaction to supply the schema for this table type on each
            ''' call.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim ds As dsTransaction = New dsTransaction()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "TransferPadViewDataTable")
            End Function
        End Class

        Partial Public Class TransferPadViewRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference for TransferPadView rows.
            ''' </summary>
            Private tableTransferPadView As TransferPadViewDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableTransferPadView = CType(Me.Table,TransferPadViewDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Immutable row and action pair passed to TransferPadView event handlers.
        ''' </summary>
        Public Class TransferPadViewRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As TransferPadViewRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As TransferPadViewRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As TransferPadViewRow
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

        Partial Public Class UnitOrderDataTable

            ''' <summary>
            ''' Column fields for the forty-five UnitOrder columns, covering order identity, dates,
            ''' charge and commission amounts, settlement and audit fields. Typed members read cells
            ''' through these fields, so they must be re-bound after Clone.
            ''' </summary>
            Private columnqOrderID As DataColumn
            Private columnTradeDate As DataColumn
            Private columnValueDate As DataColumn
            Private columnqTrnCode As DataColumn
            Private columnqFundCode As DataColumn
            Private columnqAccountCode As DataColumn
            Private columnqAgentCode As DataColumn
            Private columnqPlanCode As DataColumn
            Private columnqChargecode As DataColumn
            Private columnqCampaignCode As DataColumn
            Private columnExpSettleDate As DataColumn
            Private columnActSettleDate As DataColumn
            Private columnSettleMethod As DataColumn
            Private columnSettleFlag As DataColumn
            Private columnBankAccountNo As DataColumn
            Private columnSettleReconKey As DataColumn
            Private columnOrderUnits As DataColumn
            Private columnOrderPrice As DataColumn
            Private columnGrossProceed As DataColumn
            Private columnUPFrCharRate As DataColumn
            Private columnUPFrCharAmt As DataColumn
            Private columnGSTAmount As DataColumn
            Private columnBaseCommRate As DataColumn
            Private columnBaseCommAmt As DataColumn
            Private columnBankChargesAmt As DataColumn
            Private columnCpgUpFrAmt As DataColumn
            Private columnCpgCommAmt As DataColumn
            Private columnUpfrontRebate As DataColumn
            Private columnCommAdj As DataColumn
            Private columnNetProceed As DataColumn
            Private columnStatus As DataColumn
            Private columnThirdPartyRefId As DataColumn
            Private columnEPFTransactionCode As DataColumn
            Private columnReleaseControl As DataColumn
            Private columnRemarks As DataColumn
            Private columnBreachFlag As DataColumn
            Private columnBreachDesc As DataColumn
            Private columnApprovalRemarks As DataColumn
            Private columnFullRedemption As DataColumn
            Private columnLastCancelBy As DataColumn
            Private columnLastCancelDate As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastApprovedBy As DataColumn
            Private columnLastApprovedDate As DataColumn

            ''' <summary>
            ''' Names the table UnitOrder before building its columns between BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "UnitOrder"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Starts from an existing DataTable and hands it to
            ''' TypedDataSetSupport.CopyTableSettings rather than calling InitClass.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed zero-based access to Rows; the cast relies on NewRowFromBuilder making every
            ''' row a UnitOrderRow.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As UnitOrderRow
                Get
                    Return CType(Me.Rows(index),UnitOrderRow)
                End Get
            End Property

            ''' <summary>
            ''' Four typed events using UnitOrderRowChangeEventHandler, for changing, changed,
            ''' deleting and deleted.
            ''' </summary>
            Public Event UnitOrderRowChanging As UnitOrderRowChangeEventHandler

            Public Event UnitOrderRowChanged As UnitOrderRowChangeEventHandler

            Public Event UnitOrderRowDeleting As UnitOrderRowChangeEventHandler

            Public Event UnitOrderRowDeleted As UnitOrderRowChangeEventHandler

            ''' <summary>
            ''' Schema copy without rows; InitVars re-points the clone's column fields to its own
            ''' columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As UnitOrderDataTable = CType(MyBase.Clone,UnitOrderDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Supplies Clone and Copy with a blank UnitOrderDataTable so the cast in Clone
            ''' succeeds.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New UnitOrderDataTable()
            End Function
        End Class

        Partial Public Class UnitOrderRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table field for UnitOrder rows.
            ''' </summary>
            Private tableUnitOrder As UnitOrderDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableUnitOrder = CType(Me.Table,UnitOrderDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Argument object for UnitOrder events, exposing the typed row and the action read-only.
        ''' </summary>
        Public Class UnitOrderRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As UnitOrderRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As UnitOrderRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As UnitOrderRow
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

        Partial Public Class sp_ClientViewDataTable

            ''' <summary>
            ''' Typed indexer; with N rows the valid indexes are 0 to N - 1.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_ClientViewRow
                Get
                    Return CType(Me.Rows(index),sp_ClientViewRow)
                End Get
            End Property

            ''' <summary>
            ''' Clones structure only, then re-binds the column fields through InitVars.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_ClientViewDataTable = CType(MyBase.Clone,sp_ClientViewDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Returns the derived type so DataTable.Clone produces a
            ''' sp_GetAveragePriceDataTable-style typed copy of this table that the cast can accept.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_ClientViewDataTable()
            End Function

            ''' <summary>
            ''' Looks up fifty columns by name. The lookup returns Nothing for any name absent from
            ''' the table, so a typed member over such a field fails only when used. UPFrCharRate
            ''' and UPFrCharRate1 are two distinct columns.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnBankAccountNo = MyBase.Columns("BankAccountNo")
                Me.columnBankChargesAmt = MyBase.Columns("BankChargesAmt")
                Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
                Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
                Me.columnCommAdj = MyBase.Columns("CommAdj")
                Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
                Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
                Me.columnCumUnits = MyBase.Columns("CumUnits")
                Me.columnCummUnitForRedeem = MyBase.Columns("CummUnitForRedeem")
                Me.columnEPFTransactionCode = MyBase.Columns("EPFTransactionCode")
                Me.columnEffectiveCancelPrice = MyBase.Columns("EffectiveCancelPrice")
                Me.columnGSTAmount = MyBase.Columns("GSTAmount")
                Me.columnGrossProceed = MyBase.Columns("GrossProceed")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnNetProceed = MyBase.Columns("NetProceed")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnReleaseControl = MyBase.Columns("ReleaseControl")
                Me.columnRevBy = MyBase.Columns("RevBy")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnRollCost = MyBase.Columns("RollCost")
                Me.columnServiceFee = MyBase.Columns("ServiceFee")
                Me.columnSettleFlag = MyBase.Columns("SettleFlag")
                Me.columnSettleReconKey = MyBase.Columns("SettleReconKey")
                Me.columnThirdPartyRefId = MyBase.Columns("ThirdPartyRefId")
                Me.columnTranUnits = MyBase.Columns("TranUnits")
                Me.columnTranrPrice = MyBase.Columns("TranrPrice")
                Me.columnTransCost = MyBase.Columns("TransCost")
                Me.columnUPFrCharAmt = MyBase.Columns("UPFrCharAmt")
                Me.columnUPFrCharRate = MyBase.Columns("UPFrCharRate")
                Me.columnUpfrontRebate = MyBase.Columns("UpfrontRebate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnqAccountCode = MyBase.Columns("qAccountCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
                Me.columnqChargeCode = MyBase.Columns("qChargeCode")
                Me.columnqEventID = MyBase.Columns("qEventID")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqOrderID = MyBase.Columns("qOrderID")
                Me.columnqPlanCode = MyBase.Columns("qPlanCode")
                Me.columnqSettleID = MyBase.Columns("qSettleID")
                Me.columnqTranID = MyBase.Columns("qTranID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnOriAccCode = MyBase.Columns("OriAccCode")
                Me.columnAccountName = MyBase.Columns("AccountName")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
                Me.columnUPFrCharRate1 = MyBase.Columns("UPFrCharRate1")
                Me.columnGnL = MyBase.Columns("GnL")
            End Sub
        End Class

        Partial Public Class sp_ClientViewRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference for sp_ClientView rows.
            ''' </summary>
            Private tablesp_ClientView As sp_ClientViewDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_ClientView = CType(Me.Table,sp_ClientViewDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Immutable pairing of a sp_ClientViewRow and its action for typed handlers.
        ''' </summary>
        Public Class sp_ClientViewRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As sp_ClientViewRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As sp_ClientViewRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As sp_ClientViewRow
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

        Partial Public Class UnsettleUnitTranDataTable

            ''' <summary>
            ''' Field per UnsettleUnitTran column. The table mixes transaction amounts with account,
            ''' bank, fund and agent description columns such as AccountName, BankName, FundName and
            ''' AgentName.
            ''' </summary>
            Private columnqTranID As DataColumn
            Private columnqOrderID As DataColumn
            Private columnqSettleID As DataColumn
            Private columnqChargeCode As DataColumn
            Private columnqCampaignCode As DataColumn
            Private columnqPlanCode As DataColumn
            Private columnAccDate As DataColumn
            Private columnValueDate As DataColumn
            Private columnRevDate As DataColumn
            Private columnqTrnCode As DataColumn
            Private columnqFundCode As DataColumn
            Private columnqAccountCode As DataColumn
            Private columnqAgentCode As DataColumn
            Private columnqEventID As DataColumn
            Private columnTransCost As DataColumn
            Private columnTranUnits As DataColumn
            Private columnCumUnits As DataColumn
            Private columnTranrPrice As DataColumn
            Private columnGrossProceed As DataColumn
            Private columnUPFrCharRate As DataColumn
            Private columnUPFrCharAmt As DataColumn
            Private columnGSTAmount As DataColumn
            Private columnBaseCommRate As DataColumn
            Private columnBaseCommAmt As DataColumn
            Private columnBankChargesAmt As DataColumn
            Private columnUpfrontRebate As DataColumn
            Private columnCommAdj As DataColumn
            Private columnNetProceed As DataColumn
            Private columnSettleFlag As DataColumn
            Private columnReversalFlag As DataColumn
            Private columnRevBy As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnAccountName As DataColumn
            Private columnBankAccountNo As DataColumn
            Private columnBankName As DataColumn
            Private columnSalutation As DataColumn
            Private columnSurname As DataColumn
            Private columnqJalraNexype As DataColumn
            Private columnFirstname As DataColumn
            Private columnOtherName As DataColumn
            Private columnFundName As DataColumn
            Private columnAgencyName As DataColumn
            Private columnAgentName As DataColumn
            Private columnRank As DataColumn

            ''' <summary>
            ''' Sets the UnsettleUnitTran name, then builds the columns inside BeginInit and
            ''' EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "UnsettleUnitTran"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Settings are taken from the given DataTable through
            ''' TypedDataSetSupport.CopyTableSettings; InitClass is not run here.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Exposes the qAccountCode column object, the only column accessor on this table here.
            ''' </summary>
            Public ReadOnly Property qAccountCodeColumn() As DataColumn
                Get
                    Return Me.columnqAccountCode
                End Get
            End Property

            ''' <summary>
            ''' Zero-based indexer; the cast holds because rows are built as UnsettleUnitTranRow.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As UnsettleUnitTranRow
                Get
                    Return CType(Me.Rows(index),UnsettleUnitTranRow)
                End Get
            End Property

            ''' <summary>
            ''' Typed changing, changed, deleting and deleted events for UnsettleUnitTran rows.
            ''' </summary>
            Public Event UnsettleUnitTranRowChanging As UnsettleUnitTranRowChangeEventHandler

            Public Event UnsettleUnitTranRowChanged As UnsettleUnitTranRowChangeEventHandler

            Public Event UnsettleUnitTranRowDeleting As UnsettleUnitTranRowChangeEventHandler

            Public Event UnsettleUnitTranRowDeleted As UnsettleUnitTranRowChangeEventHandler

            ''' <summary>
            ''' Rowless copy with its column fields re-read by InitVars.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As UnsettleUnitTranDataTable = CType(MyBase.Clone,UnsettleUnitTranDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New UnsettleUnitTranDataTable()
            End Function

            ''' <summary>
            ''' Re-reads all forty-five fields by name, including qJalraNexype and Rank. A name not
            ''' present leaves its field Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqTranID = MyBase.Columns("qTranID")
                Me.columnqOrderID = MyBase.Columns("qOrderID")
                Me.columnqSettleID = MyBase.Columns("qSettleID")
                Me.columnqChargeCode = MyBase.Columns("qChargeCode")
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
                Me.columnqPlanCode = MyBase.Columns("qPlanCode")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqAccountCode = MyBase.Columns("qAccountCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqEventID = MyBase.Columns("qEventID")
                Me.columnTransCost = MyBase.Columns("TransCost")
                Me.columnTranUnits = MyBase.Columns("TranUnits")
                Me.columnCumUnits = MyBase.Columns("CumUnits")
                Me.columnTranrPrice = MyBase.Columns("TranrPrice")
                Me.columnGrossProceed = MyBase.Columns("GrossProceed")
                Me.columnUPFrCharRate = MyBase.Columns("UPFrCharRate")
                Me.columnUPFrCharAmt = MyBase.Columns("UPFrCharAmt")
                Me.columnGSTAmount = MyBase.Columns("GSTAmount")
                Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
                Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
                Me.columnBankChargesAmt = MyBase.Columns("BankChargesAmt")
                Me.columnUpfrontRebate = MyBase.Columns("UpfrontRebate")
                Me.columnCommAdj = MyBase.Columns("CommAdj")
                Me.columnNetProceed = MyBase.Columns("NetProceed")
                Me.columnSettleFlag = MyBase.Columns("SettleFlag")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnRevBy = MyBase.Columns("RevBy")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnAccountName = MyBase.Columns("AccountName")
                Me.columnBankAccountNo = MyBase.Columns("BankAccountNo")
                Me.columnBankName = MyBase.Columns("BankName")
                Me.columnSalutation = MyBase.Columns("Salutation")
                Me.columnSurname = MyBase.Columns("Surname")
                Me.columnqJalraNexype = MyBase.Columns("qJalraNexype")
                Me.columnFirstname = MyBase.Columns("Firstname")
                Me.columnOtherName = MyBase.Columns("OtherName")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnAgencyName = MyBase.Columns("AgencyName")
                Me.columnAgentName = MyBase.Columns("AgentName")
                Me.columnRank = MyBase.Columns("Rank")
            End Sub
        End Class

        Partial Public Class UnsettleUnitTranRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference for UnsettleUnitTran rows.
            ''' </summary>
            Private tableUnsettleUnitTran As UnsettleUnitTranDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableUnsettleUnitTran = CType(Me.Table,UnsettleUnitTranDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Row and action pair for UnsettleUnitTran events.
        ''' </summary>
        Public Class UnsettleUnitTranRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As UnsettleUnitTranRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As UnsettleUnitTranRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As UnsettleUnitTranRow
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

        Partial Public Class pUnitOrderViewDataTable

            ''' <summary>
            ''' Typed zero-based indexer over pUnitOrderView rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As pUnitOrderViewRow
                Get
                    Return CType(Me.Rows(index),pUnitOrderViewRow)
                End Get
            End Property

            ''' <summary>
            ''' Clone copies structure without data, then InitVars fixes the clone's column fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As pUnitOrderViewDataTable = CType(MyBase.Clone,pUnitOrderViewDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New pUnitOrderViewDataTable()
            End Function

            ''' <summary>
            ''' qChargecode is spelled with a lowercase c here, while UnsettleUnitTran uses
            ''' qChargeCode. Because the lookup falls back to a case-insensitive match, either
            ''' spelling finds a single column of that name. OriAccCode and AccountName follow the
            ''' order columns.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqOrderID = MyBase.Columns("qOrderID")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqAccountCode = MyBase.Columns("qAccountCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqPlanCode = MyBase.Columns("qPlanCode")
                Me.columnqChargecode = MyBase.Columns("qChargecode")
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
                Me.columnExpSettleDate = MyBase.Columns("ExpSettleDate")
                Me.columnActSettleDate = MyBase.Columns("ActSettleDate")
                Me.columnSettleMethod = MyBase.Columns("SettleMethod")
                Me.columnSettleFlag = MyBase.Columns("SettleFlag")
                Me.columnBankAccountNo = MyBase.Columns("BankAccountNo")
                Me.columnSettleReconKey = MyBase.Columns("SettleReconKey")
                Me.columnOrderUnits = MyBase.Columns("OrderUnits")
                Me.columnOrderPrice = MyBase.Columns("OrderPrice")
                Me.columnGrossProceed = MyBase.Columns("GrossProceed")
                Me.columnUPFrCharRate = MyBase.Columns("UPFrCharRate")
                Me.columnUPFrCharAmt = MyBase.Columns("UPFrCharAmt")
                Me.columnGSTAmount = MyBase.Columns("GSTAmount")
                Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
                Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
                Me.columnBankChargesAmt = MyBase.Columns("BankChargesAmt")
                Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
                Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
                Me.columnUpfrontRebate = MyBase.Columns("UpfrontRebate")
                Me.columnCommAdj = MyBase.Columns("CommAdj")
                Me.columnNetProceed = MyBase.Columns("NetProceed")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnThirdPartyRefId = MyBase.Columns("ThirdPartyRefId")
                Me.columnEPFTransactionCode = MyBase.Columns("EPFTransactionCode")
                Me.columnReleaseControl = MyBase.Columns("ReleaseControl")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnBreachFlag = MyBase.Columns("BreachFlag")
                Me.columnBreachDesc = MyBase.Columns("BreachDesc")
                Me.columnApprovalRemarks = MyBase.Columns("ApprovalRemarks")
                Me.columnLastCancelBy = MyBase.Columns("LastCancelBy")
                Me.columnLastCancelDate = MyBase.Columns("LastCancelDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
                Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
                Me.columnOriAccCode = MyBase.Columns("OriAccCode")
                Me.columnAccountName = MyBase.Columns("AccountName")
                Me.columnFullRedemption = MyBase.Columns("FullRedemption")
            End Sub
        End Class

        Partial Public Class pUnitOrderViewRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table field for pUnitOrderView rows.
            ''' </summary>
            Private tablepUnitOrderView As pUnitOrderViewDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablepUnitOrderView = CType(Me.Table,pUnitOrderViewDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Immutable argument for pUnitOrderView events, holding the row and its action.
        ''' </summary>
        Public Class pUnitOrderViewRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As pUnitOrderViewRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As pUnitOrderViewRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As pUnitOrderViewRow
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

        Partial Public Class pvPerfFeeEqualisationTrnDataTable

            ''' <summary>
            ''' Names the table pvPerfFeeEqualisationTrn, then runs InitClass between BeginInit and
            ''' EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "pvPerfFeeEqualisationTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Alternative constructor that copies settings from an existing DataTable through
            ''' TypedDataSetSupport.CopyTableSettings.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Drops the row from Rows immediately instead of marking it Deleted, so no pending
            ''' delete remains for it.
            ''' </summary>
            Public Sub RemovepvPerfFeeEqualisationTrnRow(ByVal row As pvPerfFeeEqualisationTrnRow)
                Me.Rows.Remove(row)
            End Sub
        End Class

        Partial Public Class pvPerfFeeEqualisationTrnRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference for pvPerfFeeEqualisationTrn rows.
            ''' </summary>
            Private tablepvPerfFeeEqualisationTrn As pvPerfFeeEqualisationTrnDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablepvPerfFeeEqualisationTrn = CType(Me.Table,pvPerfFeeEqualisationTrnDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Row and action pair delivered to pvPerfFeeEqualisationTrn handlers.
        ''' </summary>
        Public Class pvPerfFeeEqualisationTrnRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As pvPerfFeeEqualisationTrnRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As pvPerfFeeEqualisationTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As pvPerfFeeEqualisationTrnRow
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

        Partial Public Class TransactionCodeCalsavoDataTable

            ''' <summary>
            ''' Typed deleting and deleted events for TransactionCodeCalsavo rows, raised from the
            ''' OnRowDeleting and OnRowDeleted overrides below.
            ''' </summary>
            Public Event TransactionCodeCalsavoRowDeleting As TransactionCodeCalsavoRowChangeEventHandler

            Public Event TransactionCodeCalsavoRowDeleted As TransactionCodeCalsavoRowChangeEventHandler

            ''' <summary>
            ''' Schema-only copy; InitVars then re-binds the seven column fields to the clone.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As TransactionCodeCalsavoDataTable = CType(MyBase.Clone,TransactionCodeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New TransactionCodeCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Re-reads the seven fields by name. The typed row properties read cells through these
            ''' fields, so a Nothing field makes them fail.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
                Me.columnEPFTrnCode = MyBase.Columns("EPFTrnCode")
                Me.columnEPFTrnCodeRev = MyBase.Columns("EPFTrnCodeRev")
                Me.columnRunNoPrefix = MyBase.Columns("RunNoPrefix")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Builds six String columns and LastKeyInDate as Date, then adds the key on qTrnCode.
            ''' The column must exist before the UniqueConstraint that names it.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqTrnCode = MyBase.Columns.Add("qTrnCode", GetType(String))
                Me.columnTrnDesc = MyBase.Columns.Add("TrnDesc", GetType(String))
                Me.columnEPFTrnCode = MyBase.Columns.Add("EPFTrnCode", GetType(String))
                Me.columnEPFTrnCodeRev = MyBase.Columns.Add("EPFTrnCodeRev", GetType(String))
                Me.columnRunNoPrefix = MyBase.Columns.Add("RunNoPrefix", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' The true argument makes the unique constraint the table's primary key. Adding
                ' two rows whose qTrnCode are both "A" throws ConstraintException on the second
                ' Rows.Add, and Rows.Find("A") locates the first.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTrnCode}, true))
                ' A row whose qTrnCode is still DBNull is rejected when added or when the cell is
                ' set to null, so every stored row has a code.
                Me.columnqTrnCode.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row; set qTrnCode before Rows.Add or the non-null rule rejects
            ''' it.
            ''' </summary>
            Public Function NewTransactionCodeCalsavoRow() As TransactionCodeCalsavoRow
                Return CType(Me.NewRow,TransactionCodeCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New TransactionCodeCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(TransactionCodeCalsavoRow)
            End Function

            ''' <summary>
            ''' Typed changed event raised after the base RowChanged handlers, only when a typed
            ''' handler is attached.
            ''' </summary>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.TransactionCodeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent TransactionCodeCalsavoRowChanged(Me, New TransactionCodeCalsavoRowChangeEvent(CType(e.Row,TransactionCodeCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Changing handlers run before the change is accepted, so a duplicate qTrnCode
            ''' surfaces as a constraint failure around this point rather than after it.
            ''' </summary>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.TransactionCodeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent TransactionCodeCalsavoRowChanging(Me, New TransactionCodeCalsavoRowChangeEvent(CType(e.Row,TransactionCodeCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Deleted rows passed to handlers expose only their original values.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.TransactionCodeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TransactionCodeCalsavoRowDeleted(Me, New TransactionCodeCalsavoRowChangeEvent(CType(e.Row,TransactionCodeCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Handlers here still see the row's current values before it is deleted.
            ''' </summary>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.TransactionCodeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TransactionCodeCalsavoRowDeleting(Me, New TransactionCodeCalsavoRowChangeEvent(CType(e.Row,TransactionCodeCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Immediate removal with no Deleted state, which also frees the row's qTrnCode for
            ''' reuse at once.
            ''' </summary>
            Public Sub RemoveTransactionCodeCalsavoRow(ByVal row As TransactionCodeCalsavoRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Creates a fresh dsTransaction per call to produce the schema for this table type.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim ds As dsTransaction = New dsTransaction()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "TransactionCodeCalsavoDataTable")
            End Function
        End Class

        Partial Public Class TransactionCodeCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference used by every property of the row.
            ''' </summary>
            Private tableTransactionCodeCalsavo As TransactionCodeCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableTransactionCodeCalsavo = CType(Me.Table,TransactionCodeCalsavoDataTable)
            End Sub

            ''' <summary>
            ''' Reads and writes through the qTrnCode column object. The getter's CType raises
            ''' InvalidCastException if the cell is DBNull, which can only happen on a detached row
            ''' before the code is set.
            ''' </summary>
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tableTransactionCodeCalsavo.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tableTransactionCodeCalsavo.qTrnCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' TrnDesc allows DBNull, and reading a null cell through this property throws
            ''' InvalidCastException instead of returning Nothing.
            ''' </summary>
            Public Property TrnDesc() As String
                Get
                    Return CType(Me(Me.tableTransactionCodeCalsavo.TrnDescColumn),String)
                End Get
                Set
                    Me(Me.tableTransactionCodeCalsavo.TrnDescColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' String accessor for EPFTrnCode; a null cell makes the getter's conversion throw.
            ''' </summary>
            Public Property EPFTrnCode() As String
                Get
                    Return CType(Me(Me.tableTransactionCodeCalsavo.EPFTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tableTransactionCodeCalsavo.EPFTrnCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Accessor for EPFTrnCodeRev, a separate String column next to EPFTrnCode.
            ''' </summary>
            Public Property EPFTrnCodeRev() As String
                Get
                    Return CType(Me(Me.tableTransactionCodeCalsavo.EPFTrnCodeRevColumn),String)
                End Get
                Set
                    Me(Me.tableTransactionCodeCalsavo.EPFTrnCodeRevColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' RunNoPrefix getter and setter; the setter assigns the value to the cell without a
            ''' null check.
            ''' </summary>
            Public Property RunNoPrefix() As String
                Get
                    Return CType(Me(Me.tableTransactionCodeCalsavo.RunNoPrefixColumn),String)
                End Get
                Set
                    Me(Me.tableTransactionCodeCalsavo.RunNoPrefixColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' LastKeyInDate is a Date column. A DBNull cell makes the getter throw, because DBNull
            ''' cannot convert to Date.
            ''' </summary>
            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableTransactionCodeCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableTransactionCodeCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' String accessor for LastKeyInBy, with the same null-cell behaviour as the other
            ''' getters.
            ''' </summary>
            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableTransactionCodeCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableTransactionCodeCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Event argument for TransactionCodeCalsavo row events; row and action are set once.
        ''' </summary>
        Public Class TransactionCodeCalsavoRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As TransactionCodeCalsavoRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As TransactionCodeCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As TransactionCodeCalsavoRow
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

        Partial Public Class spAutoCreateMaturedFundUROrderDataTable

            ''' <summary>
            ''' Typed deleted event for this table, raised after the row has entered the Deleted
            ''' state.
            ''' </summary>
            Public Event spAutoCreateMaturedFundUROrderRowDeleted As spAutoCreateMaturedFundUROrderRowChangeEventHandler

            ''' <summary>
            ''' Schema-only copy; InitVars re-binds the single Msg field to the clone's column.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As spAutoCreateMaturedFundUROrderDataTable = CType(MyBase.Clone,spAutoCreateMaturedFundUROrderDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New spAutoCreateMaturedFundUROrderDataTable()
            End Function

            ''' <summary>
            ''' Only one field needs re-reading here, since the table has only the Msg column.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnMsg = MyBase.Columns("Msg")
            End Sub

            ''' <summary>
            ''' The table is built with one String column, Msg.
            ''' </summary>
            Private Sub InitClass()
                Me.columnMsg = MyBase.Columns.Add("Msg", GetType(String))
            End Sub

            ''' <summary>
            ''' Detached row factory; use Rows.Add to make the row part of the table.
            ''' </summary>
            Public Function NewspAutoCreateMaturedFundUROrderRow() As spAutoCreateMaturedFundUROrderRow
                Return CType(Me.NewRow,spAutoCreateMaturedFundUROrderRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spAutoCreateMaturedFundUROrderRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spAutoCreateMaturedFundUROrderRow)
            End Function

            ''' <summary>
            ''' Raises the typed changed event after the base handlers, when a typed handler is
            ''' attached.
            ''' </summary>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spAutoCreateMaturedFundUROrderRowChangedEvent) Is Nothing) Then
                    RaiseEvent spAutoCreateMaturedFundUROrderRowChanged(Me, New spAutoCreateMaturedFundUROrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundUROrderRow), e.Action))
                End If
            End Sub

            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spAutoCreateMaturedFundUROrderRowChangingEvent) Is Nothing) Then
                    RaiseEvent spAutoCreateMaturedFundUROrderRowChanging(Me, New spAutoCreateMaturedFundUROrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundUROrderRow), e.Action))
                End If
            End Sub

            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spAutoCreateMaturedFundUROrderRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spAutoCreateMaturedFundUROrderRowDeleted(Me, New spAutoCreateMaturedFundUROrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundUROrderRow), e.Action))
                End If
            End Sub

            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spAutoCreateMaturedFundUROrderRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spAutoCreateMaturedFundUROrderRowDeleting(Me, New spAutoCreateMaturedFundUROrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundUROrderRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Removes the row outright rather than marking it Deleted.
            ''' </summary>
            Public Sub RemovespAutoCreateMaturedFundUROrderRow(ByVal row As spAutoCreateMaturedFundUROrderRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Schema provider that builds a new dsTransaction on each call.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim ds As dsTransaction = New dsTransaction()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "spAutoCreateMaturedFundUROrderDataTable")
            End Function
        End Class

        Partial Public Class spAutoCreateMaturedFundUROrderRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference for spAutoCreateMaturedFundUROrder rows.
            ''' </summary>
            Private tablespAutoCreateMaturedFundUROrder As spAutoCreateMaturedFundUROrderDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespAutoCreateMaturedFundUROrder = CType(Me.Table,spAutoCreateMaturedFundUROrderDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Immutable row and action argument for spAutoCreateMaturedFundUROrder events.
        ''' </summary>
        Public Class spAutoCreateMaturedFundUROrderRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As spAutoCreateMaturedFundUROrderRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As spAutoCreateMaturedFundUROrderRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As spAutoCreateMaturedFundUROrderRow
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

        Partial Public Class pvUnitOrderDetailsDataTable

            ''' <summary>
            ''' Column fields for pvUnitOrderDetails, the same order columns as UnitOrder plus
            ''' AccountName and OriAccCode.
            ''' </summary>
            Private columnqOrderID As DataColumn
            Private columnTradeDate As DataColumn
            Private columnValueDate As DataColumn
            Private columnqTrnCode As DataColumn
            Private columnqFundCode As DataColumn
            Private columnqAccountCode As DataColumn
            Private columnqAgentCode As DataColumn
            Private columnqPlanCode As DataColumn
            Private columnqChargecode As DataColumn
            Private columnqCampaignCode As DataColumn
            Private columnExpSettleDate As DataColumn
            Private columnActSettleDate As DataColumn
            Private columnSettleMethod As DataColumn
            Private columnSettleFlag As DataColumn
            Private columnBankAccountNo As DataColumn
            Private columnSettleReconKey As DataColumn
            Private columnOrderUnits As DataColumn
            Private columnOrderPrice As DataColumn
            Private columnGrossProceed As DataColumn
            Private columnUPFrCharRate As DataColumn
            Private columnUPFrCharAmt As DataColumn
            Private columnGSTAmount As DataColumn
            Private columnBaseCommRate As DataColumn
            Private columnBaseCommAmt As DataColumn
            Private columnBankChargesAmt As DataColumn
            Private columnCpgUpFrAmt As DataColumn
            Private columnCpgCommAmt As DataColumn
            Private columnUpfrontRebate As DataColumn
            Private columnCommAdj As DataColumn
            Private columnNetProceed As DataColumn
            Private columnStatus As DataColumn
            Private columnThirdPartyRefId As DataColumn
            Private columnEPFTransactionCode As DataColumn
            Private columnReleaseControl As DataColumn
            Private columnRemarks As DataColumn
            Private columnBreachFlag As DataColumn
            Private columnBreachDesc As DataColumn
            Private columnApprovalRemarks As DataColumn
            Private columnFullRedemption As DataColumn
            Private columnLastCancelBy As DataColumn
            Private columnLastCancelDate As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastApprovedBy As DataColumn
            Private columnLastApprovedDate As DataColumn
            Private columnAccountName As DataColumn
            Private columnOriAccCode As DataColumn

            ''' <summary>
            ''' Names the table pvUnitOrderDetails and builds it between BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "pvUnitOrderDetails"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Builds from an existing DataTable through TypedDataSetSupport.CopyTableSettings.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed changing event raised after the base RowChanging handlers. A handler exception
            ''' stops the change from being applied.
            ''' </summary>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pvUnitOrderDetailsRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvUnitOrderDetailsRowChanging(Me, New pvUnitOrderDetailsRowChangeEvent(CType(e.Row,pvUnitOrderDetailsRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' The row in e is already Deleted here, so handlers must read its original version.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvUnitOrderDetailsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvUnitOrderDetailsRowDeleted(Me, New pvUnitOrderDetailsRowChangeEvent(CType(e.Row,pvUnitOrderDetailsRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Handlers of this event can still read the row's current values before it is deleted.
            ''' </summary>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvUnitOrderDetailsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvUnitOrderDetailsRowDeleting(Me, New pvUnitOrderDetailsRowChangeEvent(CType(e.Row,pvUnitOrderDetailsRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Takes the row out of Rows at once, leaving no Deleted row behind.
            ''' </summary>
            Public Sub RemovepvUnitOrderDetailsRow(ByVal row As pvUnitOrderDetailsRow)
                Me.Rows.Remove(row)
            End Sub
        End Class

        Partial Public Class pvUnitOrderDetailsRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference for pvUnitOrderDetails rows.
            ''' </summary>
            Private tablepvUnitOrderDetails As pvUnitOrderDetailsDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablepvUnitOrderDetails = CType(Me.Table,pvUnitOrderDetailsDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Read-only row and action pair for pvUnitOrderDetails handlers.
        ''' </summary>
        Public Class pvUnitOrderDetailsRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As pvUnitOrderDetailsRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As pvUnitOrderDetailsRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As pvUnitOrderDetailsRow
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

        Partial Public Class PerfFeeEqualisationTrnDataTable

            ''' <summary>
            ''' Sets the PerfFeeEqualisationTrn name before InitClass runs inside BeginInit and
            ''' EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "PerfFeeEqualisationTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an existing DataTable through
            ''' TypedDataSetSupport.CopyTableSettings.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub
        End Class

        Partial Public Class PerfFeeEqualisationTrnRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference for PerfFeeEqualisationTrn rows.
            ''' </summary>
            Private tablePerfFeeEqualisationTrn As PerfFeeEqualisationTrnDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablePerfFeeEqualisationTrn = CType(Me.Table,PerfFeeEqualisationTrnDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Row and action argument for PerfFeeEqualisationTrn events.
        ''' </summary>
        Public Class PerfFeeEqualisationTrnRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As PerfFeeEqualisationTrnRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As PerfFeeEqualisationTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As PerfFeeEqualisationTrnRow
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

        Partial Public Class spGenPerfFeeEqualisationDataTable

            ''' <summary>
            ''' Builds from an existing DataTable through TypedDataSetSupport.CopyTableSettings.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Serialization constructor: the base restores the table's state from info, then
            ''' InitVars would re-bind column fields. This class keeps no column fields, so that
            ''' call has nothing to do.
            ''' </summary>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

            ''' <summary>
            ''' Typed zero-based indexer over spGenPerfFeeEqualisation rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As spGenPerfFeeEqualisationRow
                Get
                    Return CType(Me.Rows(index),spGenPerfFeeEqualisationRow)
                End Get
            End Property

            ''' <summary>
            ''' Empty because the table keeps no column fields to re-read.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Adds no columns, so a new instance starts with none and anything filling it must
            ''' supply its own columns.
            ''' </summary>
            Private Sub InitClass()
            End Sub

            ''' <summary>
            ''' Makes every row created for this table a spGenPerfFeeEqualisationRow, which the
            ''' indexer's cast relies on.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spGenPerfFeeEqualisationRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGenPerfFeeEqualisationRow)
            End Function

            ''' <summary>
            ''' Builds a new dsTransaction per call for this table type's schema.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim ds As dsTransaction = New dsTransaction()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "spGenPerfFeeEqualisationDataTable")
            End Function
        End Class

        Partial Public Class spGenPerfFeeEqualisationRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference for spGenPerfFeeEqualisation rows.
            ''' </summary>
            Private tablespGenPerfFeeEqualisation As spGenPerfFeeEqualisationDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespGenPerfFeeEqualisation = CType(Me.Table,spGenPerfFeeEqualisationDataTable)
            End Sub
        End Class

        Partial Public Class IncomeDistributionEventDataTable

            ''' <summary>
            ''' Field for the FundCoID column. FundCoIDColumn returns it, and the row's FundCoID
            ''' property reads and writes through it.
            ''' </summary>
            Private columnFundCoID As DataColumn

            ''' <summary>
            ''' Names the table IncomeDistributionEvent and builds its columns within BeginInit and
            ''' EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "IncomeDistributionEvent"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an existing DataTable through
            ''' TypedDataSetSupport.CopyTableSettings.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Column accessors for the event table. Each returns the cached DataColumn that the
            ''' row properties below use, so every cell access goes by column object rather than by
            ''' name.
            ''' </summary>
            Public ReadOnly Property qEventIDColumn() As DataColumn
                Get
                    Return Me.columnqEventID
                End Get
            End Property

            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property

            Public ReadOnly Property DistTypeColumn() As DataColumn
                Get
                    Return Me.columnDistType
                End Get
            End Property

            Public ReadOnly Property DistNoColumn() As DataColumn
                Get
                    Return Me.columnDistNo
                End Get
            End Property

            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property

            Public ReadOnly Property EntitlementDateColumn() As DataColumn
                Get
                    Return Me.columnEntitlementDate
                End Get
            End Property

            Public ReadOnly Property ExDateColumn() As DataColumn
                Get
                    Return Me.columnExDate
                End Get
            End Property

            Public ReadOnly Property PaymentDateColumn() As DataColumn
                Get
                    Return Me.columnPaymentDate
                End Get
            End Property

            Public ReadOnly Property ReInvestDateColumn() As DataColumn
                Get
                    Return Me.columnReInvestDate
                End Get
            End Property

            ''' <summary>
            ''' GrossDistPerUnitColumn and DistributionPerUnitColumn back the two per-unit figures,
            ''' which the row reads as Double rather than Decimal.
            ''' </summary>
            Public ReadOnly Property GrossDistPerUnitColumn() As DataColumn
                Get
                    Return Me.columnGrossDistPerUnit
                End Get
            End Property

            Public ReadOnly Property DistributionPerUnitColumn() As DataColumn
                Get
                    Return Me.columnDistributionPerUnit
                End Get
            End Property

            ''' <summary>
            ''' TotalUnits is read as Decimal by the row, like the other unit and amount totals.
            ''' </summary>
            Public ReadOnly Property TotalUnitsColumn() As DataColumn
                Get
                    Return Me.columnTotalUnits
                End Get
            End Property

            Public ReadOnly Property TaxRateColumn() As DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property

            Public ReadOnly Property ReinvestAmtColumn() As DataColumn
                Get
                    Return Me.columnReinvestAmt
                End Get
            End Property

            Public ReadOnly Property DividendEqualizationColumn() As DataColumn
                Get
                    Return Me.columnDividendEqualization
                End Get
            End Property

            Public ReadOnly Property TotalDistributionColumn() As DataColumn
                Get
                    Return Me.columnTotalDistribution
                End Get
            End Property

            Public ReadOnly Property TaxableIncomeColumn() As DataColumn
                Get
                    Return Me.columnTaxableIncome
                End Get
            End Property

            Public ReadOnly Property LocalTaxationColumn() As DataColumn
                Get
                    Return Me.columnLocalTaxation
                End Get
            End Property

            Public ReadOnly Property ForeignTaxationColumn() As DataColumn
                Get
                    Return Me.columnForeignTaxation
                End Get
            End Property

            Public ReadOnly Property NonAllowableExpColumn() As DataColumn
                Get
                    Return Me.columnNonAllowableExp
                End Get
            End Property

            Public ReadOnly Property NonTaxableIncColumn() As DataColumn
                Get
                    Return Me.columnNonTaxableInc
                End Get
            End Property

            Public ReadOnly Property NetDistAmountColumn() As DataColumn
                Get
                    Return Me.columnNetDistAmount
                End Get
            End Property

            Public ReadOnly Property NewUnitPriceColumn() As DataColumn
                Get
                    Return Me.columnNewUnitPrice
                End Get
            End Property

            Public ReadOnly Property NAVBeforeDistributionColumn() As DataColumn
                Get
                    Return Me.columnNAVBeforeDistribution
                End Get
            End Property

            Public ReadOnly Property WTHTaxRateColumn() As DataColumn
                Get
                    Return Me.columnWTHTaxRate
                End Get
            End Property

            Public ReadOnly Property WTHTaxAmtColumn() As DataColumn
                Get
                    Return Me.columnWTHTaxAmt
                End Get
            End Property

            Public ReadOnly Property ReinvestUnitColumn() As DataColumn
                Get
                    Return Me.columnReinvestUnit
                End Get
            End Property

            Public ReadOnly Property WTHTaxUnitColumn() As DataColumn
                Get
                    Return Me.columnWTHTaxUnit
                End Get
            End Property

            ''' <summary>
            ''' Status and StatusDesc are separate String columns, each with its own accessor.
            ''' </summary>
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property

            Public ReadOnly Property StatusDescColumn() As DataColumn
                Get
                    Return Me.columnStatusDesc
                End Get
            End Property

            ''' <summary>
            ''' LastExecRecCount and TotalRecords are both read as Decimal by the row.
            ''' </summary>
            Public ReadOnly Property LastExecRecCountColumn() As DataColumn
                Get
                    Return Me.columnLastExecRecCount
                End Get
            End Property

            Public ReadOnly Property TotalRecordsColumn() As DataColumn
                Get
                    Return Me.columnTotalRecords
                End Get
            End Property

            Public ReadOnly Property LastKeyInByColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property

            Public ReadOnly Property LastKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property

            Public ReadOnly Property LastApprovedByColumn() As DataColumn
                Get
                    Return Me.columnLastApprovedBy
                End Get
            End Property

            Public ReadOnly Property LastApprovedDateColumn() As DataColumn
                Get
                    Return Me.columnLastApprovedDate
                End Get
            End Property

            ''' <summary>
            ''' Accessor over the columnFundCoID field declared at the top of this class.
            ''' </summary>
            Public ReadOnly Property FundCoIDColumn() As DataColumn
                Get
                    Return Me.columnFundCoID
                End Get
            End Property
        End Class

        Partial Public Class IncomeDistributionEventRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference through which every property reaches its column.
            ''' </summary>
            Private tableIncomeDistributionEvent As IncomeDistributionEventDataTable

            ''' <summary>
            ''' The cast of Me.Table succeeds because IncomeDistributionEvent rows are only built
            ''' for that table.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableIncomeDistributionEvent = CType(Me.Table,IncomeDistributionEventDataTable)
            End Sub

            ''' <summary>
            ''' qEventID as String. Reading a DBNull cell makes the conversion throw
            ''' InvalidCastException.
            ''' </summary>
            Public Property qEventID() As String
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.qEventIDColumn),String)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.qEventIDColumn) = value
                End Set
            End Property

            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.DescriptionColumn) = value
                End Set
            End Property

            Public Property DistType() As String
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.DistTypeColumn),String)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.DistTypeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' DistNo is read as Integer. A DBNull cell throws on read, and assigning a value that
            ''' does not fit the column type fails when the cell is set.
            ''' </summary>
            Public Property DistNo() As Integer
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.DistNoColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.DistNoColumn) = value
                End Set
            End Property

            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.qFundCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' EntitlementDate, ExDate, PaymentDate and ReInvestDate are all read as Date, and each
            ''' throws on a DBNull cell.
            ''' </summary>
            Public Property EntitlementDate() As Date
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.EntitlementDateColumn),Date)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.EntitlementDateColumn) = value
                End Set
            End Property

            Public Property ExDate() As Date
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.ExDateColumn),Date)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.ExDateColumn) = value
                End Set
            End Property

            Public Property PaymentDate() As Date
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.PaymentDateColumn),Date)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.PaymentDateColumn) = value
                End Set
            End Property

            Public Property ReInvestDate() As Date
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.ReInvestDateColumn),Date)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.ReInvestDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Per-unit values are read as Double. For example, a GrossDistPerUnit of 0.05 comes
            ''' back as the nearest binary fraction, unlike the Decimal amount properties.
            ''' </summary>
            Public Property GrossDistPerUnit() As Double
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.GrossDistPerUnitColumn),Double)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.GrossDistPerUnitColumn) = value
                End Set
            End Property

            Public Property DistributionPerUnit() As Double
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.DistributionPerUnitColumn),Double)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.DistributionPerUnitColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' TotalUnits is read as Decimal, keeping exact decimal digits such as 1234.5678
            ''' without binary rounding.
            ''' </summary>
            Public Property TotalUnits() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.TotalUnitsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.TotalUnitsColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' TaxRate is a Double rate, separate from the Decimal tax amounts below it.
            ''' </summary>
            Public Property TaxRate() As Double
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.TaxRateColumn),Double)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.TaxRateColumn) = value
                End Set
            End Property

            Public Property ReinvestAmt() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.ReinvestAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.ReinvestAmtColumn) = value
                End Set
            End Property

            Public Property DividendEqualization() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.DividendEqualizationColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.DividendEqualizationColumn) = value
                End Set
            End Property

            Public Property TotalDistribution() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.TotalDistributionColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.TotalDistributionColumn) = value
                End Set
            End Property

            Public Property TaxableIncome() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.TaxableIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.TaxableIncomeColumn) = value
                End Set
            End Property

            Public Property LocalTaxation() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.LocalTaxationColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.LocalTaxationColumn) = value
                End Set
            End Property

            Public Property ForeignTaxation() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.ForeignTaxationColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.ForeignTaxationColumn) = value
                End Set
            End Property

            Public Property NonAllowableExp() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.NonAllowableExpColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.NonAllowableExpColumn) = value
                End Set
            End Property

            Public Property NonTaxableInc() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.NonTaxableIncColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.NonTaxableIncColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' NetDistAmount is a Decimal amount; like every getter here it throws when the cell is
            ''' DBNull.
            ''' </summary>
            Public Property NetDistAmount() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.NetDistAmountColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.NetDistAmountColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' NewUnitPrice and NAVBeforeDistribution are read as Double, like the per-unit fields.
            ''' </summary>
            Public Property NewUnitPrice() As Double
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.NewUnitPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.NewUnitPriceColumn) = value
                End Set
            End Property

            Public Property NAVBeforeDistribution() As Double
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.NAVBeforeDistributionColumn),Double)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.NAVBeforeDistributionColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' WTHTaxRate is read as Double, while WTHTaxAmt and WTHTaxUnit below are Decimal.
            ''' </summary>
            Public Property WTHTaxRate() As Double
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.WTHTaxRateColumn),Double)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.WTHTaxRateColumn) = value
                End Set
            End Property

            Public Property WTHTaxAmt() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.WTHTaxAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.WTHTaxAmtColumn) = value
                End Set
            End Property

            Public Property ReinvestUnit() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.ReinvestUnitColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.ReinvestUnitColumn) = value
                End Set
            End Property

            Public Property WTHTaxUnit() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.WTHTaxUnitColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.WTHTaxUnitColumn) = value
                End Set
            End Property

            Public Property Status() As String
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.StatusColumn),String)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.StatusColumn) = value
                End Set
            End Property

            Public Property StatusDesc() As String
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.StatusDescColumn),String)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.StatusDescColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' LastExecRecCount is a count held as Decimal; callers needing an Integer must convert
            ''' it.
            ''' </summary>
            Public Property LastExecRecCount() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.LastExecRecCountColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.LastExecRecCountColumn) = value
                End Set
            End Property

            Public Property TotalRecords() As Decimal
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.TotalRecordsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.TotalRecordsColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.LastKeyInByColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' LastKeyInDate and LastApprovedDate are Date values and throw on DBNull when read.
            ''' </summary>
            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastApprovedBy() As String
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.LastApprovedByColumn),String)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.LastApprovedByColumn) = value
                End Set
            End Property

            Public Property LastApprovedDate() As Date
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.LastApprovedDateColumn),Date)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.LastApprovedDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' String accessor over the FundCoID column field kept by the table.
            ''' </summary>
            Public Property FundCoID() As String
                Get
                    Return CType(Me(Me.tableIncomeDistributionEvent.FundCoIDColumn),String)
                End Get
                Set
                    Me(Me.tableIncomeDistributionEvent.FundCoIDColumn) = value
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Immutable argument pairing an IncomeDistributionEventRow with its DataRowAction.
        ''' </summary>
        Public Class IncomeDistributionEventRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As IncomeDistributionEventRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As IncomeDistributionEventRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As IncomeDistributionEventRow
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

        Partial Public Class sp_GetFundPriceDataTable
            Inherits TypedTableBase(Of sp_GetFundPriceRow)

            ''' <summary>
            ''' Only sets TableName and builds no columns, so a new instance starts with none.
            ''' Inheriting TypedTableBase(Of sp_GetFundPriceRow) lets callers enumerate it as
            ''' sp_GetFundPriceRow directly.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetFundPrice"
            End Sub

            ''' <summary>
            ''' Copies settings from an existing DataTable through
            ''' TypedDataSetSupport.CopyTableSettings.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer; the cast holds because NewRowFromBuilder only makes
            ''' sp_GetFundPriceRow.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetFundPriceRow
                Get
                    Return CType(Me.Rows(index),sp_GetFundPriceRow)
                End Get
            End Property

            ''' <summary>
            ''' No column fields are kept, so there is nothing to re-read.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Every row DataTable creates for this table is a sp_GetFundPriceRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetFundPriceRow(builder)
            End Function

            ''' <summary>
            ''' Reports the row type DataTable uses when allocating row arrays for this table.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetFundPriceRow)
            End Function
        End Class

        Partial Public Class sp_GetFundPriceRow
            Inherits DataRow

            Private tablesp_GetFundPrice As sp_GetFundPriceDataTable

            ''' <summary>
            ''' Caches the owner table as its typed class when DataTable builds the row.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GetFundPrice = CType(Me.Table,sp_GetFundPriceDataTable)
            End Sub
        End Class

        Partial Public Class spGenIncomeDistributionDataTable
            Inherits TypedTableBase(Of spGenIncomeDistributionRow)

            ''' <summary>
            ''' Name-only constructor: the table starts with no columns, and TypedTableBase gives
            ''' typed enumeration of spGenIncomeDistributionRow.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spGenIncomeDistribution"
            End Sub

            ''' <summary>
            ''' Settings are copied from an existing DataTable through
            ''' TypedDataSetSupport.CopyTableSettings.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Zero-based typed access to spGenIncomeDistribution rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As spGenIncomeDistributionRow
                Get
                    Return CType(Me.Rows(index),spGenIncomeDistributionRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Makes spGenIncomeDistributionRow the row class for every new row.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spGenIncomeDistributionRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGenIncomeDistributionRow)
            End Function
        End Class

        Partial Public Class spGenIncomeDistributionRow
            Inherits DataRow

            Private tablespGenIncomeDistribution As spGenIncomeDistributionDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespGenIncomeDistribution = CType(Me.Table,spGenIncomeDistributionDataTable)
            End Sub
        End Class

        Partial Public Class spResetIncomeDistributionDataTable
            Inherits TypedTableBase(Of spResetIncomeDistributionRow)

            ''' <summary>
            ''' Sets the spResetIncomeDistribution name and adds no columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spResetIncomeDistribution"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer over spResetIncomeDistribution rows, zero-based.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As spResetIncomeDistributionRow
                Get
                    Return CType(Me.Rows(index),spResetIncomeDistributionRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Row factory override returning spResetIncomeDistributionRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spResetIncomeDistributionRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spResetIncomeDistributionRow)
            End Function
        End Class

        Partial Public Class spResetIncomeDistributionRow
            Inherits DataRow

            Private tablespResetIncomeDistribution As spResetIncomeDistributionDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespResetIncomeDistribution = CType(Me.Table,spResetIncomeDistributionDataTable)
            End Sub
        End Class

        Partial Public Class IncomeDistributionUnitsDataTable
            Inherits TypedTableBase(Of IncomeDistributionUnitsRow)

            ''' <summary>
            ''' Name-only constructor for IncomeDistributionUnits; no columns exist until something
            ''' loads them.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "IncomeDistributionUnits"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer; Item(0) is the first row and Item(Rows.Count) throws.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As IncomeDistributionUnitsRow
                Get
                    Return CType(Me.Rows(index),IncomeDistributionUnitsRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Every row of this table is created as an IncomeDistributionUnitsRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New IncomeDistributionUnitsRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(IncomeDistributionUnitsRow)
            End Function
        End Class

        Partial Public Class IncomeDistributionUnitsRow
            Inherits DataRow

            Private tableIncomeDistributionUnits As IncomeDistributionUnitsDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableIncomeDistributionUnits = CType(Me.Table,IncomeDistributionUnitsDataTable)
            End Sub
        End Class

        Partial Public Class SettlementTrnDataTable
            Inherits TypedTableBase(Of SettlementTrnRow)

            ''' <summary>
            ''' Field for the only column this table builds, qTranID.
            ''' </summary>
            Private columnqTranID As DataColumn

            ''' <summary>
            ''' Unlike the name-only tables around it, this constructor also runs InitClass between
            ''' BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "SettlementTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Returns the cached qTranID column; SettlementTrn and UnitTrn both expose a column of
            ''' this name.
            ''' </summary>
            Public ReadOnly Property qTranIDColumn() As DataColumn
                Get
                    Return Me.columnqTranID
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As SettlementTrnRow
                Get
                    Return CType(Me.Rows(index),SettlementTrnRow)
                End Get
            End Property

            ''' <summary>
            ''' Copies the single-column schema without rows, then InitVars re-binds columnqTranID
            ''' on the clone.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As SettlementTrnDataTable = CType(MyBase.Clone,SettlementTrnDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New SettlementTrnDataTable()
            End Function

            ''' <summary>
            ''' Re-reads qTranID by name; Nothing results if the clone has no such column.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqTranID = MyBase.Columns("qTranID")
            End Sub

            ''' <summary>
            ''' Adds qTranID as a String. Adding it a second time on the same table throws
            ''' DuplicateNameException.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqTranID = MyBase.Columns.Add("qTranID", GetType(String))
            End Sub

            ''' <summary>
            ''' Returns a detached SettlementTrnRow that joins the table only through Rows.Add.
            ''' </summary>
            Public Function NewSettlementTrnRow() As SettlementTrnRow
                Return CType(Me.NewRow,SettlementTrnRow)
            End Function

            ''' <summary>
            ''' Makes every row of this table a SettlementTrnRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New SettlementTrnRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SettlementTrnRow)
            End Function
        End Class

        Partial Public Class SettlementTrnRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner-table reference for SettlementTrn rows.
            ''' </summary>
            Private tableSettlementTrn As SettlementTrnDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableSettlementTrn = CType(Me.Table,SettlementTrnDataTable)
            End Sub
        End Class

        Partial Public Class UnitPricesTrnDataTable
            Inherits TypedTableBase(Of UnitPricesTrnRow)

            ''' <summary>
            ''' Sets the UnitPricesTrn name only; the table has no columns of its own at
            ''' construction.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "UnitPricesTrn"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer over UnitPricesTrn rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As UnitPricesTrnRow
                Get
                    Return CType(Me.Rows(index),UnitPricesTrnRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Row factory override returning UnitPricesTrnRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New UnitPricesTrnRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(UnitPricesTrnRow)
            End Function
        End Class

        Partial Public Class UnitPricesTrnRow
            Inherits DataRow

            Private tableUnitPricesTrn As UnitPricesTrnDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableUnitPricesTrn = CType(Me.Table,UnitPricesTrnDataTable)
            End Sub
        End Class

        Partial Public Class sp_GetCurrentUnitnValueForRedeemptionDataTable
            Inherits TypedTableBase(Of sp_GetCurrentUnitnValueForRedeemptionRow)

            ''' <summary>
            ''' Fields for the two Decimal result columns, which the row properties read through.
            ''' </summary>
            Private columnTotalUnits As DataColumn
            Private columnTotalValues As DataColumn

            ''' <summary>
            ''' Builds the two columns through InitClass between BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetCurrentUnitnValueForRedeemption"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Column accessors that the row's TotalUnits and TotalValues properties use for cell
            ''' access.
            ''' </summary>
            Public ReadOnly Property TotalUnitsColumn() As DataColumn
                Get
                    Return Me.columnTotalUnits
                End Get
            End Property

            Public ReadOnly Property TotalValuesColumn() As DataColumn
                Get
                    Return Me.columnTotalValues
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetCurrentUnitnValueForRedeemptionRow
                Get
                    Return CType(Me.Rows(index),sp_GetCurrentUnitnValueForRedeemptionRow)
                End Get
            End Property

            ''' <summary>
            ''' Schema-only copy whose two column fields InitVars re-binds to the clone.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GetCurrentUnitnValueForRedeemptionDataTable = CType(MyBase.Clone,sp_GetCurrentUnitnValueForRedeemptionDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetCurrentUnitnValueForRedeemptionDataTable()
            End Function

            ''' <summary>
            ''' Re-reads TotalUnits and TotalValues by name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnTotalUnits = MyBase.Columns("TotalUnits")
                Me.columnTotalValues = MyBase.Columns("TotalValues")
            End Sub

            ''' <summary>
            ''' Both columns are Decimal. For example, TotalUnits 1500.25 and TotalValues 1875.31
            ''' are kept as exact decimals.
            ''' </summary>
            Private Sub InitClass()
                Me.columnTotalUnits = MyBase.Columns.Add("TotalUnits", GetType(Decimal))
                Me.columnTotalValues = MyBase.Columns.Add("TotalValues", GetType(Decimal))
            End Sub

            ''' <summary>
            ''' Detached row factory; add the row with Rows.Add to place it in the table.
            ''' </summary>
            Public Function Newsp_GetCurrentUnitnValueForRedeemptionRow() As sp_GetCurrentUnitnValueForRedeemptionRow
                Return CType(Me.NewRow,sp_GetCurrentUnitnValueForRedeemptionRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetCurrentUnitnValueForRedeemptionRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetCurrentUnitnValueForRedeemptionRow)
            End Function
        End Class

        Partial Public Class sp_GetCurrentUnitnValueForRedeemptionRow
            Inherits DataRow

            Private tablesp_GetCurrentUnitnValueForRedeemption As sp_GetCurrentUnitnValueForRedeemptionDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GetCurrentUnitnValueForRedeemption = CType(Me.Table,sp_GetCurrentUnitnValueForRedeemptionDataTable)
            End Sub

            ''' <summary>
            ''' Reads TotalUnits as Decimal and throws InvalidCastException when the cell is DBNull.
            ''' </summary>
            Public Property TotalUnits() As Decimal
                Get
                    Return CType(Me(Me.tablesp_GetCurrentUnitnValueForRedeemption.TotalUnitsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetCurrentUnitnValueForRedeemption.TotalUnitsColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' TotalValues accessor with the same Decimal conversion and null-cell behaviour.
            ''' </summary>
            Public Property TotalValues() As Decimal
                Get
                    Return CType(Me(Me.tablesp_GetCurrentUnitnValueForRedeemption.TotalValuesColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetCurrentUnitnValueForRedeemption.TotalValuesColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class SwitchPadWrkDataTable
            Inherits TypedTableBase(Of SwitchPadWrkRow)

            ''' <summary>
            ''' Names the table SwitchPadWrk and builds its columns and primary key within BeginInit
            ''' and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "SwitchPadWrk"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies structure without rows. The clone's primary key comes from the structure
            ''' copy, since InitVars here re-reads nothing.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As SwitchPadWrkDataTable = CType(MyBase.Clone,SwitchPadWrkDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New SwitchPadWrkDataTable()
            End Function

            ''' <summary>
            ''' Adds twenty-nine columns without keeping fields, so code reaches them by name, for
            ''' example row("qFundFrom"). Source-side and target-side values are separate columns:
            ''' qFundFrom with UnitFrom and ValueFrom, and qFundTo with UnitTo.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qSwitchID", GetType(String))
                MyBase.Columns.Add("qAccountCode", GetType(String))
                MyBase.Columns.Add("qAgentCode", GetType(String))
                MyBase.Columns.Add("AccDate", GetType(Date))
                MyBase.Columns.Add("ValueDate", GetType(Date))
                MyBase.Columns.Add("SettleDate", GetType(Date))
                MyBase.Columns.Add("qFundFrom", GetType(String))
                MyBase.Columns.Add("UnitFrom", GetType(Decimal))
                MyBase.Columns.Add("ValueFrom", GetType(Decimal))
                MyBase.Columns.Add("AccDateTo", GetType(Date))
                MyBase.Columns.Add("ValueDateTo", GetType(Date))
                MyBase.Columns.Add("SettleDateTo", GetType(Date))
                MyBase.Columns.Add("qFundTo", GetType(String))
                MyBase.Columns.Add("UnitTo", GetType(Decimal))
                ' UPFrCharRate is a Double, while the charge amount and the two switch-fee columns
                ' are Decimal.
                MyBase.Columns.Add("UPFrCharRate", GetType(Double))
                MyBase.Columns.Add("UPFrCharAmt", GetType(Decimal))
                MyBase.Columns.Add("SwitchFee", GetType(Decimal))
                MyBase.Columns.Add("SwitchFeeGST", GetType(Decimal))
                MyBase.Columns.Add("status", GetType(String))
                MyBase.Columns.Add("statusTo", GetType(String))
                ' FullSwitch is a Boolean, unlike FullTransfer in TransferPadView, which is a
                ' String.
                MyBase.Columns.Add("FullSwitch", GetType(Boolean))
                MyBase.Columns.Add("TransMode", GetType(String))
                ' BreachFlag is a Short here, matching the BreachFlag column of spComplianceCheck.
                MyBase.Columns.Add("BreachFlag", GetType(Short))
                MyBase.Columns.Add("BreachDesc", GetType(String))
                MyBase.Columns.Add("SettleReconKey", GetType(String))
                MyBase.Columns.Add("LastKeyInBy", GetType(String))
                MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                MyBase.Columns.Add("LastApprovedBy", GetType(String))
                MyBase.Columns.Add("LastApprovedDate", GetType(Date))
                ' Setting PrimaryKey makes qSwitchID unique and non-null. Adding a second row with
                ' the same id throws ConstraintException, and Rows.Find(id) locates a row by key.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qSwitchID")}
            End Sub

            ''' <summary>
            ''' Copies settings from an existing DataTable through
            ''' TypedDataSetSupport.CopyTableSettings.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed zero-based indexer over SwitchPadWrk rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As SwitchPadWrkRow
                Get
                    Return CType(Me.Rows(index),SwitchPadWrkRow)
                End Get
            End Property

            ''' <summary>
            ''' No column fields are kept, so nothing is re-read after cloning.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New SwitchPadWrkRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SwitchPadWrkRow)
            End Function
        End Class

        Partial Public Class SwitchPadWrkRow
            Inherits DataRow

            Private tableSwitchPadWrk As SwitchPadWrkDataTable

            ''' <summary>
            ''' Caches the owning SwitchPadWrkDataTable when DataTable builds the row.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableSwitchPadWrk = CType(Me.Table,SwitchPadWrkDataTable)
            End Sub
        End Class

        Partial Public Class SwitchPadWrkViewDataTable
            Inherits TypedTableBase(Of SwitchPadWrkViewRow)

            ''' <summary>
            ''' Name-only constructor: SwitchPadWrkView starts with no columns, unlike SwitchPadWrk.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "SwitchPadWrkView"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer for SwitchPadWrkView rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As SwitchPadWrkViewRow
                Get
                    Return CType(Me.Rows(index),SwitchPadWrkViewRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New SwitchPadWrkViewRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SwitchPadWrkViewRow)
            End Function
        End Class

        Partial Public Class SwitchPadWrkViewRow
            Inherits DataRow

            Private tableSwitchPadWrkView As SwitchPadWrkViewDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableSwitchPadWrkView = CType(Me.Table,SwitchPadWrkViewDataTable)
            End Sub
        End Class

        Partial Public Class sp_GetSwitchCountDataTable
            Inherits TypedTableBase(Of sp_GetSwitchCountRow)

            ''' <summary>
            ''' Sets the sp_GetSwitchCount name and adds no columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetSwitchCount"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed zero-based indexer for sp_GetSwitchCount rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetSwitchCountRow
                Get
                    Return CType(Me.Rows(index),sp_GetSwitchCountRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetSwitchCountRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetSwitchCountRow)
            End Function
        End Class

        Partial Public Class sp_GetSwitchCountRow
            Inherits DataRow

            Private tablesp_GetSwitchCount As sp_GetSwitchCountDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GetSwitchCount = CType(Me.Table,sp_GetSwitchCountDataTable)
            End Sub
        End Class

        Partial Public Class TransferPadDataTable
            Inherits TypedTableBase(Of TransferPadRow)

            ''' <summary>
            ''' TransferPad is built with no columns, unlike TransferPadView, which builds fifteen.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "TransferPad"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer over TransferPad rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As TransferPadRow
                Get
                    Return CType(Me.Rows(index),TransferPadRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New TransferPadRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(TransferPadRow)
            End Function
        End Class

        Partial Public Class TransferPadRow
            Inherits DataRow

            Private tableTransferPad As TransferPadDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableTransferPad = CType(Me.Table,TransferPadDataTable)
            End Sub
        End Class

        Partial Public Class EPF_LoadTransactionDataTable
            Inherits TypedTableBase(Of EPF_LoadTransactionRow)

            ''' <summary>
            ''' Name-only constructor for EPF_LoadTransaction; columns come from whatever loads the
            ''' table.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "EPF_LoadTransaction"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer over EPF_LoadTransaction rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As EPF_LoadTransactionRow
                Get
                    Return CType(Me.Rows(index),EPF_LoadTransactionRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New EPF_LoadTransactionRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(EPF_LoadTransactionRow)
            End Function
        End Class

        Partial Public Class EPF_LoadTransactionRow
            Inherits DataRow

            Private tableEPF_LoadTransaction As EPF_LoadTransactionDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableEPF_LoadTransaction = CType(Me.Table,EPF_LoadTransactionDataTable)
            End Sub
        End Class

        Partial Public Class GetEPFTrnCodeDataTable
            Inherits TypedTableBase(Of GetEPFTrnCodeRow)

            ''' <summary>
            ''' Sets the GetEPFTrnCode name only and adds no columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "GetEPFTrnCode"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Zero-based typed access to GetEPFTrnCode rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As GetEPFTrnCodeRow
                Get
                    Return CType(Me.Rows(index),GetEPFTrnCodeRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New GetEPFTrnCodeRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(GetEPFTrnCodeRow)
            End Function
        End Class

        Partial Public Class GetEPFTrnCodeRow
            Inherits DataRow

            Private tableGetEPFTrnCode As GetEPFTrnCodeDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableGetEPFTrnCode = CType(Me.Table,GetEPFTrnCodeDataTable)
            End Sub
        End Class

        Partial Public Class sp_RollFIFOMethodDataTable
            Inherits TypedTableBase(Of sp_RollFIFOMethodRow)

            ''' <summary>
            ''' Name-only constructor for sp_RollFIFOMethod, with no columns at construction.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_RollFIFOMethod"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer over sp_RollFIFOMethod rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_RollFIFOMethodRow
                Get
                    Return CType(Me.Rows(index),sp_RollFIFOMethodRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_RollFIFOMethodRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RollFIFOMethodRow)
            End Function
        End Class

        Partial Public Class sp_RollFIFOMethodRow
            Inherits DataRow

            Private tablesp_RollFIFOMethod As sp_RollFIFOMethodDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_RollFIFOMethod = CType(Me.Table,sp_RollFIFOMethodDataTable)
            End Sub
        End Class

        Partial Public Class sp_RollUnitTrnCostDataTable
            Inherits TypedTableBase(Of sp_RollUnitTrnCostRow)

            ''' <summary>
            ''' Sets the sp_RollUnitTrnCost name and adds no columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_RollUnitTrnCost"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer for sp_RollUnitTrnCost rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_RollUnitTrnCostRow
                Get
                    Return CType(Me.Rows(index),sp_RollUnitTrnCostRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_RollUnitTrnCostRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RollUnitTrnCostRow)
            End Function
        End Class

        Partial Public Class sp_RollUnitTrnCostRow
            Inherits DataRow

            Private tablesp_RollUnitTrnCost As sp_RollUnitTrnCostDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_RollUnitTrnCost = CType(Me.Table,sp_RollUnitTrnCostDataTable)
            End Sub
        End Class

        Partial Public Class spComplianceCheckDataTable
            Inherits TypedTableBase(Of spComplianceCheckRow)

            ''' <summary>
            ''' Fields for the two columns that the typed row properties read through.
            ''' </summary>
            Private columnBreachFlag As DataColumn
            Private columnBreachDesc As DataColumn

            ''' <summary>
            ''' Builds BreachFlag and BreachDesc through InitClass between BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spComplianceCheck"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Column accessors used by the row's BreachFlag and BreachDesc properties.
            ''' </summary>
            Public ReadOnly Property BreachFlagColumn() As DataColumn
                Get
                    Return Me.columnBreachFlag
                End Get
            End Property

            Public ReadOnly Property BreachDescColumn() As DataColumn
                Get
                    Return Me.columnBreachDesc
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As spComplianceCheckRow
                Get
                    Return CType(Me.Rows(index),spComplianceCheckRow)
                End Get
            End Property

            ''' <summary>
            ''' Rowless copy with both column fields re-bound by InitVars.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As spComplianceCheckDataTable = CType(MyBase.Clone,spComplianceCheckDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New spComplianceCheckDataTable()
            End Function

            Friend Sub InitVars()
                Me.columnBreachFlag = MyBase.Columns("BreachFlag")
                Me.columnBreachDesc = MyBase.Columns("BreachDesc")
            End Sub

            ''' <summary>
            ''' BreachFlag is a Short and BreachDesc a String.
            ''' </summary>
            Private Sub InitClass()
                Me.columnBreachFlag = MyBase.Columns.Add("BreachFlag", GetType(Short))
                Me.columnBreachDesc = MyBase.Columns.Add("BreachDesc", GetType(String))
            End Sub

            ''' <summary>
            ''' Detached row factory for spComplianceCheck; add the result with Rows.Add.
            ''' </summary>
            Public Function NewspComplianceCheckRow() As spComplianceCheckRow
                Return CType(Me.NewRow,spComplianceCheckRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spComplianceCheckRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spComplianceCheckRow)
            End Function
        End Class

        Partial Public Class spComplianceCheckRow
            Inherits DataRow

            Private tablespComplianceCheck As spComplianceCheckDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespComplianceCheck = CType(Me.Table,spComplianceCheckDataTable)
            End Sub

            ''' <summary>
            ''' Reads BreachFlag as Short. A DBNull cell makes the getter throw
            ''' InvalidCastException.
            ''' </summary>
            Public Property BreachFlag() As Short
                Get
                    Return CType(Me(Me.tablespComplianceCheck.BreachFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablespComplianceCheck.BreachFlagColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' BreachDesc getter and setter; reading a null cell throws rather than returning
            ''' Nothing.
            ''' </summary>
            Public Property BreachDesc() As String
                Get
                    Return CType(Me(Me.tablespComplianceCheck.BreachDescColumn),String)
                End Get
                Set
                    Me(Me.tablespComplianceCheck.BreachDescColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class spEODUpdateReInvUnitDataTable
            Inherits TypedTableBase(Of spEODUpdateReInvUnitRow)

            ''' <summary>
            ''' Name-only constructor for spEODUpdateReInvUnit; the table starts empty of columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spEODUpdateReInvUnit"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer over spEODUpdateReInvUnit rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As spEODUpdateReInvUnitRow
                Get
                    Return CType(Me.Rows(index),spEODUpdateReInvUnitRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spEODUpdateReInvUnitRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spEODUpdateReInvUnitRow)
            End Function
        End Class

        Partial Public Class spEODUpdateReInvUnitRow
            Inherits DataRow

            Private tablespEODUpdateReInvUnit As spEODUpdateReInvUnitDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespEODUpdateReInvUnit = CType(Me.Table,spEODUpdateReInvUnitDataTable)
            End Sub
        End Class

        Partial Public Class spIncomeDistAccUnitsDetailsDataTable
            Inherits TypedTableBase(Of spIncomeDistAccUnitsDetailsRow)

            ''' <summary>
            ''' The only column field kept by this table, holding the Boolean DistWTHTaxFlag column.
            ''' </summary>
            Private columnDistWTHTaxFlag As DataColumn

            ''' <summary>
            ''' Builds eight columns through InitClass inside BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spIncomeDistAccUnitsDetails"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As spIncomeDistAccUnitsDetailsRow
                Get
                    Return CType(Me.Rows(index),spIncomeDistAccUnitsDetailsRow)
                End Get
            End Property

            ''' <summary>
            ''' Schema copy without rows; InitVars re-binds only the DistWTHTaxFlag field.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As spIncomeDistAccUnitsDetailsDataTable = CType(MyBase.Clone,spIncomeDistAccUnitsDetailsDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New spIncomeDistAccUnitsDetailsDataTable()
            End Function

            ''' <summary>
            ''' Re-reads just DistWTHTaxFlag, since no fields are kept for the other columns.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnDistWTHTaxFlag = MyBase.Columns("DistWTHTaxFlag")
            End Sub

            ''' <summary>
            ''' Adds seven columns without keeping fields, so they are reached by name; Units is
            ''' Decimal and the rest are String.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qFundCode", GetType(String))
                MyBase.Columns.Add("qAccountCode", GetType(String))
                MyBase.Columns.Add("OriAccCode", GetType(String))
                MyBase.Columns.Add("AccountName", GetType(String))
                MyBase.Columns.Add("qAgentCode", GetType(String))
                MyBase.Columns.Add("Units", GetType(Decimal))
                MyBase.Columns.Add("DistMethod", GetType(String))
                ' DistWTHTaxFlag is Boolean and is the only column added here whose object is kept
                ' in a field.
                Me.columnDistWTHTaxFlag = MyBase.Columns.Add("DistWTHTaxFlag", GetType(Boolean))
            End Sub

            ''' <summary>
            ''' Detached row factory; the row joins the table only through Rows.Add.
            ''' </summary>
            Public Function NewspIncomeDistAccUnitsDetailsRow() As spIncomeDistAccUnitsDetailsRow
                Return CType(Me.NewRow,spIncomeDistAccUnitsDetailsRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spIncomeDistAccUnitsDetailsRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spIncomeDistAccUnitsDetailsRow)
            End Function
        End Class

        Partial Public Class spIncomeDistAccUnitsDetailsRow
            Inherits DataRow

            Private tablespIncomeDistAccUnitsDetails As spIncomeDistAccUnitsDetailsDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespIncomeDistAccUnitsDetails = CType(Me.Table,spIncomeDistAccUnitsDetailsDataTable)
            End Sub
        End Class

        Partial Public Class spUpAccByFundHistByTranIDDataTable
            Inherits TypedTableBase(Of spUpAccByFundHistByTranIDRow)

            ''' <summary>
            ''' Sets the spUpAccByFundHistByTranID name and adds no columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spUpAccByFundHistByTranID"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer over spUpAccByFundHistByTranID rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As spUpAccByFundHistByTranIDRow
                Get
                    Return CType(Me.Rows(index),spUpAccByFundHistByTranIDRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spUpAccByFundHistByTranIDRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spUpAccByFundHistByTranIDRow)
            End Function
        End Class

        Partial Public Class spUpAccByFundHistByTranIDRow
            Inherits DataRow

            Private tablespUpAccByFundHistByTranID As spUpAccByFundHistByTranIDDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespUpAccByFundHistByTranID = CType(Me.Table,spUpAccByFundHistByTranIDDataTable)
            End Sub
        End Class

        Partial Public Class spGetReUnitisationTranIDDataTable
            Inherits TypedTableBase(Of spGetReUnitisationTranIDRow)

            ''' <summary>
            ''' Name-only constructor for spGetReUnitisationTranID, with no columns at construction.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetReUnitisationTranID"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Zero-based typed indexer for spGetReUnitisationTranID rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As spGetReUnitisationTranIDRow
                Get
                    Return CType(Me.Rows(index),spGetReUnitisationTranIDRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spGetReUnitisationTranIDRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGetReUnitisationTranIDRow)
            End Function
        End Class

        Partial Public Class spGetReUnitisationTranIDRow
            Inherits DataRow

            Private tablespGetReUnitisationTranID As spGetReUnitisationTranIDDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespGetReUnitisationTranID = CType(Me.Table,spGetReUnitisationTranIDDataTable)
            End Sub
        End Class

        Partial Public Class sp_GetApprovalScreenViewDataTable
            Inherits TypedTableBase(Of sp_GetApprovalScreenViewRow)

            ''' <summary>
            ''' Sets the sp_GetApprovalScreenView name only and adds no columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetApprovalScreenView"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer for sp_GetApprovalScreenView rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetApprovalScreenViewRow
                Get
                    Return CType(Me.Rows(index),sp_GetApprovalScreenViewRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetApprovalScreenViewRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetApprovalScreenViewRow)
            End Function
        End Class

        Partial Public Class sp_GetApprovalScreenViewRow
            Inherits DataRow

            Private tablesp_GetApprovalScreenView As sp_GetApprovalScreenViewDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GetApprovalScreenView = CType(Me.Table,sp_GetApprovalScreenViewDataTable)
            End Sub
        End Class

        Partial Public Class spUpPerfFeeEqualisationDataTable
            Inherits TypedTableBase(Of spUpPerfFeeEqualisationRow)

            ''' <summary>
            ''' Name-only constructor for spUpPerfFeeEqualisation; the table begins with no columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "spUpPerfFeeEqualisation"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer for spUpPerfFeeEqualisation rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As spUpPerfFeeEqualisationRow
                Get
                    Return CType(Me.Rows(index),spUpPerfFeeEqualisationRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spUpPerfFeeEqualisationRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spUpPerfFeeEqualisationRow)
            End Function
        End Class

        Partial Public Class spUpPerfFeeEqualisationRow
            Inherits DataRow

            Private tablespUpPerfFeeEqualisation As spUpPerfFeeEqualisationDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespUpPerfFeeEqualisation = CType(Me.Table,spUpPerfFeeEqualisationDataTable)
            End Sub
        End Class

        Partial Public Class sp_GetAccHWMDataTable
            Inherits TypedTableBase(Of sp_GetAccHWMRow)

            ''' <summary>
            ''' Sets the sp_GetAccHWM name and adds no columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetAccHWM"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed zero-based indexer for sp_GetAccHWM rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetAccHWMRow
                Get
                    Return CType(Me.Rows(index),sp_GetAccHWMRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetAccHWMRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetAccHWMRow)
            End Function
        End Class

        Partial Public Class sp_GetAccHWMRow
            Inherits DataRow

            Private tablesp_GetAccHWM As sp_GetAccHWMDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GetAccHWM = CType(Me.Table,sp_GetAccHWMDataTable)
            End Sub
        End Class

        Partial Public Class pGetCrCnSumbyValueDateDataTable
            Inherits TypedTableBase(Of pGetCrCnSumbyValueDateRow)

            ''' <summary>
            ''' Name-only constructor for pGetCrCnSumbyValueDate; columns come from whatever fills
            ''' the table.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "pGetCrCnSumbyValueDate"
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer; the cast holds because NewRowFromBuilder builds only
            ''' pGetCrCnSumbyValueDateRow.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As pGetCrCnSumbyValueDateRow
                Get
                    Return CType(Me.Rows(index),pGetCrCnSumbyValueDateRow)
                End Get
            End Property

            Friend Sub InitVars()
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pGetCrCnSumbyValueDateRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pGetCrCnSumbyValueDateRow)
            End Function
        End Class

        Partial Public Class pGetCrCnSumbyValueDateRow
            Inherits DataRow

            Private tablepGetCrCnSumbyValueDate As pGetCrCnSumbyValueDateDataTable

            ''' <summary>
            ''' Caches the owning pGetCrCnSumbyValueDateDataTable when DataTable constructs the row.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablepGetCrCnSumbyValueDate = CType(Me.Table,pGetCrCnSumbyValueDateDataTable)
            End Sub
        End Class
    End Class
End Namespace
