' Rest of the generated typed dataset dsAccount (namespace RS_AccountService): the tables, rows and
' members that its other pieces refer to but no piece declares. Columns as the pieces and their
' callers use them.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Xml.Schema

Namespace RS_AccountService

    Partial Public Class dsAccount

        ''' <summary>
        ''' Declares the typed tables, rows and row-change event types of dsAccount and wires them
        ''' together. The dataset constructor runs InitClass between BeginInit and EndInit, then
        ''' hooks SchemaChanged to its Tables and Relations collections, and each table property
        ''' just returns its field. Most typed tables add or look up their columns by name and build
        ''' typed rows in NewRowFromBuilder; those that override the row hooks re-raise DataTable's
        ''' row events as typed events carrying the row and its DataRowAction. Typed rows cache
        ''' their owning table and reach cells through its column properties, and Clone ends in
        ''' InitVars so the column fields point at the clone's own columns.
        ''' </summary>
        Private tableClientCalsavo As ClientCalsavoDataTable
        ''' <summary>
        ''' Backing fields for the table properties further down. The getters only return them and
        ''' create nothing, so a property yields Nothing if its field was never assigned. The
        ''' properties have no setters, so these fields are the only place a table object can be
        ''' replaced.
        ''' </summary>
        Private tablev_AccountbyFundHstbyHistoryDate As v_AccountbyFundHstbyHistoryDateDataTable
        Private tableFundCalsavo As FundCalsavoDataTable
        Private tableAccountCalsavo_Attachments As AccountCalsavo_AttachmentsDataTable
        Private tableAccountCalsavo As AccountCalsavoDataTable
        Private tableAccountCalsavoHst As AccountCalsavoHstDataTable
        Private tableFundCalsavoAltFundCode As FundCalsavoAltFundCodeDataTable
        Private tableClientView As ClientViewDataTable
        Private tableAccountCATCalsavo As AccountCATCalsavoDataTable
        Private tableJalraNexype As JalraNexypeDataTable
        Private tableFundStructureCalsavo As FundStructureCalsavoDataTable
        Private tableFundTypeCalsavo As FundTypeCalsavoDataTable
        Private tableTrailerComTypeCalsavo As TrailerComTypeCalsavoDataTable
        Private tableSwitchGroupCalsavo As SwitchGroupCalsavoDataTable
        Private tableBankAccountCalsavo As BankAccountCalsavoDataTable
        Private tableAccountBeneficialCalsavo As AccountBeneficialCalsavoDataTable
        ''' <summary>
        ''' This field and those for sp_UpdateAccountDormantStatus, sp_EOMAccountbyFundProcess and
        ''' FundGrpCalsavo hold tables whose constructors set only a TableName and add no columns.
        ''' Those tables get their shape from whatever fills them, for example a DataAdapter.Fill
        ''' adding columns under its default MissingSchemaAction.Add.
        ''' </summary>
        Private tablesp_AccountbyFundProcess As sp_AccountbyFundProcessDataTable
        Private tablev_AccountClient As v_AccountClientDataTable
        Private tableFundClassCalsavo As FundClassCalsavoDataTable
        Private tablesp_UpdateAccountDormantStatus As sp_UpdateAccountDormantStatusDataTable
        Private tableFundComCategoryCalsavo As FundComCategoryCalsavoDataTable
        Private tablesp_EOMAccountbyFundProcess As sp_EOMAccountbyFundProcessDataTable
        Private tableAccountByFundHst As AccountByFundHstDataTable
        Private tableFundGrpCalsavo As FundGrpCalsavoDataTable
        Private tableFundGrpAssignCalsavo As FundGrpAssignCalsavoDataTable
        ''' <summary>
        ''' DataRelation references kept next to the tables, so a relation can be used directly
        ''' instead of being looked up by name in Relations. The table accessors below never touch
        ''' them, and they stay Nothing until assigned.
        ''' </summary>
        Private relationFK_AccountByFundHst_FundCalsavo As DataRelation
        Private relationFK_AccountCalsavo1_ClientCalsavo As DataRelation
        Private relationFK_AccountCalsavo1_ClientCalsavo1 As DataRelation
        Private relationFK_AccountCalsavo_BankAccountCalsavo_BA11 As DataRelation
        Private relationFK_ClientCalsavo_JalraNexype As DataRelation
        Private relationFK_FundCalsavo_FundComCategoryCalsavo1 As DataRelation

        ''' <summary>
        ''' Builds the dataset in a fixed order: the empty base DataSet, then InitClass inside
        ''' BeginInit, then the schema handler, then EndInit. Because the handler is attached only
        ''' after InitClass, whatever InitClass adds to Tables or Relations causes no SchemaChanged
        ''' call. Moving the AddHandler lines above InitClass would call SchemaChanged once for each
        ''' table and relation added during construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit are DataSet's ISupportInitialize pair. Everything placed
            ' between them, including the handler wiring, counts as part of initialization, so
            ' EndInit has to remain the last step when more setup is added.
            Me.BeginInit
            Me.InitClass
            ' One delegate instance serves both collections. SchemaChanged therefore receives a
            ' CollectionChangeEventArgs for an added, removed or refreshed table and for a
            ' relation alike, and has to tell them apart from the element the arguments carry.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Browsable(False) keeps the table out of property grids.
        ''' DesignerSerializationVisibility.Content makes a designer serialize the table's contents
        ''' rather than assign the property, which has no setter. Every table property below carries
        ''' the same pair.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ClientCalsavo() As ClientCalsavoDataTable
            Get
                ' Returns the field as it stands, so every call gives the same instance. A caller
                ' that clears or fills this table changes it for every other holder of the same
                ' dsAccount.
                Return Me.tableClientCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AccountbyFundHstbyHistoryDate() As v_AccountbyFundHstbyHistoryDateDataTable
            Get
                Return Me.tablev_AccountbyFundHstbyHistoryDate
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundCalsavo() As FundCalsavoDataTable
            Get
                Return Me.tableFundCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountCalsavo_Attachments() As AccountCalsavo_AttachmentsDataTable
            Get
                Return Me.tableAccountCalsavo_Attachments
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountCalsavo() As AccountCalsavoDataTable
            Get
                Return Me.tableAccountCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountCalsavoHst() As AccountCalsavoHstDataTable
            Get
                Return Me.tableAccountCalsavoHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundCalsavoAltFundCode() As FundCalsavoAltFundCodeDataTable
            Get
                Return Me.tableFundCalsavoAltFundCode
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ClientView() As ClientViewDataTable
            Get
                Return Me.tableClientView
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountCATCalsavo() As AccountCATCalsavoDataTable
            Get
                Return Me.tableAccountCATCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JalraNexype() As JalraNexypeDataTable
            Get
                Return Me.tableJalraNexype
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundStructureCalsavo() As FundStructureCalsavoDataTable
            Get
                Return Me.tableFundStructureCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundTypeCalsavo() As FundTypeCalsavoDataTable
            Get
                Return Me.tableFundTypeCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TrailerComTypeCalsavo() As TrailerComTypeCalsavoDataTable
            Get
                Return Me.tableTrailerComTypeCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SwitchGroupCalsavo() As SwitchGroupCalsavoDataTable
            Get
                Return Me.tableSwitchGroupCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BankAccountCalsavo() As BankAccountCalsavoDataTable
            Get
                Return Me.tableBankAccountCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountBeneficialCalsavo() As AccountBeneficialCalsavoDataTable
            Get
                Return Me.tableAccountBeneficialCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_AccountbyFundProcess() As sp_AccountbyFundProcessDataTable
            Get
                ' The table handed out here has a constructor that adds no columns, so until
                ' something fills it, both its Columns and Rows collections are empty.
                Return Me.tablesp_AccountbyFundProcess
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AccountClient() As v_AccountClientDataTable
            Get
                Return Me.tablev_AccountClient
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundClassCalsavo() As FundClassCalsavoDataTable
            Get
                Return Me.tableFundClassCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_UpdateAccountDormantStatus() As sp_UpdateAccountDormantStatusDataTable
            Get
                Return Me.tablesp_UpdateAccountDormantStatus
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundComCategoryCalsavo() As FundComCategoryCalsavoDataTable
            Get
                Return Me.tableFundComCategoryCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EOMAccountbyFundProcess() As sp_EOMAccountbyFundProcessDataTable
            Get
                Return Me.tablesp_EOMAccountbyFundProcess
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountByFundHst() As AccountByFundHstDataTable
            Get
                Return Me.tableAccountByFundHst
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundGrpCalsavo() As FundGrpCalsavoDataTable
            Get
                Return Me.tableFundGrpCalsavo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FundGrpAssignCalsavo() As FundGrpAssignCalsavoDataTable
            Get
                ' Rows of this table are keyed on two columns. Rows.Find on it takes the group
                ' code first and the fund code second, following the order of the key's columns.
                Return Me.tableFundGrpAssignCalsavo
            End Get
        End Property

        ''' <summary>
        ''' Typed handler signatures, one per table-specific event class declared below. Handlers
        ''' receive the typed row directly instead of casting the DataRow taken from
        ''' DataRowChangeEventArgs.
        ''' </summary>
        Public Delegate Sub ClientCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientCalsavoRowChangeEvent)

        Public Delegate Sub v_AccountbyFundHstbyHistoryDateRowChangeEventHandler(ByVal sender As Object, ByVal e As v_AccountbyFundHstbyHistoryDateRowChangeEvent)

        Public Delegate Sub FundCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FundCalsavoRowChangeEvent)

        Public Delegate Sub AccountCalsavo_AttachmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountCalsavo_AttachmentsRowChangeEvent)

        Public Delegate Sub AccountCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountCalsavoRowChangeEvent)

        Public Delegate Sub AccountCalsavoHstRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountCalsavoHstRowChangeEvent)

        Public Delegate Sub FundCalsavoAltFundCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As FundCalsavoAltFundCodeRowChangeEvent)

        Partial Public Class ClientCalsavoDataTable

            ''' <summary>
            ''' Builds a standalone ClientCalsavo table. TableName is set first, so the table
            ''' already carries its name while InitClass runs between BeginInit and EndInit, and
            ''' EndInit completes the table's ISupportInitialize sequence.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "ClientCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Wraps settings taken from an existing untyped DataTable. Unlike the parameterless
            ''' constructor, it calls neither InitClass nor InitVars, so its column fields stay as
            ''' they are unless InitVars runs afterwards.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Column object for qClientCode. Row cells are indexed by this object, so it has to be
            ''' the table's own column, which InitVars ensures by looking the column up by name.
            ''' </summary>
            Public ReadOnly Property qClientCodeColumn() As DataColumn
                Get
                    Return Me.columnqClientCode
                End Get
            End Property

            Public ReadOnly Property qJalraNexypeColumn() As DataColumn
                Get
                    Return Me.columnqJalraNexype
                End Get
            End Property
        End Class

        Partial Public Class ClientCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' The owning table, typed and cached once in the constructor, so the row's properties
            ''' can reach its column properties without casting Me.Table on each access.
            ''' </summary>
            Private tableClientCalsavo As ClientCalsavoDataTable

            ''' <summary>
            ''' Friend and taking a DataRowBuilder, which only System.Data can create. Rows of this
            ''' type therefore come only from the table's own row creation through
            ''' NewRowFromBuilder. The CType throws InvalidCastException if the builder belongs to a
            ''' table of another type.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableClientCalsavo = CType(Me.Table,ClientCalsavoDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Event data for ClientCalsavo row changes. The constructor fixes the row and the action,
        ''' and the two read-only properties return them unchanged, so a handler cannot swap the row
        ''' it was given.
        ''' </summary>
        Public Class ClientCalsavoRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As ClientCalsavoRow
            Private eventAction As DataRowAction

            ''' <summary>
            ''' Stores both values without checks. When a table hook builds this object, the row
            ''' comes from DataRowChangeEventArgs.Row, which DataTable fills with the row being
            ''' changed.
            ''' </summary>
            Public Sub New(ByVal row As ClientCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As ClientCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            ''' <summary>
            ''' The DataRowAction behind the event. For example, Rows.Add reports Add, setting a
            ''' cell reports Change, Delete reports Delete, AcceptChanges reports Commit and
            ''' RejectChanges reports Rollback.
            ''' </summary>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        Partial Public Class v_AccountbyFundHstbyHistoryDateDataTable

            ''' <summary>
            ''' MyBase.Clone makes the new table through CreateInstance and copies the structure but
            ''' no rows. InitVars then re-reads each column by name from the clone's own Columns.
            ''' Without that step, the typed column fields could refer to columns the clone does not
            ''' hold.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As v_AccountbyFundHstbyHistoryDateDataTable = CType(MyBase.Clone,v_AccountbyFundHstbyHistoryDateDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Called by DataTable whenever it needs a fresh table of this kind, for example in
            ''' Clone or Copy. Returning the typed class here is what lets Clone cast its result
            ''' back to v_AccountbyFundHstbyHistoryDateDataTable.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New v_AccountbyFundHstbyHistoryDateDataTable()
            End Function

            ''' <summary>
            ''' Binds the seven column fields to existing columns by name, for use after Clone or
            ''' deserialization when the columns already exist. Columns(name) returns Nothing for a
            ''' name the table lacks, so a mismatched name leaves its field Nothing here without any
            ''' error.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnAccountCode = MyBase.Columns("AccountCode")
                Me.columnAgentCode = MyBase.Columns("AgentCode")
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnCost = MyBase.Columns("Cost")
                Me.columnValue = MyBase.Columns("Value")
                Me.columnCloseDate = MyBase.Columns("CloseDate")
            End Sub

            ''' <summary>
            ''' Creates the table's seven columns in order, so their ordinals run from AccountCode
            ''' at 0 to CloseDate at 6. The names must match those in InitVars exactly, or a clone
            ''' would lose the matching field.
            ''' </summary>
            Private Sub InitClass()
                Me.columnAccountCode = MyBase.Columns.Add("AccountCode", GetType(String))
                Me.columnAgentCode = MyBase.Columns.Add("AgentCode", GetType(String))
                Me.columnFundCode = MyBase.Columns.Add("FundCode", GetType(String))
                ' Units, Cost and Value are Decimal, so stored amounts keep exact decimal digits.
                ' Adding 0.1 and 0.2 read from two of these cells gives exactly 0.3, which Double
                ' arithmetic would not.
                Me.columnUnits = MyBase.Columns.Add("Units", GetType(Decimal))
                Me.columnCost = MyBase.Columns.Add("Cost", GetType(Decimal))
                Me.columnValue = MyBase.Columns.Add("Value", GetType(Decimal))
                ' CloseDate holds a Date. A row added without setting it keeps DBNull, because no
                ' default value is given.
                Me.columnCloseDate = MyBase.Columns.Add("CloseDate", GetType(Date))
            End Sub

            ''' <summary>
            ''' Returns a detached row built through NewRowFromBuilder, so the cast cannot fail. The
            ''' row joins Rows only when it is added, and until then its cells hold each column's
            ''' default, which is DBNull here.
            ''' </summary>
            Public Function Newv_AccountbyFundHstbyHistoryDateRow() As v_AccountbyFundHstbyHistoryDateRow
                Return CType(Me.NewRow,v_AccountbyFundHstbyHistoryDateRow)
            End Function

            ''' <summary>
            ''' DataTable calls this for every row it creates, whether from NewRow or while loading
            ''' data. That is why every row in Rows is a v_AccountbyFundHstbyHistoryDateRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_AccountbyFundHstbyHistoryDateRow(builder)
            End Function

            ''' <summary>
            ''' Tells DataTable the row class, so row arrays it creates, for example from Select,
            ''' hold this typed row.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_AccountbyFundHstbyHistoryDateRow)
            End Function

            ''' <summary>
            ''' The base call comes first, so untyped RowChanged handlers run before the typed
            ''' v_AccountbyFundHstbyHistoryDateRowChanged handlers, and the typed handlers see the
            ''' row after the change.
            ''' </summary>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' v_AccountbyFundHstbyHistoryDateRowChangedEvent is the hidden delegate field VB
                ' creates for the event. Testing it skips building the typed event object when no
                ' handler is attached.
                If (Not (Me.v_AccountbyFundHstbyHistoryDateRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_AccountbyFundHstbyHistoryDateRowChanged(Me, New v_AccountbyFundHstbyHistoryDateRowChangeEvent(CType(e.Row,v_AccountbyFundHstbyHistoryDateRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before the change takes effect. An exception thrown by a typed handler here
            ''' propagates to the code that set the cell or added the row.
            ''' </summary>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.v_AccountbyFundHstbyHistoryDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_AccountbyFundHstbyHistoryDateRowChanging(Me, New v_AccountbyFundHstbyHistoryDateRowChangeEvent(CType(e.Row,v_AccountbyFundHstbyHistoryDateRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' After a delete, a row that existed before has RowState Deleted, so reading its
            ''' current values throws DeletedRowInaccessibleException; handlers must read
            ''' DataRowVersion.Original. A row that was only Added and then deleted becomes Detached
            ''' instead.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_AccountbyFundHstbyHistoryDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_AccountbyFundHstbyHistoryDateRowDeleted(Me, New v_AccountbyFundHstbyHistoryDateRowChangeEvent(CType(e.Row,v_AccountbyFundHstbyHistoryDateRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Runs while the row is still readable, so handlers that need the row's current values
            ''' should use the Deleting event rather than the Deleted one.
            ''' </summary>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_AccountbyFundHstbyHistoryDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_AccountbyFundHstbyHistoryDateRowDeleting(Me, New v_AccountbyFundHstbyHistoryDateRowChangeEvent(CType(e.Row,v_AccountbyFundHstbyHistoryDateRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the collection completely. For a row loaded
            ''' earlier, this leaves no pending deletion for an adapter's Update, unlike calling
            ''' Delete on the row.
            ''' </summary>
            Public Sub Removev_AccountbyFundHstbyHistoryDateRow(ByVal row As v_AccountbyFundHstbyHistoryDateRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Each call constructs a whole new dsAccount, with all its tables, and passes it, its
            ''' serializable schema and this table's type name to
            ''' TypedDataSetSupport.TypedTableSchema, whose result is returned.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim ds As dsAccount = New dsAccount()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "v_AccountbyFundHstbyHistoryDateDataTable")
            End Function
        End Class

        Partial Public Class v_AccountbyFundHstbyHistoryDateRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cast once in the constructor. The same cast would fail if the row
            ''' were built for any other table type.
            ''' </summary>
            Private tablev_AccountbyFundHstbyHistoryDate As v_AccountbyFundHstbyHistoryDateDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablev_AccountbyFundHstbyHistoryDate = CType(Me.Table,v_AccountbyFundHstbyHistoryDateDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Carries a v_AccountbyFundHstbyHistoryDate row and its DataRowAction to the typed
        ''' handlers. Both values are fixed at construction.
        ''' </summary>
        Public Class v_AccountbyFundHstbyHistoryDateRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As v_AccountbyFundHstbyHistoryDateRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As v_AccountbyFundHstbyHistoryDateRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As v_AccountbyFundHstbyHistoryDateRow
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

        Partial Public Class FundCalsavoDataTable

            ''' <summary>
            ''' Fifty-eight column fields, one per FundCalsavo column. InitVars fills each one by
            ''' name, and the column properties below expose them to FundCalsavoRow, whose getters
            ''' and setters index cells through them.
            ''' </summary>
            Private columnqFundCode As DataColumn
            Private columnFundName As DataColumn
            Private columnFundCurrency As DataColumn
            Private columnAltFundCode As DataColumn
            Private columnqCompanyID As DataColumn
            Private columnStartDate As DataColumn
            Private columnStatus As DataColumn
            Private columnMaxUnits As DataColumn
            Private columnqSwitchGroup As DataColumn
            Private columnSwitchFlag As DataColumn
            Private columnqFundComCategory As DataColumn
            Private columnPriceRounding As DataColumn
            Private columnUnitRounding As DataColumn
            Private columnFeederManager As DataColumn
            Private columnFeederCom As DataColumn
            Private columnFeederTrailerRate As DataColumn
            Private columnMngFeeRate As DataColumn
            Private columnRedeemMethod As DataColumn
            Private columnqFundClassCode As DataColumn
            Private columnqFundType As DataColumn
            Private columnqFundStructure As DataColumn
            Private columnFundUniverse As DataColumn
            Private columnIslamicFlag As DataColumn
            Private columnBenchmark As DataColumn
            Private columnFundTenure As DataColumn
            Private columnManager As DataColumn
            Private columnTrustee As DataColumn
            Private columnCustodian As DataColumn
            Private columnSubCustodian As DataColumn
            Private columnqBankAccountCode As DataColumn
            Private columnSettlementLag As DataColumn
            Private columnLaunchDate As DataColumn
            Private columnMinFundSize As DataColumn
            Private columnMinAccBalance As DataColumn
            Private columnMinInitInvAmt As DataColumn
            Private columnMinAddInvAmt As DataColumn
            Private columnInitialOfferPeriod As DataColumn
            Private columnEndofIOP As DataColumn
            Private columnMaturityDate As DataColumn
            Private columnFinancialYearEnd As DataColumn
            Private columnDistributionPolicy As DataColumn
            Private columnInvestmentPolicy As DataColumn
            Private columnTrailerFlag As DataColumn
            Private columnEPFApproved As DataColumn
            Private columnEPFSchemeFlag As DataColumn
            Private columnUpFrontCalcMethod As DataColumn
            Private columnFundClearBasis As DataColumn
            Private columnUpfrontInCost As DataColumn
            Private columnReInvWithCost As DataColumn
            Private columnFXSource As DataColumn
            Private columnMaxSettLagType As DataColumn
            Private columnMaxSettLag As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnPerfFeeRate As DataColumn
            Private columnHurdleRate As DataColumn
            Private columnMinRedeemAmt As DataColumn
            Private columnMinSwitchUnit As DataColumn

            ''' <summary>
            ''' Parameterless constructor: names the table FundCalsavo, then builds its columns in
            ''' InitClass between BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an existing untyped table without building or binding any
            ''' columns, so the column fields stay as they are until InitVars runs.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Deserialization constructor. MyBase.New restores the table, including its columns,
            ''' from the serialized data, and InitVars then binds the fifty-eight fields to those
            ''' restored columns.
            ''' </summary>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' InitVars is used here instead of InitClass because the columns already exist.
                ' Adding them again would fail with a DuplicateNameException on the first repeated
                ' name.
                Me.InitVars
            End Sub

            ''' <summary>
            ''' Column for qFundCode, used by FundCalsavoRow.qFundCode for both reading and writing.
            ''' Code that needs the DataColumn itself, such as an expression or a DataView sort, can
            ''' take it from here.
            ''' </summary>
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property

            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property

            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property

            Public ReadOnly Property AltFundCodeColumn() As DataColumn
                Get
                    Return Me.columnAltFundCode
                End Get
            End Property

            Public ReadOnly Property qCompanyIDColumn() As DataColumn
                Get
                    Return Me.columnqCompanyID
                End Get
            End Property

            Public ReadOnly Property StartDateColumn() As DataColumn
                Get
                    Return Me.columnStartDate
                End Get
            End Property

            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property

            Public ReadOnly Property MaxUnitsColumn() As DataColumn
                Get
                    Return Me.columnMaxUnits
                End Get
            End Property

            Public ReadOnly Property qSwitchGroupColumn() As DataColumn
                Get
                    Return Me.columnqSwitchGroup
                End Get
            End Property

            Public ReadOnly Property SwitchFlagColumn() As DataColumn
                Get
                    Return Me.columnSwitchFlag
                End Get
            End Property

            Public ReadOnly Property qFundComCategoryColumn() As DataColumn
                Get
                    Return Me.columnqFundComCategory
                End Get
            End Property

            ''' <summary>
            ''' PriceRounding and UnitRounding are read by FundCalsavoRow as Integer values. The
            ''' column objects returned here are the ones those properties index with.
            ''' </summary>
            Public ReadOnly Property PriceRoundingColumn() As DataColumn
                Get
                    Return Me.columnPriceRounding
                End Get
            End Property

            Public ReadOnly Property UnitRoundingColumn() As DataColumn
                Get
                    Return Me.columnUnitRounding
                End Get
            End Property

            Public ReadOnly Property FeederManagerColumn() As DataColumn
                Get
                    Return Me.columnFeederManager
                End Get
            End Property

            Public ReadOnly Property FeederComColumn() As DataColumn
                Get
                    Return Me.columnFeederCom
                End Get
            End Property

            Public ReadOnly Property FeederTrailerRateColumn() As DataColumn
                Get
                    Return Me.columnFeederTrailerRate
                End Get
            End Property

            Public ReadOnly Property MngFeeRateColumn() As DataColumn
                Get
                    Return Me.columnMngFeeRate
                End Get
            End Property

            Public ReadOnly Property RedeemMethodColumn() As DataColumn
                Get
                    Return Me.columnRedeemMethod
                End Get
            End Property

            Public ReadOnly Property qFundClassCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundClassCode
                End Get
            End Property

            Public ReadOnly Property qFundTypeColumn() As DataColumn
                Get
                    Return Me.columnqFundType
                End Get
            End Property

            Public ReadOnly Property qFundStructureColumn() As DataColumn
                Get
                    Return Me.columnqFundStructure
                End Get
            End Property

            Public ReadOnly Property FundUniverseColumn() As DataColumn
                Get
                    Return Me.columnFundUniverse
                End Get
            End Property

            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property

            Public ReadOnly Property BenchmarkColumn() As DataColumn
                Get
                    Return Me.columnBenchmark
                End Get
            End Property

            Public ReadOnly Property FundTenureColumn() As DataColumn
                Get
                    Return Me.columnFundTenure
                End Get
            End Property

            Public ReadOnly Property ManagerColumn() As DataColumn
                Get
                    Return Me.columnManager
                End Get
            End Property

            Public ReadOnly Property TrusteeColumn() As DataColumn
                Get
                    Return Me.columnTrustee
                End Get
            End Property

            Public ReadOnly Property CustodianColumn() As DataColumn
                Get
                    Return Me.columnCustodian
                End Get
            End Property

            Public ReadOnly Property SubCustodianColumn() As DataColumn
                Get
                    Return Me.columnSubCustodian
                End Get
            End Property

            Public ReadOnly Property qBankAccountCodeColumn() As DataColumn
                Get
                    Return Me.columnqBankAccountCode
                End Get
            End Property

            Public ReadOnly Property SettlementLagColumn() As DataColumn
                Get
                    Return Me.columnSettlementLag
                End Get
            End Property

            Public ReadOnly Property LaunchDateColumn() As DataColumn
                Get
                    Return Me.columnLaunchDate
                End Get
            End Property

            Public ReadOnly Property MinFundSizeColumn() As DataColumn
                Get
                    Return Me.columnMinFundSize
                End Get
            End Property

            Public ReadOnly Property MinAccBalanceColumn() As DataColumn
                Get
                    Return Me.columnMinAccBalance
                End Get
            End Property

            Public ReadOnly Property MinInitInvAmtColumn() As DataColumn
                Get
                    Return Me.columnMinInitInvAmt
                End Get
            End Property

            Public ReadOnly Property MinAddInvAmtColumn() As DataColumn
                Get
                    Return Me.columnMinAddInvAmt
                End Get
            End Property

            Public ReadOnly Property InitialOfferPeriodColumn() As DataColumn
                Get
                    Return Me.columnInitialOfferPeriod
                End Get
            End Property

            Public ReadOnly Property EndofIOPColumn() As DataColumn
                Get
                    Return Me.columnEndofIOP
                End Get
            End Property

            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property

            Public ReadOnly Property FinancialYearEndColumn() As DataColumn
                Get
                    Return Me.columnFinancialYearEnd
                End Get
            End Property

            Public ReadOnly Property DistributionPolicyColumn() As DataColumn
                Get
                    Return Me.columnDistributionPolicy
                End Get
            End Property

            Public ReadOnly Property InvestmentPolicyColumn() As DataColumn
                Get
                    Return Me.columnInvestmentPolicy
                End Get
            End Property

            Public ReadOnly Property TrailerFlagColumn() As DataColumn
                Get
                    Return Me.columnTrailerFlag
                End Get
            End Property

            Public ReadOnly Property EPFApprovedColumn() As DataColumn
                Get
                    Return Me.columnEPFApproved
                End Get
            End Property

            Public ReadOnly Property EPFSchemeFlagColumn() As DataColumn
                Get
                    Return Me.columnEPFSchemeFlag
                End Get
            End Property

            Public ReadOnly Property UpFrontCalcMethodColumn() As DataColumn
                Get
                    Return Me.columnUpFrontCalcMethod
                End Get
            End Property

            Public ReadOnly Property FundClearBasisColumn() As DataColumn
                Get
                    Return Me.columnFundClearBasis
                End Get
            End Property

            Public ReadOnly Property UpfrontInCostColumn() As DataColumn
                Get
                    Return Me.columnUpfrontInCost
                End Get
            End Property

            Public ReadOnly Property ReInvWithCostColumn() As DataColumn
                Get
                    Return Me.columnReInvWithCost
                End Get
            End Property

            Public ReadOnly Property FXSourceColumn() As DataColumn
                Get
                    Return Me.columnFXSource
                End Get
            End Property

            Public ReadOnly Property MaxSettLagTypeColumn() As DataColumn
                Get
                    Return Me.columnMaxSettLagType
                End Get
            End Property

            Public ReadOnly Property MaxSettLagColumn() As DataColumn
                Get
                    Return Me.columnMaxSettLag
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

            Public ReadOnly Property PerfFeeRateColumn() As DataColumn
                Get
                    Return Me.columnPerfFeeRate
                End Get
            End Property

            Public ReadOnly Property HurdleRateColumn() As DataColumn
                Get
                    Return Me.columnHurdleRate
                End Get
            End Property

            Public ReadOnly Property MinRedeemAmtColumn() As DataColumn
                Get
                    Return Me.columnMinRedeemAmt
                End Get
            End Property

            Public ReadOnly Property MinSwitchUnitColumn() As DataColumn
                Get
                    Return Me.columnMinSwitchUnit
                End Get
            End Property

            ''' <summary>
            ''' Typed access by position. The index is passed straight to Rows, so an index outside
            ''' 0 to Rows.Count - 1 throws IndexOutOfRangeException, and the result includes rows
            ''' marked Deleted that have not been accepted yet.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As FundCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Typed row events for FundCalsavo. Each handler receives a FundCalsavoRowChangeEvent
            ''' carrying the typed row and its DataRowAction.
            ''' </summary>
            Public Event FundCalsavoRowChanging As FundCalsavoRowChangeEventHandler

            Public Event FundCalsavoRowChanged As FundCalsavoRowChangeEventHandler

            Public Event FundCalsavoRowDeleting As FundCalsavoRowChangeEventHandler

            Public Event FundCalsavoRowDeleted As FundCalsavoRowChangeEventHandler

            ''' <summary>
            ''' The clone gets the structure but no rows. InitVars rebinds the fifty-eight fields to
            ''' the clone's own columns, so the typed properties of the clone's rows read the clone
            ''' and not the original.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As FundCalsavoDataTable = CType(MyBase.Clone,FundCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Lets DataTable create a FundCalsavoDataTable for Clone and Copy, which is what makes
            ''' the cast in Clone valid.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New FundCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Rebinds all fifty-eight fields by column name. A name the table lacks leaves its
            ''' field Nothing, and the FundCalsavoRow property using that field then fails when it
            ''' indexes the row.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnAltFundCode = MyBase.Columns("AltFundCode")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnStartDate = MyBase.Columns("StartDate")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnMaxUnits = MyBase.Columns("MaxUnits")
                Me.columnqSwitchGroup = MyBase.Columns("qSwitchGroup")
                Me.columnSwitchFlag = MyBase.Columns("SwitchFlag")
                Me.columnqFundComCategory = MyBase.Columns("qFundComCategory")
                Me.columnPriceRounding = MyBase.Columns("PriceRounding")
                Me.columnUnitRounding = MyBase.Columns("UnitRounding")
                Me.columnFeederManager = MyBase.Columns("FeederManager")
                Me.columnFeederCom = MyBase.Columns("FeederCom")
                Me.columnFeederTrailerRate = MyBase.Columns("FeederTrailerRate")
                Me.columnMngFeeRate = MyBase.Columns("MngFeeRate")
                Me.columnRedeemMethod = MyBase.Columns("RedeemMethod")
                Me.columnqFundClassCode = MyBase.Columns("qFundClassCode")
                Me.columnqFundType = MyBase.Columns("qFundType")
                Me.columnqFundStructure = MyBase.Columns("qFundStructure")
                Me.columnFundUniverse = MyBase.Columns("FundUniverse")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                Me.columnBenchmark = MyBase.Columns("Benchmark")
                Me.columnFundTenure = MyBase.Columns("FundTenure")
                Me.columnManager = MyBase.Columns("Manager")
                Me.columnTrustee = MyBase.Columns("Trustee")
                Me.columnCustodian = MyBase.Columns("Custodian")
                Me.columnSubCustodian = MyBase.Columns("SubCustodian")
                Me.columnqBankAccountCode = MyBase.Columns("qBankAccountCode")
                Me.columnSettlementLag = MyBase.Columns("SettlementLag")
                Me.columnLaunchDate = MyBase.Columns("LaunchDate")
                Me.columnMinFundSize = MyBase.Columns("MinFundSize")
                Me.columnMinAccBalance = MyBase.Columns("MinAccBalance")
                Me.columnMinInitInvAmt = MyBase.Columns("MinInitInvAmt")
                Me.columnMinAddInvAmt = MyBase.Columns("MinAddInvAmt")
                Me.columnInitialOfferPeriod = MyBase.Columns("InitialOfferPeriod")
                Me.columnEndofIOP = MyBase.Columns("EndofIOP")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnFinancialYearEnd = MyBase.Columns("FinancialYearEnd")
                Me.columnDistributionPolicy = MyBase.Columns("DistributionPolicy")
                Me.columnInvestmentPolicy = MyBase.Columns("InvestmentPolicy")
                Me.columnTrailerFlag = MyBase.Columns("TrailerFlag")
                Me.columnEPFApproved = MyBase.Columns("EPFApproved")
                Me.columnEPFSchemeFlag = MyBase.Columns("EPFSchemeFlag")
                Me.columnUpFrontCalcMethod = MyBase.Columns("UpFrontCalcMethod")
                Me.columnFundClearBasis = MyBase.Columns("FundClearBasis")
                Me.columnUpfrontInCost = MyBase.Columns("UpfrontInCost")
                Me.columnReInvWithCost = MyBase.Columns("ReInvWithCost")
                Me.columnFXSource = MyBase.Columns("FXSource")
                Me.columnMaxSettLagType = MyBase.Columns("MaxSettLagType")
                Me.columnMaxSettLag = MyBase.Columns("MaxSettLag")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
                Me.columnHurdleRate = MyBase.Columns("HurdleRate")
                Me.columnMinRedeemAmt = MyBase.Columns("MinRedeemAmt")
                Me.columnMinSwitchUnit = MyBase.Columns("MinSwitchUnit")
            End Sub
        End Class

        Partial Public Class FundCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once. Each of the fifty-eight properties below reaches its
            ''' column through this field.
            ''' </summary>
            Private tableFundCalsavo As FundCalsavoDataTable

            ''' <summary>
            ''' Rows are created only through the table's NewRowFromBuilder, because DataRowBuilder
            ''' cannot be made outside System.Data. The cast throws InvalidCastException if the
            ''' owning table is of another type.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundCalsavo = CType(Me.Table,FundCalsavoDataTable)
            End Sub

            ''' <summary>
            ''' CType converts the Object cell with VB's runtime rules. A DBNull cell cannot become
            ''' a String, so the getter throws InvalidCastException instead of returning Nothing.
            ''' Test with IsNull on qFundCodeColumn before reading.
            ''' </summary>
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.qFundCodeColumn),String)
                End Get
                Set
                    ' Setting a cell on a row already in the table raises RowChanging and
                    ' RowChanged with action Change. The stored value is converted to the column's
                    ' DataType by the column itself.
                    Me(Me.tableFundCalsavo.qFundCodeColumn) = value
                End Set
            End Property

            Public Property FundName() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.FundNameColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.FundNameColumn) = value
                End Set
            End Property

            Public Property FundCurrency() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.FundCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.FundCurrencyColumn) = value
                End Set
            End Property

            Public Property AltFundCode() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.AltFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.AltFundCodeColumn) = value
                End Set
            End Property

            Public Property qCompanyID() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.qCompanyIDColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.qCompanyIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' StartDate is a Date, which is a value type. The setter therefore cannot store
            ''' DBNull, and clearing the cell means assigning DBNull.Value through StartDateColumn
            ''' instead.
            ''' </summary>
            Public Property StartDate() As Date
                Get
                    Return CType(Me(Me.tableFundCalsavo.StartDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFundCalsavo.StartDateColumn) = value
                End Set
            End Property

            Public Property Status() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.StatusColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.StatusColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal keeps MaxUnits exact. As with the other getters, a DBNull cell makes the
            ''' conversion throw, so check IsNull before reading.
            ''' </summary>
            Public Property MaxUnits() As Decimal
                Get
                    Return CType(Me(Me.tableFundCalsavo.MaxUnitsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFundCalsavo.MaxUnitsColumn) = value
                End Set
            End Property

            Public Property qSwitchGroup() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.qSwitchGroupColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.qSwitchGroupColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A Boolean read from the cell. A DBNull cell throws on conversion instead of giving
            ''' False, so check IsNull before relying on the value.
            ''' </summary>
            Public Property SwitchFlag() As Boolean
                Get
                    Return CType(Me(Me.tableFundCalsavo.SwitchFlagColumn),Boolean)
                End Get
                Set
                    Me(Me.tableFundCalsavo.SwitchFlagColumn) = value
                End Set
            End Property

            Public Property qFundComCategory() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.qFundComCategoryColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.qFundComCategoryColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Integer conversion from the Object cell follows VB's runtime rules. A stored value
            ''' of a compatible type, such as a Short, still converts, but DBNull does not.
            ''' </summary>
            Public Property PriceRounding() As Integer
                Get
                    Return CType(Me(Me.tableFundCalsavo.PriceRoundingColumn),Integer)
                End Get
                Set
                    Me(Me.tableFundCalsavo.PriceRoundingColumn) = value
                End Set
            End Property

            Public Property UnitRounding() As Integer
                Get
                    Return CType(Me(Me.tableFundCalsavo.UnitRoundingColumn),Integer)
                End Get
                Set
                    Me(Me.tableFundCalsavo.UnitRoundingColumn) = value
                End Set
            End Property

            Public Property FeederManager() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.FeederManagerColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.FeederManagerColumn) = value
                End Set
            End Property

            Public Property FeederCom() As Decimal
                Get
                    Return CType(Me(Me.tableFundCalsavo.FeederComColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFundCalsavo.FeederComColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' FeederTrailerRate, MngFeeRate, PerfFeeRate and HurdleRate are Double, unlike the
            ''' Decimal amounts. Arithmetic on these rates carries binary rounding, so 0.1 + 0.2
            ''' gives 0.30000000000000004.
            ''' </summary>
            Public Property FeederTrailerRate() As Double
                Get
                    Return CType(Me(Me.tableFundCalsavo.FeederTrailerRateColumn),Double)
                End Get
                Set
                    Me(Me.tableFundCalsavo.FeederTrailerRateColumn) = value
                End Set
            End Property

            Public Property MngFeeRate() As Double
                Get
                    Return CType(Me(Me.tableFundCalsavo.MngFeeRateColumn),Double)
                End Get
                Set
                    Me(Me.tableFundCalsavo.MngFeeRateColumn) = value
                End Set
            End Property

            Public Property RedeemMethod() As Integer
                Get
                    Return CType(Me(Me.tableFundCalsavo.RedeemMethodColumn),Integer)
                End Get
                Set
                    Me(Me.tableFundCalsavo.RedeemMethodColumn) = value
                End Set
            End Property

            Public Property qFundClassCode() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.qFundClassCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.qFundClassCodeColumn) = value
                End Set
            End Property

            Public Property qFundType() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.qFundTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.qFundTypeColumn) = value
                End Set
            End Property

            Public Property qFundStructure() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.qFundStructureColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.qFundStructureColumn) = value
                End Set
            End Property

            Public Property FundUniverse() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.FundUniverseColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.FundUniverseColumn) = value
                End Set
            End Property

            Public Property IslamicFlag() As Boolean
                Get
                    Return CType(Me(Me.tableFundCalsavo.IslamicFlagColumn),Boolean)
                End Get
                Set
                    Me(Me.tableFundCalsavo.IslamicFlagColumn) = value
                End Set
            End Property

            Public Property Benchmark() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.BenchmarkColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.BenchmarkColumn) = value
                End Set
            End Property

            Public Property FundTenure() As Integer
                Get
                    Return CType(Me(Me.tableFundCalsavo.FundTenureColumn),Integer)
                End Get
                Set
                    Me(Me.tableFundCalsavo.FundTenureColumn) = value
                End Set
            End Property

            Public Property Manager() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.ManagerColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.ManagerColumn) = value
                End Set
            End Property

            Public Property Trustee() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.TrusteeColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.TrusteeColumn) = value
                End Set
            End Property

            Public Property Custodian() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.CustodianColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.CustodianColumn) = value
                End Set
            End Property

            Public Property SubCustodian() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.SubCustodianColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.SubCustodianColumn) = value
                End Set
            End Property

            Public Property qBankAccountCode() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.qBankAccountCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.qBankAccountCodeColumn) = value
                End Set
            End Property

            Public Property SettlementLag() As Integer
                Get
                    Return CType(Me(Me.tableFundCalsavo.SettlementLagColumn),Integer)
                End Get
                Set
                    Me(Me.tableFundCalsavo.SettlementLagColumn) = value
                End Set
            End Property

            Public Property LaunchDate() As Date
                Get
                    Return CType(Me(Me.tableFundCalsavo.LaunchDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFundCalsavo.LaunchDateColumn) = value
                End Set
            End Property

            Public Property MinFundSize() As Decimal
                Get
                    Return CType(Me(Me.tableFundCalsavo.MinFundSizeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFundCalsavo.MinFundSizeColumn) = value
                End Set
            End Property

            Public Property MinAccBalance() As Decimal
                Get
                    Return CType(Me(Me.tableFundCalsavo.MinAccBalanceColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFundCalsavo.MinAccBalanceColumn) = value
                End Set
            End Property

            Public Property MinInitInvAmt() As Decimal
                Get
                    Return CType(Me(Me.tableFundCalsavo.MinInitInvAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFundCalsavo.MinInitInvAmtColumn) = value
                End Set
            End Property

            Public Property MinAddInvAmt() As Decimal
                Get
                    Return CType(Me(Me.tableFundCalsavo.MinAddInvAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFundCalsavo.MinAddInvAmtColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' InitialOfferPeriod, EndofIOP, MaturityDate and FinancialYearEnd are all Dates. Each
            ''' getter throws on a DBNull cell, and each setter can only store a real date.
            ''' </summary>
            Public Property InitialOfferPeriod() As Date
                Get
                    Return CType(Me(Me.tableFundCalsavo.InitialOfferPeriodColumn),Date)
                End Get
                Set
                    Me(Me.tableFundCalsavo.InitialOfferPeriodColumn) = value
                End Set
            End Property

            Public Property EndofIOP() As Date
                Get
                    Return CType(Me(Me.tableFundCalsavo.EndofIOPColumn),Date)
                End Get
                Set
                    Me(Me.tableFundCalsavo.EndofIOPColumn) = value
                End Set
            End Property

            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableFundCalsavo.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFundCalsavo.MaturityDateColumn) = value
                End Set
            End Property

            Public Property FinancialYearEnd() As Date
                Get
                    Return CType(Me(Me.tableFundCalsavo.FinancialYearEndColumn),Date)
                End Get
                Set
                    Me(Me.tableFundCalsavo.FinancialYearEndColumn) = value
                End Set
            End Property

            Public Property DistributionPolicy() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.DistributionPolicyColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.DistributionPolicyColumn) = value
                End Set
            End Property

            Public Property InvestmentPolicy() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.InvestmentPolicyColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.InvestmentPolicyColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' TrailerFlag, EPFApproved, EPFSchemeFlag, FundClearBasis, UpfrontInCost and
            ''' ReInvWithCost are Boolean properties of the same shape, with the same DBNull rule on
            ''' reading.
            ''' </summary>
            Public Property TrailerFlag() As Boolean
                Get
                    Return CType(Me(Me.tableFundCalsavo.TrailerFlagColumn),Boolean)
                End Get
                Set
                    Me(Me.tableFundCalsavo.TrailerFlagColumn) = value
                End Set
            End Property

            Public Property EPFApproved() As Boolean
                Get
                    Return CType(Me(Me.tableFundCalsavo.EPFApprovedColumn),Boolean)
                End Get
                Set
                    Me(Me.tableFundCalsavo.EPFApprovedColumn) = value
                End Set
            End Property

            Public Property EPFSchemeFlag() As Boolean
                Get
                    Return CType(Me(Me.tableFundCalsavo.EPFSchemeFlagColumn),Boolean)
                End Get
                Set
                    Me(Me.tableFundCalsavo.EPFSchemeFlagColumn) = value
                End Set
            End Property

            Public Property UpFrontCalcMethod() As Integer
                Get
                    Return CType(Me(Me.tableFundCalsavo.UpFrontCalcMethodColumn),Integer)
                End Get
                Set
                    Me(Me.tableFundCalsavo.UpFrontCalcMethodColumn) = value
                End Set
            End Property

            Public Property FundClearBasis() As Boolean
                Get
                    Return CType(Me(Me.tableFundCalsavo.FundClearBasisColumn),Boolean)
                End Get
                Set
                    Me(Me.tableFundCalsavo.FundClearBasisColumn) = value
                End Set
            End Property

            Public Property UpfrontInCost() As Boolean
                Get
                    Return CType(Me(Me.tableFundCalsavo.UpfrontInCostColumn),Boolean)
                End Get
                Set
                    Me(Me.tableFundCalsavo.UpfrontInCostColumn) = value
                End Set
            End Property

            Public Property ReInvWithCost() As Boolean
                Get
                    Return CType(Me(Me.tableFundCalsavo.ReInvWithCostColumn),Boolean)
                End Get
                Set
                    Me(Me.tableFundCalsavo.ReInvWithCostColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' FXSource, like RedeemMethod and UpFrontCalcMethod, is read as an Integer. This code
            ''' gives no meaning to the individual numbers.
            ''' </summary>
            Public Property FXSource() As Integer
                Get
                    Return CType(Me(Me.tableFundCalsavo.FXSourceColumn),Integer)
                End Get
                Set
                    Me(Me.tableFundCalsavo.FXSourceColumn) = value
                End Set
            End Property

            Public Property MaxSettLagType() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.MaxSettLagTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.MaxSettLagTypeColumn) = value
                End Set
            End Property

            Public Property MaxSettLag() As Integer
                Get
                    Return CType(Me(Me.tableFundCalsavo.MaxSettLagColumn),Integer)
                End Get
                Set
                    Me(Me.tableFundCalsavo.MaxSettLagColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableFundCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFundCalsavo.LastKeyInByColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' LastKeyInDate is a Date. Assigning a value raises RowChanging and RowChanged with
            ''' action Change, just like the other setters.
            ''' </summary>
            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableFundCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFundCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property PerfFeeRate() As Double
                Get
                    Return CType(Me(Me.tableFundCalsavo.PerfFeeRateColumn),Double)
                End Get
                Set
                    Me(Me.tableFundCalsavo.PerfFeeRateColumn) = value
                End Set
            End Property

            Public Property HurdleRate() As Double
                Get
                    Return CType(Me(Me.tableFundCalsavo.HurdleRateColumn),Double)
                End Get
                Set
                    Me(Me.tableFundCalsavo.HurdleRateColumn) = value
                End Set
            End Property

            Public Property MinRedeemAmt() As Decimal
                Get
                    Return CType(Me(Me.tableFundCalsavo.MinRedeemAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFundCalsavo.MinRedeemAmtColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' MinSwitchUnit is the last of the fifty-eight column-backed properties, and its
            ''' getter follows the same DBNull rule as the others.
            ''' </summary>
            Public Property MinSwitchUnit() As Decimal
                Get
                    Return CType(Me(Me.tableFundCalsavo.MinSwitchUnitColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFundCalsavo.MinSwitchUnitColumn) = value
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Carries a FundCalsavoRow and its DataRowAction to the typed FundCalsavo row events. Both
        ''' values are fixed at construction.
        ''' </summary>
        Public Class FundCalsavoRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As FundCalsavoRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As FundCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As FundCalsavoRow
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

        Partial Public Class AccountCalsavo_AttachmentsDataTable

            ''' <summary>
            ''' Typed delete events for attachment rows. OnRowDeleting and OnRowDeleted below raise
            ''' them after the base DataTable events have run.
            ''' </summary>
            Public Event AccountCalsavo_AttachmentsRowDeleting As AccountCalsavo_AttachmentsRowChangeEventHandler

            Public Event AccountCalsavo_AttachmentsRowDeleted As AccountCalsavo_AttachmentsRowChangeEventHandler

            ''' <summary>
            ''' Copies structure without rows, then InitVars binds the six column fields to the
            ''' clone's columns so the clone's typed rows read their own table.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AccountCalsavo_AttachmentsDataTable = CType(MyBase.Clone,AccountCalsavo_AttachmentsDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AccountCalsavo_AttachmentsDataTable()
            End Function

            ''' <summary>
            ''' Rebinds the six column fields by name after Clone or deserialization. A missing name
            ''' leaves that field Nothing without an error.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAccountCode = MyBase.Columns("qAccountCode")
                Me.columnFileName = MyBase.Columns("FileName")
                Me.columnUploadType = MyBase.Columns("UploadType")
                Me.columnFileData = MyBase.Columns("FileData")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Builds six columns with ordinals 0 to 5: qAccountCode, FileName, UploadType,
            ''' FileData, LastKeyInDate and LastKeyInBy. No key or uniqueness is declared, so
            ''' several rows for the same account and file name are all accepted.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAccountCode = MyBase.Columns.Add("qAccountCode", GetType(String))
                Me.columnFileName = MyBase.Columns.Add("FileName", GetType(String))
                Me.columnUploadType = MyBase.Columns.Add("UploadType", GetType(String))
                ' FileData has the type Byte(), so the cell holds a byte array. A caller that
                ' changes the array's contents in place does not go through the row's setter and
                ' raises no row events.
                Me.columnFileData = MyBase.Columns.Add("FileData", GetType(Byte()))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
            End Sub

            ''' <summary>
            ''' Detached new row. It becomes part of Rows only when it is added, and until then its
            ''' six cells hold DBNull.
            ''' </summary>
            Public Function NewAccountCalsavo_AttachmentsRow() As AccountCalsavo_AttachmentsRow
                Return CType(Me.NewRow,AccountCalsavo_AttachmentsRow)
            End Function

            ''' <summary>
            ''' Called by DataTable for each row it creates, so every row in this table is an
            ''' AccountCalsavo_AttachmentsRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AccountCalsavo_AttachmentsRow(builder)
            End Function

            ''' <summary>
            ''' Gives DataTable the row class it uses for the row arrays it creates.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AccountCalsavo_AttachmentsRow)
            End Function

            ''' <summary>
            ''' Base RowChanged handlers run first. The typed event object is built only when
            ''' AccountCalsavo_AttachmentsRowChanged has a handler.
            ''' </summary>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.AccountCalsavo_AttachmentsRowChangedEvent) Is Nothing) Then
                    RaiseEvent AccountCalsavo_AttachmentsRowChanged(Me, New AccountCalsavo_AttachmentsRowChangeEvent(CType(e.Row,AccountCalsavo_AttachmentsRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before the change takes effect. An exception from a typed handler propagates
            ''' to the code that made the change.
            ''' </summary>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.AccountCalsavo_AttachmentsRowChangingEvent) Is Nothing) Then
                    RaiseEvent AccountCalsavo_AttachmentsRowChanging(Me, New AccountCalsavo_AttachmentsRowChangeEvent(CType(e.Row,AccountCalsavo_AttachmentsRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' After Delete, a previously loaded row is in the Deleted state, so handlers must read
            ''' DataRowVersion.Original. A row that had only been added is Detached instead.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.AccountCalsavo_AttachmentsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent AccountCalsavo_AttachmentsRowDeleted(Me, New AccountCalsavo_AttachmentsRowChangeEvent(CType(e.Row,AccountCalsavo_AttachmentsRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Runs while the row's current values are still readable, before the delete is
            ''' applied.
            ''' </summary>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.AccountCalsavo_AttachmentsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent AccountCalsavo_AttachmentsRowDeleting(Me, New AccountCalsavo_AttachmentsRowChangeEvent(CType(e.Row,AccountCalsavo_AttachmentsRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Removes the row outright instead of marking it Deleted, so no deletion is left for
            ''' an adapter to send.
            ''' </summary>
            Public Sub RemoveAccountCalsavo_AttachmentsRow(ByVal row As AccountCalsavo_AttachmentsRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Builds a fresh dsAccount on each call and passes it, its serializable schema and
            ''' this table's type name to TypedDataSetSupport.TypedTableSchema.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim ds As dsAccount = New dsAccount()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "AccountCalsavo_AttachmentsDataTable")
            End Function
        End Class

        Partial Public Class AccountCalsavo_AttachmentsRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cast once, so the row can reach the attachment columns without
            ''' further casts.
            ''' </summary>
            Private tableAccountCalsavo_Attachments As AccountCalsavo_AttachmentsDataTable

            ''' <summary>
            ''' Only DataTable's row creation can supply the DataRowBuilder, so attachment rows
            ''' exist only inside, or detached from, an AccountCalsavo_AttachmentsDataTable.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAccountCalsavo_Attachments = CType(Me.Table,AccountCalsavo_AttachmentsDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Carries an attachment row and its DataRowAction. Both values are set once and read
        ''' through the properties.
        ''' </summary>
        Public Class AccountCalsavo_AttachmentsRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As AccountCalsavo_AttachmentsRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As AccountCalsavo_AttachmentsRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As AccountCalsavo_AttachmentsRow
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

        Partial Public Class AccountCalsavoDataTable

            ''' <summary>
            ''' Names the table AccountCalsavo, then builds its columns in InitClass within a
            ''' BeginInit and EndInit pair.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AccountCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without creating or binding any column, so the
            ''' column properties return whatever their fields already hold.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' qClientCode's column. AccountCalsavoRow.qClientCode indexes cells with it, so the
            ''' field must refer to this table's own column.
            ''' </summary>
            Public ReadOnly Property qClientCodeColumn() As DataColumn
                Get
                    Return Me.columnqClientCode
                End Get
            End Property

            Public ReadOnly Property qClientAddressCodeColumn() As DataColumn
                Get
                    Return Me.columnqClientAddressCode
                End Get
            End Property

            Public ReadOnly Property OriAccCodeColumn() As DataColumn
                Get
                    Return Me.columnOriAccCode
                End Get
            End Property
        End Class

        Partial Public Class AccountCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once and used by qClientCode and OriAccCode.
            ''' </summary>
            Private tableAccountCalsavo As AccountCalsavoDataTable

            ''' <summary>
            ''' The DataRowBuilder comes only from DataTable's row creation. The cast fails if the
            ''' row belongs to a table of another type.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAccountCalsavo = CType(Me.Table,AccountCalsavoDataTable)
            End Sub

            ''' <summary>
            ''' Reads the cell and converts it to String. A DBNull cell throws InvalidCastException,
            ''' so check IsNull on qClientCodeColumn when the value may be empty.
            ''' </summary>
            Public Property qClientCode() As String
                Get
                    Return CType(Me(Me.tableAccountCalsavo.qClientCodeColumn),String)
                End Get
                Set
                    Me(Me.tableAccountCalsavo.qClientCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Same pattern for OriAccCode. Assigning to it on an attached row raises RowChanging
            ''' and RowChanged with action Change.
            ''' </summary>
            Public Property OriAccCode() As String
                Get
                    Return CType(Me(Me.tableAccountCalsavo.OriAccCodeColumn),String)
                End Get
                Set
                    Me(Me.tableAccountCalsavo.OriAccCodeColumn) = value
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Carries an AccountCalsavoRow and its DataRowAction to the typed handlers.
        ''' </summary>
        Public Class AccountCalsavoRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As AccountCalsavoRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As AccountCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As AccountCalsavoRow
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

        Partial Public Class AccountCalsavoHstDataTable

            ''' <summary>
            ''' Forty column fields for AccountCalsavoHst, one per column. Clone rebinds them
            ''' through InitVars so a cloned table's fields point at its own columns.
            ''' </summary>
            Private columnId As DataColumn
            Private columnActionDate As DataColumn
            Private columnqAccountCode As DataColumn
            Private columnqClientCode As DataColumn
            Private columnqAgentCode As DataColumn
            Private columnqClientAddressCode As DataColumn
            Private columnAccountCAT As DataColumn
            Private columnAccountName As DataColumn
            Private columnOriAccCode As DataColumn
            Private columnBankAccountNo As DataColumn
            Private columnBankAccountNo2 As DataColumn
            Private columnDistBankAccNo1 As DataColumn
            Private columnDistBankAccNo2 As DataColumn
            Private columnqCompanyID As DataColumn
            Private columnAccountRegDate As DataColumn
            Private columnInceptionDate As DataColumn
            Private columnIndividualInstitutionRank As DataColumn
            Private columnDistributionChannel As DataColumn
            Private columnRegularPaymentMode As DataColumn
            Private columnRegularPaymentDate As DataColumn
            Private columnRegularPaymentAmount As DataColumn
            Private columnRegularWDLDate As DataColumn
            Private columnRegularWDLAmt As DataColumn
            Private columnRegularWDL As DataColumn
            Private columnFrequency As DataColumn
            Private columnSignatoryMethod As DataColumn
            Private columnWholesaleFlag As DataColumn
            Private columnJointFlag As DataColumn
            Private columnStatus As DataColumn
            Private columnDormantAlert As DataColumn
            Private columnEPFInvestmentCode As DataColumn
            Private columnNetWorthMillion As DataColumn
            Private columnTimeHorizon As DataColumn
            Private columnRiskAppetite As DataColumn
            Private columnCashflow As DataColumn
            Private columnEPFFlag As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastApprovedBy As DataColumn
            Private columnLastApprovedDate As DataColumn

            ''' <summary>
            ''' Names the table AccountCalsavoHst before building its columns in InitClass between
            ''' BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AccountCalsavoHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Takes settings from an untyped table and leaves the forty column fields unbound
            ''' until InitVars runs.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer over Rows. An out-of-range index throws IndexOutOfRangeException, and
            ''' rows marked Deleted but not yet accepted still count.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AccountCalsavoHstRow
                Get
                    Return CType(Me.Rows(index),AccountCalsavoHstRow)
                End Get
            End Property

            ''' <summary>
            ''' Typed events for history rows. Each handler receives an
            ''' AccountCalsavoHstRowChangeEvent with the typed row and its action.
            ''' </summary>
            Public Event AccountCalsavoHstRowChanging As AccountCalsavoHstRowChangeEventHandler

            Public Event AccountCalsavoHstRowChanged As AccountCalsavoHstRowChangeEventHandler

            Public Event AccountCalsavoHstRowDeleting As AccountCalsavoHstRowChangeEventHandler

            Public Event AccountCalsavoHstRowDeleted As AccountCalsavoHstRowChangeEventHandler

            ''' <summary>
            ''' Copies structure without data, then rebinds the forty fields by name on the clone.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AccountCalsavoHstDataTable = CType(MyBase.Clone,AccountCalsavoHstDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AccountCalsavoHstDataTable()
            End Function
        End Class

        Partial Public Class AccountCalsavoHstRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once in the constructor.
            ''' </summary>
            Private tableAccountCalsavoHst As AccountCalsavoHstDataTable

            ''' <summary>
            ''' Built only through DataTable's row creation. The cast fails for a builder from
            ''' another table type.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAccountCalsavoHst = CType(Me.Table,AccountCalsavoHstDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Carries an AccountCalsavoHstRow and its DataRowAction, both fixed at construction.
        ''' </summary>
        Public Class AccountCalsavoHstRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As AccountCalsavoHstRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As AccountCalsavoHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As AccountCalsavoHstRow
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

        Partial Public Class FundCalsavoAltFundCodeDataTable

            ''' <summary>
            ''' Names the table FundCalsavoAltFundCode and builds its single column in InitClass
            ''' between BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundCalsavoAltFundCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without adding AltFundCode, so
            ''' columnAltFundCode stays as it is until InitVars runs.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Restores the table from serialized data, columns included, then binds
            ''' columnAltFundCode by name. Running InitClass here would add a second AltFundCode and
            ''' fail on the duplicate name.
            ''' </summary>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

            ''' <summary>
            ''' The one column of this table. Its field is set by InitClass for a new table and by
            ''' InitVars for clones and deserialized tables.
            ''' </summary>
            Public ReadOnly Property AltFundCodeColumn() As DataColumn
                Get
                    Return Me.columnAltFundCode
                End Get
            End Property

            ''' <summary>
            ''' Typed indexer. Index 0 is the first row, an index equal to Rows.Count throws
            ''' IndexOutOfRangeException, and rows marked Deleted are still counted.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As FundCalsavoAltFundCodeRow
                Get
                    Return CType(Me.Rows(index),FundCalsavoAltFundCodeRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone has the AltFundCode column but no rows. InitVars points the field at the
            ''' clone's column.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As FundCalsavoAltFundCodeDataTable = CType(MyBase.Clone,FundCalsavoAltFundCodeDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Supplies the typed instance that Clone and Copy start from.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New FundCalsavoAltFundCodeDataTable()
            End Function

            ''' <summary>
            ''' A single lookup by name. It returns Nothing if the table has no AltFundCode column,
            ''' leaving the field Nothing without an error.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnAltFundCode = MyBase.Columns("AltFundCode")
            End Sub

            ''' <summary>
            ''' One String column with no key, uniqueness rule or AllowDBNull setting. Two rows both
            ''' holding "X", or a row holding DBNull, are all accepted.
            ''' </summary>
            Private Sub InitClass()
                Me.columnAltFundCode = MyBase.Columns.Add("AltFundCode", GetType(String))
            End Sub

            ''' <summary>
            ''' Returns a detached row whose AltFundCode is DBNull until set. It becomes part of
            ''' Rows only when added.
            ''' </summary>
            Public Function NewFundCalsavoAltFundCodeRow() As FundCalsavoAltFundCodeRow
                Return CType(Me.NewRow,FundCalsavoAltFundCodeRow)
            End Function

            ''' <summary>
            ''' DataTable calls this for each new row, so every row here is a
            ''' FundCalsavoAltFundCodeRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FundCalsavoAltFundCodeRow(builder)
            End Function

            ''' <summary>
            ''' Row class used when DataTable creates arrays of this table's rows.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FundCalsavoAltFundCodeRow)
            End Function

            ''' <summary>
            ''' Base events fire first. The typed FundCalsavoAltFundCodeRowChanged event is built
            ''' and raised only when it has a handler.
            ''' </summary>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.FundCalsavoAltFundCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoAltFundCodeRowChanged(Me, New FundCalsavoAltFundCodeRowChangeEvent(CType(e.Row,FundCalsavoAltFundCodeRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before a row change takes effect. An exception from a handler reaches the
            ''' code that made the change.
            ''' </summary>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FundCalsavoAltFundCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoAltFundCodeRowChanging(Me, New FundCalsavoAltFundCodeRowChangeEvent(CType(e.Row,FundCalsavoAltFundCodeRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' After Delete, a loaded row is in the Deleted state, so handlers must read
            ''' DataRowVersion.Original. A row that had only been added is Detached instead.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FundCalsavoAltFundCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoAltFundCodeRowDeleted(Me, New FundCalsavoAltFundCodeRowChangeEvent(CType(e.Row,FundCalsavoAltFundCodeRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Runs before the delete while the row is still readable.
            ''' </summary>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FundCalsavoAltFundCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoAltFundCodeRowDeleting(Me, New FundCalsavoAltFundCodeRowChangeEvent(CType(e.Row,FundCalsavoAltFundCodeRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Removes the row outright, so no pending deletion remains for an adapter.
            ''' </summary>
            Public Sub RemoveFundCalsavoAltFundCodeRow(ByVal row As FundCalsavoAltFundCodeRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Constructs a complete dsAccount on each call to obtain this table's schema through
            ''' TypedDataSetSupport.TypedTableSchema.
            ''' </summary>
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim ds As dsAccount = New dsAccount()
                Return TypedDataSetSupport.TypedTableSchema(xs, ds, ds.GetSchemaSerializable, "FundCalsavoAltFundCodeDataTable")
            End Function
        End Class

        ''' <summary>
        ''' Carries a FundCalsavoAltFundCodeRow and its DataRowAction to the typed handlers.
        ''' </summary>
        Public Class FundCalsavoAltFundCodeRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As FundCalsavoAltFundCodeRow
            Private eventAction As DataRowAction

            Public Sub New(ByVal row As FundCalsavoAltFundCodeRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            Public ReadOnly Property Row() As FundCalsavoAltFundCodeRow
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

        Partial Public Class ClientViewDataTable
            Inherits TypedTableBase(Of ClientViewRow)

            ''' <summary>
            ''' Seven column fields. The table derives from TypedTableBase(Of ClientViewRow), so a
            ''' For Each over the table itself yields ClientViewRow items without casts.
            ''' </summary>
            Private columnServiceID As DataColumn
            Private columnServiceDate As DataColumn
            Private columnqAccountCode As DataColumn
            Private columnCaller As DataColumn
            Private columnType As DataColumn
            Private columnActionRequired As DataColumn
            Private columnRemarks As DataColumn

            ''' <summary>
            ''' Names the table ClientView and builds its seven columns in InitClass within
            ''' BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "ClientView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without creating or binding the seven columns.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' ServiceID's column. It has no uniqueness rule, so it can be used for sorting or
            ''' filtering but not for Rows.Find.
            ''' </summary>
            Public ReadOnly Property ServiceIDColumn() As DataColumn
                Get
                    Return Me.columnServiceID
                End Get
            End Property

            Public ReadOnly Property ServiceDateColumn() As DataColumn
                Get
                    Return Me.columnServiceDate
                End Get
            End Property

            Public ReadOnly Property qAccountCodeColumn() As DataColumn
                Get
                    Return Me.columnqAccountCode
                End Get
            End Property

            Public ReadOnly Property CallerColumn() As DataColumn
                Get
                    Return Me.columnCaller
                End Get
            End Property

            Public ReadOnly Property TypeColumn() As DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property

            Public ReadOnly Property ActionRequiredColumn() As DataColumn
                Get
                    Return Me.columnActionRequired
                End Get
            End Property

            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property

            ''' <summary>
            ''' Typed indexer. An out-of-range index throws IndexOutOfRangeException, and rows
            ''' marked Deleted still occupy their positions.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As ClientViewRow
                Get
                    Return CType(Me.Rows(index),ClientViewRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone gets the seven columns without rows. InitVars then rebinds the fields to
            ''' those columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As ClientViewDataTable = CType(MyBase.Clone,ClientViewDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Supplies the typed instance for Clone and Copy.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New ClientViewDataTable()
            End Function

            ''' <summary>
            ''' Binds each of the seven fields by name. A name missing from the table leaves its
            ''' field Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnServiceID = MyBase.Columns("ServiceID")
                Me.columnServiceDate = MyBase.Columns("ServiceDate")
                Me.columnqAccountCode = MyBase.Columns("qAccountCode")
                Me.columnCaller = MyBase.Columns("Caller")
                Me.columnType = MyBase.Columns("Type")
                Me.columnActionRequired = MyBase.Columns("ActionRequired")
                Me.columnRemarks = MyBase.Columns("Remarks")
            End Sub

            ''' <summary>
            ''' Builds seven columns with ordinals 0 to 6, from ServiceID to Remarks. No key is
            ''' declared, so rows with the same ServiceID are all accepted.
            ''' </summary>
            Private Sub InitClass()
                ' ServiceID is an Integer and ServiceDate a Date. Neither has a default value, so
                ' a new row holds DBNull in both until they are set.
                Me.columnServiceID = MyBase.Columns.Add("ServiceID", GetType(Integer))
                Me.columnServiceDate = MyBase.Columns.Add("ServiceDate", GetType(Date))
                Me.columnqAccountCode = MyBase.Columns.Add("qAccountCode", GetType(String))
                Me.columnCaller = MyBase.Columns.Add("Caller", GetType(String))
                Me.columnType = MyBase.Columns.Add("Type", GetType(String))
                ' ActionRequired is Boolean and starts as DBNull, not False, in a new row.
                Me.columnActionRequired = MyBase.Columns.Add("ActionRequired", GetType(Boolean))
                Me.columnRemarks = MyBase.Columns.Add("Remarks", GetType(String))
            End Sub

            ''' <summary>
            ''' Returns a detached ClientViewRow that becomes part of Rows only when it is added.
            ''' </summary>
            Public Function NewClientViewRow() As ClientViewRow
                Return CType(Me.NewRow,ClientViewRow)
            End Function

            ''' <summary>
            ''' Called by DataTable for every new row, so enumeration through TypedTableBase yields
            ''' only ClientViewRow instances.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ClientViewRow(builder)
            End Function

            ''' <summary>
            ''' Row class used for the arrays of rows this table creates.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ClientViewRow)
            End Function
        End Class

        Partial Public Class AccountCATCalsavoDataTable
            Inherits TypedTableBase(Of AccountCATCalsavoRow)

            ''' <summary>
            ''' Six column fields. AccountCAT is the table's key, as InitClass declares.
            ''' </summary>
            Private columnAccountCAT As DataColumn
            Private columnDescription As DataColumn
            Private columnCorporate As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnDistWTHTaxFlag As DataColumn

            ''' <summary>
            ''' Names the table AccountCATCalsavo and builds its columns and key inside a BeginInit
            ''' and EndInit pair.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AccountCATCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without creating the columns or the key.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Key column. Rows.Find takes a value for this column, for example Find("A") returns
            ''' the row whose AccountCAT is "A", or Nothing if there is none.
            ''' </summary>
            Public ReadOnly Property AccountCATColumn() As DataColumn
                Get
                    Return Me.columnAccountCAT
                End Get
            End Property

            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property

            Public ReadOnly Property CorporateColumn() As DataColumn
                Get
                    Return Me.columnCorporate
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

            Public ReadOnly Property DistWTHTaxFlagColumn() As DataColumn
                Get
                    Return Me.columnDistWTHTaxFlag
                End Get
            End Property

            ''' <summary>
            ''' Typed indexer. Positions follow the order of Rows, not the key.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AccountCATCalsavoRow
                Get
                    Return CType(Me.Rows(index),AccountCATCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone copies the columns and the key constraint but no rows, and InitVars
            ''' rebinds the six fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AccountCATCalsavoDataTable = CType(MyBase.Clone,AccountCATCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Supplies the typed instance that Clone and Copy start from.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New AccountCATCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Binds the six fields by name. A missing name leaves that field Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnAccountCAT = MyBase.Columns("AccountCAT")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnCorporate = MyBase.Columns("Corporate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnDistWTHTaxFlag = MyBase.Columns("DistWTHTaxFlag")
            End Sub

            ''' <summary>
            ''' Builds six columns with ordinals 0 to 5, then the key. The key is added last because
            ''' the constraint needs the AccountCAT column to exist already.
            ''' </summary>
            Private Sub InitClass()
                Me.columnAccountCAT = MyBase.Columns.Add("AccountCAT", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                ' Corporate and DistWTHTaxFlag are Short columns. This code gives no meaning to
                ' their individual values.
                Me.columnCorporate = MyBase.Columns.Add("Corporate", GetType(Short))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnDistWTHTaxFlag = MyBase.Columns.Add("DistWTHTaxFlag", GetType(Short))
                ' The True argument makes this unique constraint the primary key. While
                ' constraints are enforced, adding a second row with AccountCAT "A" throws
                ' ConstraintException. The name Constraint1 only has to be unique among this
                ' table's constraints.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnAccountCAT}, true))
                ' Rejects a key of DBNull. Adding a row whose AccountCAT was never set throws
                ' NoNullAllowedException.
                Me.columnAccountCAT.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row whose AccountCAT is DBNull. Set it before adding the row, or
            ''' the null rule above stops the add.
            ''' </summary>
            Public Function NewAccountCATCalsavoRow() As AccountCATCalsavoRow
                Return CType(Me.NewRow,AccountCATCalsavoRow)
            End Function

            ''' <summary>
            ''' Called by DataTable for each new row, so every row here is an AccountCATCalsavoRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AccountCATCalsavoRow(builder)
            End Function

            ''' <summary>
            ''' Row class used for arrays of this table's rows.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AccountCATCalsavoRow)
            End Function
        End Class

        Partial Public Class JalraNexypeDataTable
            Inherits TypedTableBase(Of JalraNexypeRow)

            ''' <summary>
            ''' Four column fields. qJalraNexype is the key column, as declared in InitClass.
            ''' </summary>
            Private columnqJalraNexype As DataColumn
            Private columnDescription As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Names the table JalraNexype and builds its columns and key between BeginInit and
            ''' EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "JalraNexype"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table and leaves the four fields unbound until
            ''' InitVars runs.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qJalraNexypeColumn() As DataColumn
                Get
                    Return Me.columnqJalraNexype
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

            ''' <summary>
            ''' Typed indexer over Rows by position. It throws IndexOutOfRangeException past the
            ''' last row.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As JalraNexypeRow
                Get
                    Return CType(Me.Rows(index),JalraNexypeRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone has the columns and the key but no rows, and InitVars rebinds the four
            ''' fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As JalraNexypeDataTable = CType(MyBase.Clone,JalraNexypeDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New JalraNexypeDataTable()
            End Function

            ''' <summary>
            ''' Binds the four fields by column name after cloning or deserialization.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqJalraNexype = MyBase.Columns("qJalraNexype")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Columns get ordinals 0 to 3 in the order qJalraNexype, Description, LastKeyInDate
            ''' and LastKeyInBy. The key is added after the columns it refers to.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqJalraNexype = MyBase.Columns.Add("qJalraNexype", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' Primary key on qJalraNexype. Rows.Find with a code returns its row or Nothing,
                ' and while constraints are enforced, a second row with the same code throws
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqJalraNexype}, true))
                ' A row whose qJalraNexype is DBNull cannot be added, and the add throws
                ' NoNullAllowedException.
                Me.columnqJalraNexype.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row. Set qJalraNexype before adding it, because both the key and
            ''' the null rule apply when the row is added.
            ''' </summary>
            Public Function NewJalraNexypeRow() As JalraNexypeRow
                Return CType(Me.NewRow,JalraNexypeRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New JalraNexypeRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(JalraNexypeRow)
            End Function
        End Class

        Partial Public Class JalraNexypeRow

            ''' <summary>
            ''' Reads the key as a String. A DBNull cell throws InvalidCastException, which can only
            ''' happen on a detached row, since the table refuses null keys.
            ''' </summary>
            Public Property qJalraNexype() As String
                Get
                    Return CType(Me(Me.tableJalraNexype.qJalraNexypeColumn),String)
                End Get
                Set
                    Me(Me.tableJalraNexype.qJalraNexypeColumn) = value
                End Set
            End Property

            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableJalraNexype.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableJalraNexype.DescriptionColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' LastKeyInDate is a Date. A DBNull cell throws on conversion, and the setter can only
            ''' store a real date.
            ''' </summary>
            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableJalraNexype.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableJalraNexype.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableJalraNexype.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableJalraNexype.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class FundStructureCalsavoDataTable
            Inherits TypedTableBase(Of FundStructureCalsavoRow)

            ''' <summary>
            ''' Four column fields. Description comes before the key column qFundStructure in both
            ''' the fields and the column order.
            ''' </summary>
            Private columnDescription As DataColumn
            Private columnqFundStructure As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Names the table FundStructureCalsavo and builds its columns and key inside BeginInit
            ''' and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundStructureCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without adding columns or the key.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property

            Public ReadOnly Property qFundStructureColumn() As DataColumn
                Get
                    Return Me.columnqFundStructure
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

            ''' <summary>
            ''' Typed indexer by position in Rows. Rows marked Deleted but not yet accepted still
            ''' count.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As FundStructureCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundStructureCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone has the columns and the key but no rows. InitVars rebinds the four fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As FundStructureCalsavoDataTable = CType(MyBase.Clone,FundStructureCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New FundStructureCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Binds the four fields by name. A missing column leaves its field Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnqFundStructure = MyBase.Columns("qFundStructure")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Column ordinals: Description 0, qFundStructure 1, LastKeyInDate 2, LastKeyInBy 3.
            ''' Code that reads cells by ordinal must use 1 for the key, not 0.
            ''' </summary>
            Private Sub InitClass()
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnqFundStructure = MyBase.Columns.Add("qFundStructure", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' Primary key on qFundStructure. While constraints are enforced, a duplicate code
                ' throws ConstraintException on add, and Rows.Find takes a single code.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundStructure}, true))
                ' Null keys are refused: adding a row with qFundStructure unset throws
                ' NoNullAllowedException.
                Me.columnqFundStructure.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Detached row with every cell DBNull. The key must be set before the row is added.
            ''' </summary>
            Public Function NewFundStructureCalsavoRow() As FundStructureCalsavoRow
                Return CType(Me.NewRow,FundStructureCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FundStructureCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FundStructureCalsavoRow)
            End Function
        End Class

        Partial Public Class FundStructureCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once, and used by all four properties.
            ''' </summary>
            Private tableFundStructureCalsavo As FundStructureCalsavoDataTable

            ''' <summary>
            ''' Only DataTable's row creation supplies the builder. The cast fails for another table
            ''' type.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundStructureCalsavo = CType(Me.Table,FundStructureCalsavoDataTable)
            End Sub

            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableFundStructureCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableFundStructureCalsavo.DescriptionColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Reads the key as a String. Assigning a value already used by another row raises
            ''' ConstraintException while constraints are enforced.
            ''' </summary>
            Public Property qFundStructure() As String
                Get
                    Return CType(Me(Me.tableFundStructureCalsavo.qFundStructureColumn),String)
                End Get
                Set
                    Me(Me.tableFundStructureCalsavo.qFundStructureColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Date property. A DBNull cell throws on conversion, so check IsNull on
            ''' LastKeyInDateColumn first.
            ''' </summary>
            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableFundStructureCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFundStructureCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableFundStructureCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFundStructureCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class FundTypeCalsavoDataTable
            Inherits TypedTableBase(Of FundTypeCalsavoRow)

            ''' <summary>
            ''' Four column fields. The key column qFundType comes second, after FundTypeDesc.
            ''' </summary>
            Private columnFundTypeDesc As DataColumn
            Private columnqFundType As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Names the table FundTypeCalsavo and builds its columns and key inside BeginInit and
            ''' EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without building any column.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property FundTypeDescColumn() As DataColumn
                Get
                    Return Me.columnFundTypeDesc
                End Get
            End Property

            Public ReadOnly Property qFundTypeColumn() As DataColumn
                Get
                    Return Me.columnqFundType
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

            ''' <summary>
            ''' Typed indexer by position. It throws IndexOutOfRangeException past Rows.Count - 1.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As FundTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundTypeCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Clone copies the structure and key without rows, then rebinds the four fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As FundTypeCalsavoDataTable = CType(MyBase.Clone,FundTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New FundTypeCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Binds the four fields by column name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnFundTypeDesc = MyBase.Columns("FundTypeDesc")
                Me.columnqFundType = MyBase.Columns("qFundType")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Ordinals: FundTypeDesc 0, qFundType 1, LastKeyInDate 2, LastKeyInBy 3. The key sits
            ''' at ordinal 1.
            ''' </summary>
            Private Sub InitClass()
                Me.columnFundTypeDesc = MyBase.Columns.Add("FundTypeDesc", GetType(String))
                Me.columnqFundType = MyBase.Columns.Add("qFundType", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' qFundType becomes the primary key. Find("T1") returns the row with that code or
                ' Nothing, and while constraints are enforced, a second "T1" throws
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundType}, true))
                ' Makes the key refuse DBNull, so a row added without qFundType throws
                ' NoNullAllowedException.
                Me.columnqFundType.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row. The key has to be set before the row is added.
            ''' </summary>
            Public Function NewFundTypeCalsavoRow() As FundTypeCalsavoRow
                Return CType(Me.NewRow,FundTypeCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FundTypeCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FundTypeCalsavoRow)
            End Function
        End Class

        Partial Public Class FundTypeCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once for the four properties.
            ''' </summary>
            Private tableFundTypeCalsavo As FundTypeCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundTypeCalsavo = CType(Me.Table,FundTypeCalsavoDataTable)
            End Sub

            Public Property FundTypeDesc() As String
                Get
                    Return CType(Me(Me.tableFundTypeCalsavo.FundTypeDescColumn),String)
                End Get
                Set
                    Me(Me.tableFundTypeCalsavo.FundTypeDescColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Key read as a String. Changing it to a code another row holds throws
            ''' ConstraintException while constraints are enforced.
            ''' </summary>
            Public Property qFundType() As String
                Get
                    Return CType(Me(Me.tableFundTypeCalsavo.qFundTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFundTypeCalsavo.qFundTypeColumn) = value
                End Set
            End Property

            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableFundTypeCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFundTypeCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableFundTypeCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFundTypeCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class TrailerComTypeCalsavoDataTable
            Inherits TypedTableBase(Of TrailerComTypeCalsavoRow)

            ''' <summary>
            ''' Four column fields. qTrailerComType is the key column.
            ''' </summary>
            Private columnqTrailerComType As DataColumn
            Private columnDescription As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Names the table TrailerComTypeCalsavo and builds its columns and key inside
            ''' BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "TrailerComTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table and leaves the column fields unbound.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qTrailerComTypeColumn() As DataColumn
                Get
                    Return Me.columnqTrailerComType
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

            ''' <summary>
            ''' Typed indexer over Rows. Positions follow insertion order, not the key.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As TrailerComTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),TrailerComTypeCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone gets the columns and key without rows, and InitVars rebinds the fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As TrailerComTypeCalsavoDataTable = CType(MyBase.Clone,TrailerComTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New TrailerComTypeCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Binds the four fields by column name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqTrailerComType = MyBase.Columns("qTrailerComType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Ordinals 0 to 3, with the key qTrailerComType at 0. The key constraint follows the
            ''' column it names.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqTrailerComType = MyBase.Columns.Add("qTrailerComType", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' Primary key on qTrailerComType. Duplicates throw ConstraintException while
                ' constraints are enforced, and Rows.Find takes a single code.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTrailerComType}, true))
                ' A DBNull key is refused when the row is added, with NoNullAllowedException.
                Me.columnqTrailerComType.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row with DBNull cells. Its key must be set before it is added.
            ''' </summary>
            Public Function NewTrailerComTypeCalsavoRow() As TrailerComTypeCalsavoRow
                Return CType(Me.NewRow,TrailerComTypeCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New TrailerComTypeCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(TrailerComTypeCalsavoRow)
            End Function
        End Class

        Partial Public Class TrailerComTypeCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once and used by the four properties.
            ''' </summary>
            Private tableTrailerComTypeCalsavo As TrailerComTypeCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableTrailerComTypeCalsavo = CType(Me.Table,TrailerComTypeCalsavoDataTable)
            End Sub

            ''' <summary>
            ''' Reads the key as a String. Only a detached row can hold DBNull here, and reading
            ''' that throws InvalidCastException.
            ''' </summary>
            Public Property qTrailerComType() As String
                Get
                    Return CType(Me(Me.tableTrailerComTypeCalsavo.qTrailerComTypeColumn),String)
                End Get
                Set
                    Me(Me.tableTrailerComTypeCalsavo.qTrailerComTypeColumn) = value
                End Set
            End Property

            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableTrailerComTypeCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableTrailerComTypeCalsavo.DescriptionColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Date property. Reading DBNull throws, and the setter cannot store DBNull.
            ''' </summary>
            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableTrailerComTypeCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableTrailerComTypeCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableTrailerComTypeCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableTrailerComTypeCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class SwitchGroupCalsavoDataTable
            Inherits TypedTableBase(Of SwitchGroupCalsavoRow)

            ''' <summary>
            ''' Five column fields. qSwitchGroup is the key column.
            ''' </summary>
            Private columnqSwitchGroup As DataColumn
            Private columnSwitchFee As DataColumn
            Private columnMaxSwitchCount As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Names the table SwitchGroupCalsavo and builds its columns and key inside BeginInit
            ''' and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "SwitchGroupCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without creating the five columns.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qSwitchGroupColumn() As DataColumn
                Get
                    Return Me.columnqSwitchGroup
                End Get
            End Property

            Public ReadOnly Property SwitchFeeColumn() As DataColumn
                Get
                    Return Me.columnSwitchFee
                End Get
            End Property

            Public ReadOnly Property MaxSwitchCountColumn() As DataColumn
                Get
                    Return Me.columnMaxSwitchCount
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

            ''' <summary>
            ''' Typed indexer. An out-of-range index throws IndexOutOfRangeException.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As SwitchGroupCalsavoRow
                Get
                    Return CType(Me.Rows(index),SwitchGroupCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Adds a row made by NewSwitchGroupCalsavoRow. Rows.Add throws if the row already
            ''' belongs to a table, if its qSwitchGroup is DBNull, or, while constraints are
            ''' enforced, if another row has the same code.
            ''' </summary>
            Public Overloads Sub AddSwitchGroupCalsavoRow(ByVal row As SwitchGroupCalsavoRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' The clone gets the structure and key without rows, and the fields are rebound by
            ''' name.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As SwitchGroupCalsavoDataTable = CType(MyBase.Clone,SwitchGroupCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New SwitchGroupCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Binds the five fields by column name. A missing name leaves its field Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqSwitchGroup = MyBase.Columns("qSwitchGroup")
                Me.columnSwitchFee = MyBase.Columns("SwitchFee")
                Me.columnMaxSwitchCount = MyBase.Columns("MaxSwitchCount")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Ordinals: qSwitchGroup 0, SwitchFee 1, MaxSwitchCount 2, LastKeyInDate 3,
            ''' LastKeyInBy 4.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqSwitchGroup = MyBase.Columns.Add("qSwitchGroup", GetType(String))
                ' SwitchFee is Decimal and MaxSwitchCount is Integer. Both start as DBNull in a
                ' new row.
                Me.columnSwitchFee = MyBase.Columns.Add("SwitchFee", GetType(Decimal))
                Me.columnMaxSwitchCount = MyBase.Columns.Add("MaxSwitchCount", GetType(Integer))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' Primary key on qSwitchGroup. For example, with group "G1" already present,
                ' adding another "G1" throws ConstraintException while constraints are enforced.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqSwitchGroup}, true))
                ' A group row without a code cannot be added; the add throws
                ' NoNullAllowedException.
                Me.columnqSwitchGroup.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Detached row for AddSwitchGroupCalsavoRow. Set qSwitchGroup before adding it.
            ''' </summary>
            Public Function NewSwitchGroupCalsavoRow() As SwitchGroupCalsavoRow
                Return CType(Me.NewRow,SwitchGroupCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New SwitchGroupCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SwitchGroupCalsavoRow)
            End Function
        End Class

        Partial Public Class SwitchGroupCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once and used by the five properties.
            ''' </summary>
            Private tableSwitchGroupCalsavo As SwitchGroupCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableSwitchGroupCalsavo = CType(Me.Table,SwitchGroupCalsavoDataTable)
            End Sub

            Public Property qSwitchGroup() As String
                Get
                    Return CType(Me(Me.tableSwitchGroupCalsavo.qSwitchGroupColumn),String)
                End Get
                Set
                    Me(Me.tableSwitchGroupCalsavo.qSwitchGroupColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal fee. A DBNull cell throws on conversion, so check IsNull on SwitchFeeColumn
            ''' when the fee may be unset.
            ''' </summary>
            Public Property SwitchFee() As Decimal
                Get
                    Return CType(Me(Me.tableSwitchGroupCalsavo.SwitchFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSwitchGroupCalsavo.SwitchFeeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Integer count. DBNull throws on reading, and the setter cannot store DBNull.
            ''' </summary>
            Public Property MaxSwitchCount() As Integer
                Get
                    Return CType(Me(Me.tableSwitchGroupCalsavo.MaxSwitchCountColumn),Integer)
                End Get
                Set
                    Me(Me.tableSwitchGroupCalsavo.MaxSwitchCountColumn) = value
                End Set
            End Property

            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableSwitchGroupCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSwitchGroupCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableSwitchGroupCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableSwitchGroupCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class BankAccountCalsavoDataTable
            Inherits TypedTableBase(Of BankAccountCalsavoRow)

            ''' <summary>
            ''' Fourteen column fields. Several names are lowercase (bank, branch, contact1,
            ''' contact2, address, tel, mobile, email), and the matching properties keep that
            ''' spelling.
            ''' </summary>
            Private columnqBankAccount As DataColumn
            Private columnBankAccName As DataColumn
            Private columnbank As DataColumn
            Private columnbranch As DataColumn
            Private columnqCurrCode As DataColumn
            Private columnSwiftBIC As DataColumn
            Private columncontact1 As DataColumn
            Private columncontact2 As DataColumn
            Private columnaddress As DataColumn
            Private columntel As DataColumn
            Private columnmobile As DataColumn
            Private columnemail As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Names the table BankAccountCalsavo and builds its fourteen columns and key inside
            ''' BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "BankAccountCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without building any column.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qBankAccountColumn() As DataColumn
                Get
                    Return Me.columnqBankAccount
                End Get
            End Property

            Public ReadOnly Property BankAccNameColumn() As DataColumn
                Get
                    Return Me.columnBankAccName
                End Get
            End Property

            ''' <summary>
            ''' Column for the lowercase bank cell. Columns("Bank") also finds it, because
            ''' DataColumnCollection falls back to a case-insensitive match when no exact name
            ''' exists.
            ''' </summary>
            Public ReadOnly Property bankColumn() As DataColumn
                Get
                    Return Me.columnbank
                End Get
            End Property

            Public ReadOnly Property branchColumn() As DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property

            Public ReadOnly Property qCurrCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrCode
                End Get
            End Property

            Public ReadOnly Property SwiftBICColumn() As DataColumn
                Get
                    Return Me.columnSwiftBIC
                End Get
            End Property

            Public ReadOnly Property contact1Column() As DataColumn
                Get
                    Return Me.columncontact1
                End Get
            End Property

            Public ReadOnly Property contact2Column() As DataColumn
                Get
                    Return Me.columncontact2
                End Get
            End Property

            Public ReadOnly Property addressColumn() As DataColumn
                Get
                    Return Me.columnaddress
                End Get
            End Property

            Public ReadOnly Property telColumn() As DataColumn
                Get
                    Return Me.columntel
                End Get
            End Property

            Public ReadOnly Property mobileColumn() As DataColumn
                Get
                    Return Me.columnmobile
                End Get
            End Property

            Public ReadOnly Property emailColumn() As DataColumn
                Get
                    Return Me.columnemail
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

            ''' <summary>
            ''' Typed indexer by position in Rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As BankAccountCalsavoRow
                Get
                    Return CType(Me.Rows(index),BankAccountCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone gets the structure and key without rows, and InitVars rebinds all fourteen
            ''' fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As BankAccountCalsavoDataTable = CType(MyBase.Clone,BankAccountCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New BankAccountCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Binds the fourteen fields by name. The names must match InitClass exactly, lowercase
            ''' ones included.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqBankAccount = MyBase.Columns("qBankAccount")
                Me.columnBankAccName = MyBase.Columns("BankAccName")
                Me.columnbank = MyBase.Columns("bank")
                Me.columnbranch = MyBase.Columns("branch")
                Me.columnqCurrCode = MyBase.Columns("qCurrCode")
                Me.columnSwiftBIC = MyBase.Columns("SwiftBIC")
                Me.columncontact1 = MyBase.Columns("contact1")
                Me.columncontact2 = MyBase.Columns("contact2")
                Me.columnaddress = MyBase.Columns("address")
                Me.columntel = MyBase.Columns("tel")
                Me.columnmobile = MyBase.Columns("mobile")
                Me.columnemail = MyBase.Columns("email")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Ordinals run from qBankAccount at 0 to LastKeyInBy at 13. Every column except
            ''' LastKeyInDate is a String.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqBankAccount = MyBase.Columns.Add("qBankAccount", GetType(String))
                Me.columnBankAccName = MyBase.Columns.Add("BankAccName", GetType(String))
                Me.columnbank = MyBase.Columns.Add("bank", GetType(String))
                Me.columnbranch = MyBase.Columns.Add("branch", GetType(String))
                Me.columnqCurrCode = MyBase.Columns.Add("qCurrCode", GetType(String))
                Me.columnSwiftBIC = MyBase.Columns.Add("SwiftBIC", GetType(String))
                Me.columncontact1 = MyBase.Columns.Add("contact1", GetType(String))
                Me.columncontact2 = MyBase.Columns.Add("contact2", GetType(String))
                Me.columnaddress = MyBase.Columns.Add("address", GetType(String))
                Me.columntel = MyBase.Columns.Add("tel", GetType(String))
                Me.columnmobile = MyBase.Columns.Add("mobile", GetType(String))
                Me.columnemail = MyBase.Columns.Add("email", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' Primary key on qBankAccount. While constraints are enforced, a repeated account
                ' code throws ConstraintException, and Rows.Find takes one code.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBankAccount}, true))
                ' Refuses a DBNull account code on add, with NoNullAllowedException.
                Me.columnqBankAccount.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row with all fourteen cells DBNull. The key must be set before
            ''' the row is added.
            ''' </summary>
            Public Function NewBankAccountCalsavoRow() As BankAccountCalsavoRow
                Return CType(Me.NewRow,BankAccountCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New BankAccountCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BankAccountCalsavoRow)
            End Function
        End Class

        Partial Public Class BankAccountCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once and used by all fourteen properties.
            ''' </summary>
            Private tableBankAccountCalsavo As BankAccountCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableBankAccountCalsavo = CType(Me.Table,BankAccountCalsavoDataTable)
            End Sub

            ''' <summary>
            ''' Key read as a String. A value already held by another row is refused with
            ''' ConstraintException while constraints are enforced.
            ''' </summary>
            Public Property qBankAccount() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.qBankAccountColumn),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.qBankAccountColumn) = value
                End Set
            End Property

            Public Property BankAccName() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.BankAccNameColumn),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.BankAccNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Lowercase property over the bank column. A DBNull cell throws InvalidCastException
            ''' on reading, as with the other String getters.
            ''' </summary>
            Public Property bank() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.bankColumn),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.bankColumn) = value
                End Set
            End Property

            Public Property branch() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.branchColumn),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.branchColumn) = value
                End Set
            End Property

            Public Property qCurrCode() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.qCurrCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.qCurrCodeColumn) = value
                End Set
            End Property

            Public Property SwiftBIC() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.SwiftBICColumn),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.SwiftBICColumn) = value
                End Set
            End Property

            Public Property contact1() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.contact1Column),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.contact1Column) = value
                End Set
            End Property

            Public Property contact2() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.contact2Column),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.contact2Column) = value
                End Set
            End Property

            Public Property address() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.addressColumn),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.addressColumn) = value
                End Set
            End Property

            Public Property tel() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.telColumn),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.telColumn) = value
                End Set
            End Property

            Public Property mobile() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.mobileColumn),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.mobileColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' String getter over email. The value is stored as given; this code does no format
            ''' check.
            ''' </summary>
            Public Property email() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.emailColumn),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.emailColumn) = value
                End Set
            End Property

            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableBankAccountCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableBankAccountCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class AccountBeneficialCalsavoDataTable
            Inherits TypedTableBase(Of AccountBeneficialCalsavoRow)

            ''' <summary>
            ''' Only two of the table's four columns have fields here. qAccountCode and
            ''' BeneficialFlag are reached by name, for example row("BeneficialFlag").
            ''' </summary>
            Private columnqClientCode As DataColumn
            Private columnRelationship As DataColumn

            ''' <summary>
            ''' Names the table AccountBeneficialCalsavo and adds its four columns in InitClass
            ''' within BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AccountBeneficialCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without adding the four columns.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qClientCodeColumn() As DataColumn
                Get
                    Return Me.columnqClientCode
                End Get
            End Property

            Public ReadOnly Property RelationshipColumn() As DataColumn
                Get
                    Return Me.columnRelationship
                End Get
            End Property

            ''' <summary>
            ''' Row count taken from Rows. Rows marked Deleted stay in Rows until AcceptChanges, so
            ''' three rows with one deleted still give 3, and 2 after AcceptChanges.
            ''' </summary>
            <Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Typed indexer over the same Rows that Count measures.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AccountBeneficialCalsavoRow
                Get
                    Return CType(Me.Rows(index),AccountBeneficialCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone gets all four columns without rows. InitVars rebinds only the two fields;
            ''' the other two columns are still reached by name.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AccountBeneficialCalsavoDataTable = CType(MyBase.Clone,AccountBeneficialCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AccountBeneficialCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Binds only qClientCode and Relationship. qAccountCode and BeneficialFlag have no
            ''' fields, so nothing here rebinds them.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqClientCode = MyBase.Columns("qClientCode")
                Me.columnRelationship = MyBase.Columns("Relationship")
            End Sub

            ''' <summary>
            ''' Ordinals: qClientCode 0, Relationship 1, qAccountCode 2, BeneficialFlag 3. No key is
            ''' declared, so duplicate pairs of client and account are accepted.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqClientCode = MyBase.Columns.Add("qClientCode", GetType(String))
                Me.columnRelationship = MyBase.Columns.Add("Relationship", GetType(String))
                ' Added without keeping the DataColumn. Code uses the name qAccountCode or ordinal
                ' 2.
                MyBase.Columns.Add("qAccountCode", GetType(String))
                ' BeneficialFlag is an Integer column at ordinal 3, read by name. It starts as
                ' DBNull in a new row.
                MyBase.Columns.Add("BeneficialFlag", GetType(Integer))
            End Sub

            ''' <summary>
            ''' Returns a detached row whose four cells are DBNull until set.
            ''' </summary>
            Public Function NewAccountBeneficialCalsavoRow() As AccountBeneficialCalsavoRow
                Return CType(Me.NewRow,AccountBeneficialCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AccountBeneficialCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AccountBeneficialCalsavoRow)
            End Function
        End Class

        Partial Public Class AccountBeneficialCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once for the two typed properties.
            ''' </summary>
            Private tableAccountBeneficialCalsavo As AccountBeneficialCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAccountBeneficialCalsavo = CType(Me.Table,AccountBeneficialCalsavoDataTable)
            End Sub

            ''' <summary>
            ''' Reads qClientCode as a String. DBNull throws InvalidCastException, so check IsNull
            ''' when the cell may be empty.
            ''' </summary>
            Public Property qClientCode() As String
                Get
                    Return CType(Me(Me.tableAccountBeneficialCalsavo.qClientCodeColumn),String)
                End Get
                Set
                    Me(Me.tableAccountBeneficialCalsavo.qClientCodeColumn) = value
                End Set
            End Property

            Public Property Relationship() As String
                Get
                    Return CType(Me(Me.tableAccountBeneficialCalsavo.RelationshipColumn),String)
                End Get
                Set
                    Me(Me.tableAccountBeneficialCalsavo.RelationshipColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class sp_AccountbyFundProcessDataTable
            Inherits TypedTableBase(Of sp_AccountbyFundProcessRow)

            ''' <summary>
            ''' Sets only the table name. With no BeginInit, InitClass or EndInit here, the new
            ''' table has no columns until something adds them.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_AccountbyFundProcess"
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table. With no columns of its own, this table takes
            ''' whatever layout those settings and later fills give it.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer by position, which throws IndexOutOfRangeException on an empty table.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_AccountbyFundProcessRow
                Get
                    Return CType(Me.Rows(index),sp_AccountbyFundProcessRow)
                End Get
            End Property

            ''' <summary>
            ''' Has nothing to bind, because this table keeps no column fields.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Called by DataTable for each new row, so filled rows are sp_AccountbyFundProcessRow
            ''' instances even though they have no typed properties.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_AccountbyFundProcessRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_AccountbyFundProcessRow)
            End Function
        End Class

        Partial Public Class sp_AccountbyFundProcessRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once. The row has no typed column properties, so cells are
            ''' read by name or ordinal.
            ''' </summary>
            Private tablesp_AccountbyFundProcess As sp_AccountbyFundProcessDataTable

            ''' <summary>
            ''' Built only by DataTable's row creation. The cast fails for a builder from another
            ''' table type.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_AccountbyFundProcess = CType(Me.Table,sp_AccountbyFundProcessDataTable)
            End Sub
        End Class

        Partial Public Class v_AccountClientDataTable
            Inherits TypedTableBase(Of v_AccountClientRow)

            ''' <summary>
            ''' Two column fields for the nine columns InitClass adds. The other seven columns are
            ''' reached by name.
            ''' </summary>
            Private columnBankAccountNo As DataColumn
            Private columnAccountCode As DataColumn

            ''' <summary>
            ''' Names the table v_AccountClient and adds its nine columns in InitClass within
            ''' BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "v_AccountClient"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without adding any columns.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Column for BankAccountNo, which sits at ordinal 0.
            ''' </summary>
            Public ReadOnly Property BankAccountNoColumn() As DataColumn
                Get
                    Return Me.columnBankAccountNo
                End Get
            End Property

            ''' <summary>
            ''' Typed indexer by position in Rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As v_AccountClientRow
                Get
                    Return CType(Me.Rows(index),v_AccountClientRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone copies all nine columns without rows. InitVars rebinds only the two
            ''' fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As v_AccountClientDataTable = CType(MyBase.Clone,v_AccountClientDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New v_AccountClientDataTable()
            End Function

            ''' <summary>
            ''' Binds BankAccountNo and AccountCode by name. The seven other columns are reached by
            ''' name wherever they are used.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnBankAccountNo = MyBase.Columns("BankAccountNo")
                Me.columnAccountCode = MyBase.Columns("AccountCode")
            End Sub

            ''' <summary>
            ''' Ordinals: BankAccountNo 0, AccountCode 1, then AccName 2 through MailingAddress 8.
            ''' No key is declared, so one account can appear in several rows.
            ''' </summary>
            Private Sub InitClass()
                Me.columnBankAccountNo = MyBase.Columns.Add("BankAccountNo", GetType(String))
                Me.columnAccountCode = MyBase.Columns.Add("AccountCode", GetType(String))
                ' The account's and client's names and contacts, as the listing's client level shows them.
                MyBase.Columns.Add("AccName", GetType(String))
                MyBase.Columns.Add("Surname", GetType(String))
                MyBase.Columns.Add("Firstname", GetType(String))
                MyBase.Columns.Add("OtherName", GetType(String))
                MyBase.Columns.Add("Mobile", GetType(String))
                MyBase.Columns.Add("Email", GetType(String))
                MyBase.Columns.Add("MailingAddress", GetType(String))
            End Sub

            ''' <summary>
            ''' Returns a detached row whose nine cells start as DBNull.
            ''' </summary>
            Public Function Newv_AccountClientRow() As v_AccountClientRow
                Return CType(Me.NewRow,v_AccountClientRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_AccountClientRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_AccountClientRow)
            End Function
        End Class

        Partial Public Class v_AccountClientRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once. The row has no typed properties, so cells are read
            ''' by name.
            ''' </summary>
            Private tablev_AccountClient As v_AccountClientDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablev_AccountClient = CType(Me.Table,v_AccountClientDataTable)
            End Sub
        End Class

        Partial Public Class FundClassCalsavoDataTable
            Inherits TypedTableBase(Of FundClassCalsavoRow)

            ''' <summary>
            ''' Four column fields. qFundClassCode is the key column.
            ''' </summary>
            Private columnqFundClassCode As DataColumn
            Private columnFundClassDesc As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Names the table FundClassCalsavo and builds its columns and key inside BeginInit and
            ''' EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundClassCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without building any column.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qFundClassCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundClassCode
                End Get
            End Property

            Public ReadOnly Property FundClassDescColumn() As DataColumn
                Get
                    Return Me.columnFundClassDesc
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

            ''' <summary>
            ''' Typed indexer by position. It throws IndexOutOfRangeException past the last row.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As FundClassCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundClassCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone gets the columns and key without rows, and InitVars rebinds the four
            ''' fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As FundClassCalsavoDataTable = CType(MyBase.Clone,FundClassCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New FundClassCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Binds the four fields by column name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqFundClassCode = MyBase.Columns("qFundClassCode")
                Me.columnFundClassDesc = MyBase.Columns("FundClassDesc")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Ordinals: qFundClassCode 0, FundClassDesc 1, LastKeyInDate 2, LastKeyInBy 3.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqFundClassCode = MyBase.Columns.Add("qFundClassCode", GetType(String))
                Me.columnFundClassDesc = MyBase.Columns.Add("FundClassDesc", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' Primary key on qFundClassCode. While constraints are enforced, a duplicate class
                ' code throws ConstraintException, and Find("C1") returns the row with that code
                ' or Nothing.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundClassCode}, true))
                ' A DBNull class code is refused when the row is added.
                Me.columnqFundClassCode.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Detached row. Set qFundClassCode before adding it.
            ''' </summary>
            Public Function NewFundClassCalsavoRow() As FundClassCalsavoRow
                Return CType(Me.NewRow,FundClassCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FundClassCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FundClassCalsavoRow)
            End Function
        End Class

        Partial Public Class FundClassCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once and used by the four properties.
            ''' </summary>
            Private tableFundClassCalsavo As FundClassCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundClassCalsavo = CType(Me.Table,FundClassCalsavoDataTable)
            End Sub

            ''' <summary>
            ''' Key read as a String. Only a detached row can hold DBNull here, and reading that
            ''' throws InvalidCastException.
            ''' </summary>
            Public Property qFundClassCode() As String
                Get
                    Return CType(Me(Me.tableFundClassCalsavo.qFundClassCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFundClassCalsavo.qFundClassCodeColumn) = value
                End Set
            End Property

            Public Property FundClassDesc() As String
                Get
                    Return CType(Me(Me.tableFundClassCalsavo.FundClassDescColumn),String)
                End Get
                Set
                    Me(Me.tableFundClassCalsavo.FundClassDescColumn) = value
                End Set
            End Property

            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableFundClassCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFundClassCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableFundClassCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFundClassCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class sp_UpdateAccountDormantStatusDataTable
            Inherits TypedTableBase(Of sp_UpdateAccountDormantStatusRow)

            ''' <summary>
            ''' Sets only the table name. The table starts with no columns, because nothing here
            ''' builds any.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_UpdateAccountDormantStatus"
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table and adds no columns.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer by position, which throws IndexOutOfRangeException on an empty table.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_UpdateAccountDormantStatusRow
                Get
                    Return CType(Me.Rows(index),sp_UpdateAccountDormantStatusRow)
                End Get
            End Property

            ''' <summary>
            ''' No column fields exist, so there is nothing to rebind.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Makes every row DataTable creates for this table an
            ''' sp_UpdateAccountDormantStatusRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_UpdateAccountDormantStatusRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_UpdateAccountDormantStatusRow)
            End Function
        End Class

        Partial Public Class sp_UpdateAccountDormantStatusRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once. Cells are read by name or ordinal.
            ''' </summary>
            Private tablesp_UpdateAccountDormantStatus As sp_UpdateAccountDormantStatusDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_UpdateAccountDormantStatus = CType(Me.Table,sp_UpdateAccountDormantStatusDataTable)
            End Sub
        End Class

        Partial Public Class FundComCategoryCalsavoDataTable
            Inherits TypedTableBase(Of FundComCategoryCalsavoRow)

            ''' <summary>
            ''' Four column fields. qFundComCategory is the key column.
            ''' </summary>
            Private columnqFundComCategory As DataColumn
            Private columnDescription As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Names the table FundComCategoryCalsavo and builds its columns and key inside
            ''' BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundComCategoryCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without building the columns.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qFundComCategoryColumn() As DataColumn
                Get
                    Return Me.columnqFundComCategory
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

            ''' <summary>
            ''' Typed indexer by position in Rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As FundComCategoryCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundComCategoryCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone gets the structure and key without rows, and InitVars rebinds the four
            ''' fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As FundComCategoryCalsavoDataTable = CType(MyBase.Clone,FundComCategoryCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New FundComCategoryCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Binds the four fields by column name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqFundComCategory = MyBase.Columns("qFundComCategory")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Ordinals: qFundComCategory 0, Description 1, LastKeyInDate 2, LastKeyInBy 3.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqFundComCategory = MyBase.Columns.Add("qFundComCategory", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' Primary key on qFundComCategory. While constraints are enforced, a repeated
                ' category throws ConstraintException on add.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundComCategory}, true))
                ' Refuses a DBNull category when the row is added.
                Me.columnqFundComCategory.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Detached row with every cell DBNull. The key must be set before the row is added.
            ''' </summary>
            Public Function NewFundComCategoryCalsavoRow() As FundComCategoryCalsavoRow
                Return CType(Me.NewRow,FundComCategoryCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FundComCategoryCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FundComCategoryCalsavoRow)
            End Function
        End Class

        Partial Public Class FundComCategoryCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once and used by the four properties.
            ''' </summary>
            Private tableFundComCategoryCalsavo As FundComCategoryCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundComCategoryCalsavo = CType(Me.Table,FundComCategoryCalsavoDataTable)
            End Sub

            ''' <summary>
            ''' Key read as a String. Reassigning it to a code another row holds throws
            ''' ConstraintException while constraints are enforced.
            ''' </summary>
            Public Property qFundComCategory() As String
                Get
                    Return CType(Me(Me.tableFundComCategoryCalsavo.qFundComCategoryColumn),String)
                End Get
                Set
                    Me(Me.tableFundComCategoryCalsavo.qFundComCategoryColumn) = value
                End Set
            End Property

            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableFundComCategoryCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableFundComCategoryCalsavo.DescriptionColumn) = value
                End Set
            End Property

            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableFundComCategoryCalsavo.LastKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFundComCategoryCalsavo.LastKeyInDateColumn) = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me(Me.tableFundComCategoryCalsavo.LastKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFundComCategoryCalsavo.LastKeyInByColumn) = value
                End Set
            End Property
        End Class

        Partial Public Class sp_EOMAccountbyFundProcessDataTable
            Inherits TypedTableBase(Of sp_EOMAccountbyFundProcessRow)

            ''' <summary>
            ''' Sets only the table name. The table has no columns until something adds them.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_EOMAccountbyFundProcess"
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without adding columns.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer by position, which throws IndexOutOfRangeException on an empty table.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_EOMAccountbyFundProcessRow
                Get
                    Return CType(Me.Rows(index),sp_EOMAccountbyFundProcessRow)
                End Get
            End Property

            ''' <summary>
            ''' No column fields exist, so there is nothing to bind.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Makes every row this table creates an sp_EOMAccountbyFundProcessRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_EOMAccountbyFundProcessRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_EOMAccountbyFundProcessRow)
            End Function
        End Class

        Partial Public Class sp_EOMAccountbyFundProcessRow
            Inherits DataRow

            Private tablesp_EOMAccountbyFundProcess As sp_EOMAccountbyFundProcessDataTable

            ''' <summary>
            ''' Typed owner table, cached once. The row has no typed properties, so cells are read
            ''' by name.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_EOMAccountbyFundProcess = CType(Me.Table,sp_EOMAccountbyFundProcessDataTable)
            End Sub
        End Class

        Partial Public Class AccountByFundHstDataTable
            Inherits TypedTableBase(Of AccountByFundHstRow)

            ''' <summary>
            ''' The single column field. qFundCode is the only column InitClass adds.
            ''' </summary>
            Private columnqFundCode As DataColumn

            ''' <summary>
            ''' Names the table AccountByFundHst and adds its one column inside BeginInit and
            ''' EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AccountByFundHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without adding qFundCode.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property

            ''' <summary>
            ''' Typed indexer by position in Rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AccountByFundHstRow
                Get
                    Return CType(Me.Rows(index),AccountByFundHstRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone gets qFundCode without rows, and InitVars rebinds the field.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AccountByFundHstDataTable = CType(MyBase.Clone,AccountByFundHstDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New AccountByFundHstDataTable()
            End Function

            ''' <summary>
            ''' A single lookup by name. It leaves the field Nothing if the table lacks qFundCode.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
            End Sub

            ''' <summary>
            ''' One String column with no key or null rule, so repeated or DBNull fund codes are
            ''' accepted.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqFundCode = MyBase.Columns.Add("qFundCode", GetType(String))
            End Sub

            ''' <summary>
            ''' Detached row whose qFundCode starts as DBNull.
            ''' </summary>
            Public Function NewAccountByFundHstRow() As AccountByFundHstRow
                Return CType(Me.NewRow,AccountByFundHstRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AccountByFundHstRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AccountByFundHstRow)
            End Function
        End Class

        Partial Public Class AccountByFundHstRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once. The row has no typed properties, so qFundCode is
            ''' read by name.
            ''' </summary>
            Private tableAccountByFundHst As AccountByFundHstDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAccountByFundHst = CType(Me.Table,AccountByFundHstDataTable)
            End Sub
        End Class

        Partial Public Class FundGrpCalsavoDataTable
            Inherits TypedTableBase(Of FundGrpCalsavoRow)

            ''' <summary>
            ''' Sets only the table name, leaving the table without columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundGrpCalsavo"
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without adding columns.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed indexer by position in Rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As FundGrpCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundGrpCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' No fields exist, so there is nothing to bind.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Makes every row DataTable creates here a FundGrpCalsavoRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FundGrpCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FundGrpCalsavoRow)
            End Function
        End Class

        Partial Public Class FundGrpCalsavoRow
            Inherits DataRow

            Private tableFundGrpCalsavo As FundGrpCalsavoDataTable

            ''' <summary>
            ''' Only DataTable's row creation supplies the builder. The cast fails for another table
            ''' type.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundGrpCalsavo = CType(Me.Table,FundGrpCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class FundGrpAssignCalsavoDataTable
            Inherits TypedTableBase(Of FundGrpAssignCalsavoRow)

            ''' <summary>
            ''' Four column fields. qFundCode and qFundGrpCode together form the key.
            ''' </summary>
            Private columnqFundCode As DataColumn
            Private columnqFundGrpCode As DataColumn
            Private columnKeyInDate As DataColumn
            Private columnKeyInBy As DataColumn

            ''' <summary>
            ''' Names the table FundGrpAssignCalsavo and builds its columns and composite key inside
            ''' BeginInit and EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundGrpAssignCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table without creating the columns or the key.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property

            Public ReadOnly Property qFundGrpCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundGrpCode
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

            ''' <summary>
            ''' Typed indexer by position. Positions follow Rows, not the key.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As FundGrpAssignCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundGrpAssignCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone keeps the columns and the two-column key without rows, and InitVars
            ''' rebinds the four fields.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As FundGrpAssignCalsavoDataTable = CType(MyBase.Clone,FundGrpAssignCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            Protected Overrides Function CreateInstance() As DataTable
                Return New FundGrpAssignCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Binds the four fields by column name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub

            ''' <summary>
            ''' Ordinals: qFundCode 0, qFundGrpCode 1, KeyInDate 2, KeyInBy 3. The key below lists
            ''' the group column before the fund column, the reverse of the ordinal order.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqFundCode = MyBase.Columns.Add("qFundCode", GetType(String))
                Me.columnqFundGrpCode = MyBase.Columns.Add("qFundGrpCode", GetType(String))
                Me.columnKeyInDate = MyBase.Columns.Add("KeyInDate", GetType(Date))
                Me.columnKeyInBy = MyBase.Columns.Add("KeyInBy", GetType(String))
                ' Composite primary key on group then fund. A fund may sit in several groups, so
                ' ("G1", "F1") and ("G2", "F1") both fit, but a second ("G1", "F1") throws
                ' ConstraintException while constraints are enforced. Rows.Find(New Object()
                ' {"G1", "F1"}) follows the same order.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundGrpCode, Me.columnqFundCode}, true))
                ' Both parts of the key refuse DBNull. A row missing either code throws
                ' NoNullAllowedException when it is added.
                Me.columnqFundGrpCode.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Detached row. Both key codes must be set before it is added.
            ''' </summary>
            Public Function NewFundGrpAssignCalsavoRow() As FundGrpAssignCalsavoRow
                Return CType(Me.NewRow,FundGrpAssignCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FundGrpAssignCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FundGrpAssignCalsavoRow)
            End Function
        End Class

        Partial Public Class FundGrpAssignCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed owner table, cached once and used by the four properties.
            ''' </summary>
            Private tableFundGrpAssignCalsavo As FundGrpAssignCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundGrpAssignCalsavo = CType(Me.Table,FundGrpAssignCalsavoDataTable)
            End Sub

            ''' <summary>
            ''' Fund part of the key, read as a String. Changing it so the pair repeats another
            ''' row's pair throws ConstraintException while constraints are enforced.
            ''' </summary>
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableFundGrpAssignCalsavo.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFundGrpAssignCalsavo.qFundCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Group part of the key. The same pairing rule applies as for qFundCode.
            ''' </summary>
            Public Property qFundGrpCode() As String
                Get
                    Return CType(Me(Me.tableFundGrpAssignCalsavo.qFundGrpCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFundGrpAssignCalsavo.qFundGrpCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' KeyInDate is a Date. Reading DBNull throws, and the setter can only store a real
            ''' date.
            ''' </summary>
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableFundGrpAssignCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFundGrpAssignCalsavo.KeyInDateColumn) = value
                End Set
            End Property

            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableFundGrpAssignCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFundGrpAssignCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
    End Class
End Namespace
