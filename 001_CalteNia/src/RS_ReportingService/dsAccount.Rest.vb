' Rest of the generated typed dataset dsAccount (namespace RS_ReportingService): the tables, rows and
' members that its other pieces refer to but no piece declares. Columns as the pieces and their
' callers use them.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Xml.Schema

Namespace RS_ReportingService

    Partial Public Class dsAccount


        ''' <summary>
        ''' Builds the dataset's schema by creating each typed table and adding it to Tables. The
        ''' order of the Add calls fixes each table's index: FundCalsavo is Tables(0), ClientCalsavo
        ''' is Tables(1), and so on, up to AccountByFundHst at Tables(17). Any code that reaches a
        ''' table by position depends on this order.
        ''' </summary>
        Private Sub InitClass()
            Me.DataSetName = "dsAccount"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/dsAccount.xsd"
            ' With constraints enforced, each unique key and non-null rule below is checked as
            ' soon as a row is added or changed. For example, adding a second AccountCATCalsavo
            ' row whose AccountCAT repeats an existing value throws at once, rather than when
            ' EnforceConstraints is later switched on.
            Me.EnforceConstraints = true
            ' IncludeSchema makes serialization write the full table and column schema alongside
            ' the data. A receiver can then rebuild the typed structure without relying on its own
            ' copy of the schema.
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            ' Each table field is assigned before its table is added to Tables. This keeps the
            ' typed field and the collection entry pointing at the same instance.
            Me.tableFundCalsavo = New FundCalsavoDataTable()
            MyBase.Tables.Add(Me.tableFundCalsavo)
            Me.tableClientCalsavo = New ClientCalsavoDataTable()
            MyBase.Tables.Add(Me.tableClientCalsavo)
            Me.tablesp_AccountbyFundProcess = New sp_AccountbyFundProcessDataTable()
            MyBase.Tables.Add(Me.tablesp_AccountbyFundProcess)
            Me.tableFundCalsavoAltFundCode = New FundCalsavoAltFundCodeDataTable()
            MyBase.Tables.Add(Me.tableFundCalsavoAltFundCode)
            Me.tableClientView = New ClientViewDataTable()
            MyBase.Tables.Add(Me.tableClientView)
            Me.tablev_AccountbyFundHstbyHistoryDate = New v_AccountbyFundHstbyHistoryDateDataTable()
            MyBase.Tables.Add(Me.tablev_AccountbyFundHstbyHistoryDate)
            Me.tablev_AccountClient = New v_AccountClientDataTable()
            MyBase.Tables.Add(Me.tablev_AccountClient)
            Me.tableAccountBeneficialCalsavo = New AccountBeneficialCalsavoDataTable()
            MyBase.Tables.Add(Me.tableAccountBeneficialCalsavo)
            Me.tableAccountCATCalsavo = New AccountCATCalsavoDataTable()
            MyBase.Tables.Add(Me.tableAccountCATCalsavo)
            Me.tableAccountCalsavo = New AccountCalsavoDataTable()
            MyBase.Tables.Add(Me.tableAccountCalsavo)
            Me.tableBankAccountCalsavo = New BankAccountCalsavoDataTable()
            MyBase.Tables.Add(Me.tableBankAccountCalsavo)
            Me.tableJalraNexype = New JalraNexypeDataTable()
            MyBase.Tables.Add(Me.tableJalraNexype)
            Me.tableFundClassCalsavo = New FundClassCalsavoDataTable()
            MyBase.Tables.Add(Me.tableFundClassCalsavo)
            Me.tableFundComCategoryCalsavo = New FundComCategoryCalsavoDataTable()
            MyBase.Tables.Add(Me.tableFundComCategoryCalsavo)
            Me.tableFundStructureCalsavo = New FundStructureCalsavoDataTable()
            MyBase.Tables.Add(Me.tableFundStructureCalsavo)
            Me.tableFundTypeCalsavo = New FundTypeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableFundTypeCalsavo)
            Me.tableTrailerComTypeCalsavo = New TrailerComTypeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableTrailerComTypeCalsavo)
            ' The last table added, so it sits at index 17 of Tables.
            Me.tableAccountByFundHst = New AccountByFundHstDataTable()
            MyBase.Tables.Add(Me.tableAccountByFundHst)
        End Sub

        ''' <summary>
        ''' Handler for changes to the dataset's table collection. Only removals matter: a removed
        ''' table would leave a stale typed field, so InitVars re-reads the references. Additions
        ''' and refreshes pass through with no action.
        ''' </summary>
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
            ' CollectionChangeAction also has Add and Refresh; those are deliberately ignored
            ' here.
            If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub

        ''' <summary>
        ''' Produces the XML schema type that stands for this dataset when it appears inside another
        ''' schema, for example a web service description. The returned complex type holds only a
        ''' sequence with one wildcard element limited to the dataset's namespace. The real table
        ''' definitions go into the supplied schema set instead.
        ''' </summary>
        Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' A throwaway instance is created only so its namespace and serializable schema can be
            ' read; it is never returned.
            Dim ds As dsAccount = New dsAccount()
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The wildcard accepts any element from the dataset's namespace. The full structure is
            ' described by the schema added to xs, not by this type.
            Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            ' GetSchemaSerializable returns the complete schema for all tables and constraints
            ' built in InitClass.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The namespace check keeps repeated calls with the same schema set from adding the
            ' dataset schema twice. The first call adds it; a second call finds the target
            ' namespace and only returns a new wrapper type.
            If Not xs.Contains(dsSchema.TargetNamespace) Then
                xs.Add(dsSchema)
            End If
            Return type
        End Function

        ''' <summary>
        ''' Signature for the typed FundCalsavo row events. Handlers receive the table as sender and
        ''' a FundCalsavoRowChangeEvent carrying the already-cast row and its action.
        ''' </summary>
        Public Delegate Sub FundCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FundCalsavoRowChangeEvent)

        ''' <summary>
        ''' Signature for the typed ClientCalsavo row events; it has the same shape as the
        ''' FundCalsavo handler but uses the ClientCalsavo row and event types.
        ''' </summary>
        Public Delegate Sub ClientCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientCalsavoRowChangeEvent)

        Partial Public Class FundCalsavoDataTable

            ''' <summary>
            ''' Each private field caches the DataColumn whose name follows the "column" prefix, so
            ''' typed code can reach a column without a string lookup per access. A field stays
            ''' Nothing until something assigns the matching column to it.
            ''' </summary>
            Private columnqFundCode As DataColumn
            Private columnFundName As DataColumn
            Private columnFundCurrency As DataColumn
            Private columnAltFundCode As DataColumn
            Private columnStartDate As DataColumn
            Private columnStatus As DataColumn
            Private columnMaxUnits As DataColumn
            Private columnManagerFee As DataColumn
            Private columnSwitchFlag As DataColumn
            Private columnqFundComCategory As DataColumn
            Private columnqTrailerComType As DataColumn
            Private columnPriceRounding As DataColumn
            Private columnFeederManager As DataColumn
            Private columnFeederCom As DataColumn
            Private columnFeederTrailerRate As DataColumn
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
            Private columnMinInvestment As DataColumn
            Private columnMinAccBalance As DataColumn
            Private columnInitialOfferPeriod As DataColumn
            Private columnMaturityDate As DataColumn
            Private columnFinancialYearEnd As DataColumn
            Private columnDistributionPolicy As DataColumn
            Private columnInvestmentPolicy As DataColumn
            Private columnTrailerRate1 As DataColumn
            Private columnTrailerRate2 As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnLastKeyInDate As DataColumn

            ''' <summary>
            ''' Normal construction path: it names the table and then builds its columns inside a
            ''' BeginInit/EndInit pair. Schema work done during initialization is therefore finished
            ''' as one batch when EndInit runs.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundCalsavo"
                ' BeginInit must come before InitClass, and EndInit after it; swapping them would
                ' apply each column and constraint change on its own.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Construction path that takes an existing DataTable and does not call InitClass. No
            ''' columns are created here, so the column fields keep whatever values later code gives
            ''' them.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' NewRow returns a detached row typed as FundCalsavoRow, because NewRowFromBuilder
            ''' below builds every row. The row joins the table only when it is added to Rows.
            ''' </summary>
            Public Function NewFundCalsavoRow() As FundCalsavoRow
                Return CType(Me.NewRow,FundCalsavoRow)
            End Function

            ''' <summary>
            ''' DataTable calls this whenever it needs a new row object, which is what makes every
            ''' row of this table a FundCalsavoRow. The casts in NewFundCalsavoRow and in the event
            ''' overrides rely on this.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FundCalsavoRow(builder)
            End Function

            ''' <summary>
            ''' Tells the base DataTable which row class to use when it allocates row arrays, so
            ''' those arrays hold FundCalsavoRow.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FundCalsavoRow)
            End Function

            ''' <summary>
            ''' The base handler runs first so the standard RowChanged event fires before the typed
            ''' one. The typed event is raised after the change has been applied.
            ''' </summary>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The handler check avoids building a FundCalsavoRowChangeEvent when nobody is
                ' listening; with no subscribers, only the base event runs.
                If (Not (Me.FundCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowChanged(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before a change is committed. An exception thrown from a RowChanging handler
            ''' aborts the change, so subscribers can use this typed event to reject a row edit.
            ''' </summary>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FundCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowChanging(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Fires after a row has been marked deleted. e.Action is Delete, and the row's values
            ''' are still readable only through its original version.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FundCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowDeleted(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Fires before the delete; a handler that throws here stops the row from being
            ''' deleted.
            ''' </summary>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FundCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FundCalsavoRowDeleting(Me, New FundCalsavoRowChangeEvent(CType(e.Row,FundCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, so no pending delete is
            ''' left for a later database update. Use row.Delete instead when the removal must be
            ''' sent back as a deletion.
            ''' </summary>
            Public Sub RemoveFundCalsavoRow(ByVal row As FundCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
        End Class

        Partial Public Class FundCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Typed reference to the owning table, captured once when the row is built.
            ''' </summary>
            Private tableFundCalsavo As FundCalsavoDataTable

            ''' <summary>
            ''' Called only through NewRowFromBuilder. The cast of Me.Table succeeds because that
            ''' builder belongs to a FundCalsavoDataTable.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundCalsavo = CType(Me.Table,FundCalsavoDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Event data for the typed FundCalsavo row events. It is read-only after construction and
        ''' pairs the affected row with the DataRowAction reported by the base event.
        ''' </summary>
        Public Class FundCalsavoRowChangeEvent
            Inherits Global.System.EventArgs

            ''' <summary>
            ''' Row and action are fixed in the constructor; no member changes them afterwards.
            ''' </summary>
            Private eventRow As FundCalsavoRow
            Private eventAction As DataRowAction

            ''' <summary>
            ''' Takes the row already cast to FundCalsavoRow by the raising table, so handlers need
            ''' no cast of their own.
            ''' </summary>
            Public Sub New(ByVal row As FundCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            ''' <summary>
            ''' The same row instance that was changed or deleted; after a delete, its current
            ''' values can no longer be read.
            ''' </summary>
            Public ReadOnly Property Row() As FundCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            ''' <summary>
            ''' For example, Add for a newly added row, Change for an edit, or Delete for a removal.
            ''' </summary>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        Partial Public Class ClientCalsavoDataTable

            ''' <summary>
            ''' Cached column references for the ClientCalsavo table, following the same naming rule
            ''' as the other tables. Each stays Nothing until the matching column is assigned to it.
            ''' </summary>
            Private columnqClientCode As DataColumn
            Private columnqJalraNexype As DataColumn
            Private columnSalutation As DataColumn
            Private columnSurname As DataColumn
            Private columnFirstname As DataColumn
            Private columnOtherName As DataColumn
            Private columnGender As DataColumn
            Private columnMaritalStatus As DataColumn
            Private columnRace As DataColumn
            Private columnNationality As DataColumn
            Private columnDateOfBirth As DataColumn
            Private columnReligion As DataColumn
            Private columnAnnualIncome As DataColumn
            Private columnSourceOfIncome As DataColumn
            Private columnICNumber As DataColumn
            Private columnOccupation As DataColumn
            Private columnTel As DataColumn
            Private columnMobile As DataColumn
            Private columnEmail As DataColumn
            Private columnAddress As DataColumn
            Private columnPostCode As DataColumn
            Private columnCity As DataColumn
            Private columnState As DataColumn
            Private columnCountry As DataColumn
            Private columnMailingAddress As DataColumn
            Private columnMPostCode As DataColumn
            Private columnMCity As DataColumn
            Private columnMState As DataColumn
            Private columnMCountry As DataColumn
            Private columnPassword As DataColumn
            Private columnSignature As DataColumn
            Private columnSecondIdentifierID As DataColumn
            Private columnSecondIdentifierMaturityDT As DataColumn
            Private columnComRegNo As DataColumn
            Private columnCorporateName As DataColumn
            Private columnNatureOfBusiness As DataColumn
            Private columnDepartment As DataColumn
            Private columnInceptionDate As DataColumn
            Private columnCorporateStatus As DataColumn
            Private columnCorporateIncomeSource As DataColumn
            Private columnIncomeTaxNumber As DataColumn
            Private columnClientStatus As DataColumn
            Private columnAutoEmail As DataColumn
            Private columnqEmailSettingID As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastApprovedBy As DataColumn
            Private columnLastApprovedDate As DataColumn

            ''' <summary>
            ''' Builds the ClientCalsavo columns through InitClass inside BeginInit/EndInit, so the
            ''' schema is complete before the constructor returns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "ClientCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Takes an existing DataTable and does not run InitClass, so this path creates no
            ''' columns of its own.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Raises the typed changing event after the base one, and only when a handler is
            ''' attached. A handler that throws cancels the pending change.
            ''' </summary>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ClientCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent ClientCalsavoRowChanging(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Fires once the row is marked deleted; the typed args carry the row and the Delete
            ''' action.
            ''' </summary>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ClientCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ClientCalsavoRowDeleted(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Fires before the delete takes effect; throwing from a handler stops it.
            ''' </summary>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ClientCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ClientCalsavoRowDeleting(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Detaches the row from Rows immediately instead of marking it deleted, so a later
            ''' update to the database does not see it as a deletion.
            ''' </summary>
            Public Sub RemoveClientCalsavoRow(ByVal row As ClientCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
        End Class

        Partial Public Class ClientCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Owning table, cast once from Me.Table when the row is constructed.
            ''' </summary>
            Private tableClientCalsavo As ClientCalsavoDataTable

            ''' <summary>
            ''' Only reached through the table's row builder; the builder ties the row to that table
            ''' for its whole life.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableClientCalsavo = CType(Me.Table,ClientCalsavoDataTable)
            End Sub
        End Class

        ''' <summary>
        ''' Read-only event data for ClientCalsavo row events, holding the typed row and its
        ''' DataRowAction.
        ''' </summary>
        Public Class ClientCalsavoRowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As ClientCalsavoRow
            Private eventAction As DataRowAction

            ''' <summary>
            ''' The row arrives already cast by the raising table; the action is copied unchanged
            ''' from the base event arguments.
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

            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        Partial Public Class sp_AccountbyFundProcessDataTable
            Inherits TypedTableBase(Of sp_AccountbyFundProcessRow)

            ''' <summary>
            ''' Unlike the other tables, this constructor sets only the name. It defines no columns
            ''' and does not call BeginInit/EndInit, so any columns must be added to this instance
            ''' afterwards.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_AccountbyFundProcess"
            End Sub

            ''' <summary>
            ''' Takes an existing DataTable and adds no columns of its own.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed positional access. An index outside 0 to Rows.Count - 1 throws from the row
            ''' collection, the same way Rows(index) does.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_AccountbyFundProcessRow
                Get
                    Return CType(Me.Rows(index),sp_AccountbyFundProcessRow)
                End Get
            End Property

            ''' <summary>
            ''' Has nothing to rebind, because this table keeps no column fields.
            ''' </summary>
            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Every row this table builds is an sp_AccountbyFundProcessRow, which makes the cast
            ''' in Item succeed for any row in Rows.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_AccountbyFundProcessRow(builder)
            End Function

            ''' <summary>
            ''' Gives the base table the row class it should use for typed row arrays.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_AccountbyFundProcessRow)
            End Function
        End Class

        Partial Public Class sp_AccountbyFundProcessRow
            Inherits DataRow

            ''' <summary>
            ''' Owning table captured when the row is built.
            ''' </summary>
            Private tablesp_AccountbyFundProcess As sp_AccountbyFundProcessDataTable

            ''' <summary>
            ''' The cast of Me.Table matches the table whose builder created the row.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_AccountbyFundProcess = CType(Me.Table,sp_AccountbyFundProcessDataTable)
            End Sub
        End Class

        Partial Public Class FundCalsavoAltFundCodeDataTable
            Inherits TypedTableBase(Of FundCalsavoAltFundCodeRow)

            ''' <summary>
            ''' The table's only column reference.
            ''' </summary>
            Private columnAltFundCode As DataColumn

            ''' <summary>
            ''' Builds the single AltFundCode column inside an initialization batch.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundCalsavoAltFundCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Takes an existing DataTable without running InitClass, so no AltFundCode column is
            ''' created on this path.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Returns the bound AltFundCode column. It is Nothing if InitVars found no column with
            ''' that name.
            ''' </summary>
            Public ReadOnly Property AltFundCodeColumn() As DataColumn
                Get
                    Return Me.columnAltFundCode
                End Get
            End Property

            ''' <summary>
            ''' Returns the row at the given position, cast to the typed row; positions run from 0
            ''' to Rows.Count - 1.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As FundCalsavoAltFundCodeRow
                Get
                    Return CType(Me.Rows(index),FundCalsavoAltFundCodeRow)
                End Get
            End Property

            ''' <summary>
            ''' The base Clone copies the schema but no rows. InitVars then points the field at the
            ''' clone's own AltFundCode column, so typed access on the clone never reaches a column
            ''' that belongs to another table instance.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As FundCalsavoAltFundCodeDataTable = CType(MyBase.Clone,FundCalsavoAltFundCodeDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Lets the base Clone and Copy produce an AltFundCode table instead of a plain
            ''' DataTable, which is what makes the cast in Clone succeed.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New FundCalsavoAltFundCodeDataTable()
            End Function

            ''' <summary>
            ''' Looks the column up by name. Where no such column exists, the name lookup yields
            ''' Nothing, and so does AltFundCodeColumn.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnAltFundCode = MyBase.Columns("AltFundCode")
            End Sub

            ''' <summary>
            ''' One string column with no key, unique constraint or null rule, so duplicate and
            ''' empty codes are both accepted.
            ''' </summary>
            Private Sub InitClass()
                Me.columnAltFundCode = MyBase.Columns.Add("AltFundCode", GetType(String))
            End Sub

            ''' <summary>
            ''' Returns a detached typed row; it becomes part of the table only after Rows.Add.
            ''' </summary>
            Public Function NewFundCalsavoAltFundCodeRow() As FundCalsavoAltFundCodeRow
                Return CType(Me.NewRow,FundCalsavoAltFundCodeRow)
            End Function

            ''' <summary>
            ''' Every row built by this table is a FundCalsavoAltFundCodeRow, which is what the Item
            ''' cast relies on.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FundCalsavoAltFundCodeRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FundCalsavoAltFundCodeRow)
            End Function
        End Class

        Partial Public Class FundCalsavoAltFundCodeRow
            Inherits DataRow

            ''' <summary>
            ''' Owning table, taken from Me.Table at construction.
            ''' </summary>
            Private tableFundCalsavoAltFundCode As FundCalsavoAltFundCodeDataTable

            ''' <summary>
            ''' Reached only through the table's row builder.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundCalsavoAltFundCode = CType(Me.Table,FundCalsavoAltFundCodeDataTable)
            End Sub
        End Class

        Partial Public Class ClientViewDataTable
            Inherits TypedTableBase(Of ClientViewRow)

            ''' <summary>
            ''' Column references for the ClientView table, rebound by name in InitVars after
            ''' cloning.
            ''' </summary>
            Private columnServiceID As DataColumn
            Private columnServiceDate As DataColumn
            Private columnqAccountCode As DataColumn
            Private columnCaller As DataColumn
            Private columnType As DataColumn
            Private columnActionRequired As DataColumn
            Private columnRemarks As DataColumn

            ''' <summary>
            ''' Builds the seven ClientView columns during construction, inside BeginInit/EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "ClientView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' This path creates no columns of its own.
            ''' </summary>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' The column properties below simply return the cached fields. Each returns Nothing if
            ''' the table lacks a column of that name when InitVars runs.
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
            ''' Typed positional row access; any index outside the row range throws.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As ClientViewRow
                Get
                    Return CType(Me.Rows(index),ClientViewRow)
                End Get
            End Property

            ''' <summary>
            ''' After the base Clone copies the seven columns, InitVars rebinds every field by name
            ''' to the clone's own columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As ClientViewDataTable = CType(MyBase.Clone,ClientViewDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Makes base cloning create a ClientViewDataTable, so the cast in Clone holds.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New ClientViewDataTable()
            End Function

            ''' <summary>
            ''' Name lookups must match the names passed to Columns.Add in InitClass exactly. A
            ''' renamed column would leave its field Nothing after a clone.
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
            ''' ServiceID is an Integer and ServiceDate a Date. There is no key or uniqueness rule,
            ''' so the same ServiceID may appear in several rows.
            ''' </summary>
            Private Sub InitClass()
                Me.columnServiceID = MyBase.Columns.Add("ServiceID", GetType(Integer))
                Me.columnServiceDate = MyBase.Columns.Add("ServiceDate", GetType(Date))
                Me.columnqAccountCode = MyBase.Columns.Add("qAccountCode", GetType(String))
                Me.columnCaller = MyBase.Columns.Add("Caller", GetType(String))
                Me.columnType = MyBase.Columns.Add("Type", GetType(String))
                ' ActionRequired is a Boolean column. Besides True and False it may still hold
                ' DBNull, because AllowDBNull is left at its default.
                Me.columnActionRequired = MyBase.Columns.Add("ActionRequired", GetType(Boolean))
                Me.columnRemarks = MyBase.Columns.Add("Remarks", GetType(String))
            End Sub

            ''' <summary>
            ''' Returns a detached ClientView row for the caller to fill in and add.
            ''' </summary>
            Public Function NewClientViewRow() As ClientViewRow
                Return CType(Me.NewRow,ClientViewRow)
            End Function

            ''' <summary>
            ''' Ensures that every row in this table is a ClientViewRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ClientViewRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ClientViewRow)
            End Function
        End Class

        Partial Public Class ClientViewRow
            Inherits DataRow

            ''' <summary>
            ''' Owning ClientView table, cast from Me.Table when the row is built.
            ''' </summary>
            Private tableClientView As ClientViewDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableClientView = CType(Me.Table,ClientViewDataTable)
            End Sub
        End Class

        Partial Public Class v_AccountbyFundHstbyHistoryDateDataTable
            Inherits TypedTableBase(Of v_AccountbyFundHstbyHistoryDateRow)

            ''' <summary>
            ''' Column references for the v_AccountbyFundHstbyHistoryDate table.
            ''' </summary>
            Private columnAccountCode As DataColumn
            Private columnAgentCode As DataColumn
            Private columnFundCode As DataColumn
            Private columnUnits As DataColumn
            Private columnCost As DataColumn
            Private columnValue As DataColumn
            Private columnCloseDate As DataColumn

            ''' <summary>
            ''' Builds the seven columns once, inside an initialization batch.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "v_AccountbyFundHstbyHistoryDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Returns the row at the given index; an index past the last row throws.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As v_AccountbyFundHstbyHistoryDateRow
                Get
                    Return CType(Me.Rows(index),v_AccountbyFundHstbyHistoryDateRow)
                End Get
            End Property

            ''' <summary>
            ''' The copied columns are rebound by name so the clone's fields refer to its own
            ''' columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As v_AccountbyFundHstbyHistoryDateDataTable = CType(MyBase.Clone,v_AccountbyFundHstbyHistoryDateDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Ensures cloning yields this typed table class.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New v_AccountbyFundHstbyHistoryDateDataTable()
            End Function

            ''' <summary>
            ''' Rebinds all seven fields by column name after a clone.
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
            ''' There is no key constraint, so one account, agent and fund may appear on several
            ''' rows, for example once per CloseDate.
            ''' </summary>
            Private Sub InitClass()
                ' AccountCode is typed Integer in this table, while other tables here keep account
                ' codes as String columns such as qAccountCode. Values moved between them must be
                ' converted.
                Me.columnAccountCode = MyBase.Columns.Add("AccountCode", GetType(Integer))
                Me.columnAgentCode = MyBase.Columns.Add("AgentCode", GetType(String))
                Me.columnFundCode = MyBase.Columns.Add("FundCode", GetType(String))
                ' Units, Cost and Value are Decimal, so sums over many rows keep exact base-10
                ' amounts with no binary rounding drift.
                Me.columnUnits = MyBase.Columns.Add("Units", GetType(Decimal))
                Me.columnCost = MyBase.Columns.Add("Cost", GetType(Decimal))
                Me.columnValue = MyBase.Columns.Add("Value", GetType(Decimal))
                Me.columnCloseDate = MyBase.Columns.Add("CloseDate", GetType(Date))
            End Sub

            ''' <summary>
            ''' Returns a detached typed row; it must be added to Rows before it counts as part of
            ''' the table.
            ''' </summary>
            Public Function Newv_AccountbyFundHstbyHistoryDateRow() As v_AccountbyFundHstbyHistoryDateRow
                Return CType(Me.NewRow,v_AccountbyFundHstbyHistoryDateRow)
            End Function

            ''' <summary>
            ''' Every row of this table is built as a v_AccountbyFundHstbyHistoryDateRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_AccountbyFundHstbyHistoryDateRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_AccountbyFundHstbyHistoryDateRow)
            End Function
        End Class

        Partial Public Class v_AccountbyFundHstbyHistoryDateRow
            Inherits DataRow

            ''' <summary>
            ''' Owning table captured at construction.
            ''' </summary>
            Private tablev_AccountbyFundHstbyHistoryDate As v_AccountbyFundHstbyHistoryDateDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablev_AccountbyFundHstbyHistoryDate = CType(Me.Table,v_AccountbyFundHstbyHistoryDateDataTable)
            End Sub
        End Class

        Partial Public Class v_AccountClientDataTable
            Inherits TypedTableBase(Of v_AccountClientRow)

            ''' <summary>
            ''' Column references for v_AccountClient.
            ''' </summary>
            Private columnBankAccountNo As DataColumn
            Private columnAccountCode As DataColumn

            ''' <summary>
            ''' Builds the two columns inside BeginInit/EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "v_AccountClient"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed positional access to the rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As v_AccountClientRow
                Get
                    Return CType(Me.Rows(index),v_AccountClientRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone gets its own BankAccountNo and AccountCode columns, which InitVars then
            ''' binds to the fields.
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
            ''' Looks up both columns by name; a missing name leaves that field Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnBankAccountNo = MyBase.Columns("BankAccountNo")
                Me.columnAccountCode = MyBase.Columns("AccountCode")
            End Sub

            ''' <summary>
            ''' BankAccountNo is text while AccountCode is an Integer. Neither is unique or
            ''' required, so repeated pairs are allowed.
            ''' </summary>
            Private Sub InitClass()
                Me.columnBankAccountNo = MyBase.Columns.Add("BankAccountNo", GetType(String))
                Me.columnAccountCode = MyBase.Columns.Add("AccountCode", GetType(Integer))
            End Sub

            ''' <summary>
            ''' Returns a detached row typed for this table.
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
            ''' Owning v_AccountClient table.
            ''' </summary>
            Private tablev_AccountClient As v_AccountClientDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablev_AccountClient = CType(Me.Table,v_AccountClientDataTable)
            End Sub
        End Class

        Partial Public Class AccountBeneficialCalsavoDataTable
            Inherits TypedTableBase(Of AccountBeneficialCalsavoRow)

            ''' <summary>
            ''' Column references for the AccountBeneficialCalsavo table.
            ''' </summary>
            Private columnqClientCode As DataColumn
            Private columnRelationship As DataColumn

            ''' <summary>
            ''' Builds the qClientCode and Relationship columns during construction.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AccountBeneficialCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Number of rows currently in Rows, 0 for an empty table. Browsable(false) hides it
            ''' from designer property grids.
            ''' </summary>
            <Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Typed row at a position from 0 to Count - 1.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AccountBeneficialCalsavoRow
                Get
                    Return CType(Me.Rows(index),AccountBeneficialCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Rebinds both fields to the cloned columns.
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
            ''' Name-based rebinding, used by Clone.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqClientCode = MyBase.Columns("qClientCode")
                Me.columnRelationship = MyBase.Columns("Relationship")
            End Sub

            ''' <summary>
            ''' Both columns are plain strings with no key, so the same client code can appear with
            ''' several relationships.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqClientCode = MyBase.Columns.Add("qClientCode", GetType(String))
                Me.columnRelationship = MyBase.Columns.Add("Relationship", GetType(String))
            End Sub

            ''' <summary>
            ''' Returns a detached typed row.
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
            ''' Owning AccountBeneficialCalsavo table.
            ''' </summary>
            Private tableAccountBeneficialCalsavo As AccountBeneficialCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAccountBeneficialCalsavo = CType(Me.Table,AccountBeneficialCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AccountCATCalsavoDataTable
            Inherits TypedTableBase(Of AccountCATCalsavoRow)

            ''' <summary>
            ''' Column references for AccountCATCalsavo.
            ''' </summary>
            Private columnAccountCAT As DataColumn
            Private columnDescription As DataColumn
            Private columnCorporate As DataColumn
            Private columnLastKeyInBy As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnDistWTHTaxFlag As DataColumn

            ''' <summary>
            ''' Creates the columns and the AccountCAT key inside one initialization batch.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AccountCATCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' The column properties return the cached fields and do no lookup of their own.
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
            ''' Typed positional row access.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AccountCATCalsavoRow
                Get
                    Return CType(Me.Rows(index),AccountCATCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The base Clone also copies Constraint1, so the clone keeps AccountCAT as its unique
            ''' key.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AccountCATCalsavoDataTable = CType(MyBase.Clone,AccountCATCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Ensures cloning yields an AccountCATCalsavoDataTable.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New AccountCATCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Rebinds all six fields by name after a clone.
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
            ''' Defines the columns, then makes AccountCAT the table's unique, non-null primary key.
            ''' </summary>
            Private Sub InitClass()
                Me.columnAccountCAT = MyBase.Columns.Add("AccountCAT", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                ' Corporate and DistWTHTaxFlag are Short columns rather than Boolean, so they hold
                ' whole numbers in the Short range, not True/False.
                Me.columnCorporate = MyBase.Columns.Add("Corporate", GetType(Short))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnDistWTHTaxFlag = MyBase.Columns.Add("DistWTHTaxFlag", GetType(Short))
                ' The final True argument makes this constraint the table's primary key. Rows.Find
                ' can then locate a row by its AccountCAT value, and a second row with the same
                ' code throws while constraints are enforced.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnAccountCAT}, true))
                ' A row whose AccountCAT is left null is rejected when it is added.
                Me.columnAccountCAT.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' The returned row is detached; uniqueness and the non-null rule are checked only when
            ''' it is added to Rows.
            ''' </summary>
            Public Function NewAccountCATCalsavoRow() As AccountCATCalsavoRow
                Return CType(Me.NewRow,AccountCATCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AccountCATCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AccountCATCalsavoRow)
            End Function
        End Class

        Partial Public Class AccountCATCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Owning AccountCATCalsavo table.
            ''' </summary>
            Private tableAccountCATCalsavo As AccountCATCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAccountCATCalsavo = CType(Me.Table,AccountCATCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AccountCalsavoDataTable
            Inherits TypedTableBase(Of AccountCalsavoRow)

            ''' <summary>
            ''' Column references for the AccountCalsavo table.
            ''' </summary>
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
            ''' Builds all 38 columns and the qAccountCode key in one initialization batch.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AccountCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Returns the row at a position; to find a row by key, use Rows.Find with a
            ''' qAccountCode value.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AccountCalsavoRow
                Get
                    Return CType(Me.Rows(index),AccountCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' After the base Clone copies the columns and Constraint1, InitVars rebinds every
            ''' field to the clone's own columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As AccountCalsavoDataTable = CType(MyBase.Clone,AccountCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Ensures cloning produces an AccountCalsavoDataTable.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New AccountCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Each lookup must use the exact column name from InitClass. A mismatch leaves that
            ''' field Nothing while the column still exists.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqAccountCode = MyBase.Columns("qAccountCode")
                Me.columnqClientCode = MyBase.Columns("qClientCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqClientAddressCode = MyBase.Columns("qClientAddressCode")
                Me.columnAccountCAT = MyBase.Columns("AccountCAT")
                Me.columnAccountName = MyBase.Columns("AccountName")
                Me.columnOriAccCode = MyBase.Columns("OriAccCode")
                Me.columnBankAccountNo = MyBase.Columns("BankAccountNo")
                Me.columnBankAccountNo2 = MyBase.Columns("BankAccountNo2")
                Me.columnDistBankAccNo1 = MyBase.Columns("DistBankAccNo1")
                Me.columnDistBankAccNo2 = MyBase.Columns("DistBankAccNo2")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnAccountRegDate = MyBase.Columns("AccountRegDate")
                Me.columnInceptionDate = MyBase.Columns("InceptionDate")
                Me.columnIndividualInstitutionRank = MyBase.Columns("IndividualInstitutionRank")
                Me.columnDistributionChannel = MyBase.Columns("DistributionChannel")
                Me.columnRegularPaymentMode = MyBase.Columns("RegularPaymentMode")
                Me.columnRegularPaymentDate = MyBase.Columns("RegularPaymentDate")
                Me.columnRegularPaymentAmount = MyBase.Columns("RegularPaymentAmount")
                Me.columnRegularWDLDate = MyBase.Columns("RegularWDLDate")
                Me.columnRegularWDLAmt = MyBase.Columns("RegularWDLAmt")
                Me.columnRegularWDL = MyBase.Columns("RegularWDL")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnSignatoryMethod = MyBase.Columns("SignatoryMethod")
                Me.columnWholesaleFlag = MyBase.Columns("WholesaleFlag")
                Me.columnJointFlag = MyBase.Columns("JointFlag")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnDormantAlert = MyBase.Columns("DormantAlert")
                Me.columnEPFInvestmentCode = MyBase.Columns("EPFInvestmentCode")
                Me.columnNetWorthMillion = MyBase.Columns("NetWorthMillion")
                Me.columnTimeHorizon = MyBase.Columns("TimeHorizon")
                Me.columnRiskAppetite = MyBase.Columns("RiskAppetite")
                Me.columnCashflow = MyBase.Columns("Cashflow")
                Me.columnEPFFlag = MyBase.Columns("EPFFlag")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
                Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
            End Sub

            ''' <summary>
            ''' Defines the account columns in a fixed order; new columns take the next position, so
            ''' code that reads columns by index depends on this order.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqAccountCode = MyBase.Columns.Add("qAccountCode", GetType(String))
                Me.columnqClientCode = MyBase.Columns.Add("qClientCode", GetType(String))
                Me.columnqAgentCode = MyBase.Columns.Add("qAgentCode", GetType(String))
                Me.columnqClientAddressCode = MyBase.Columns.Add("qClientAddressCode", GetType(String))
                Me.columnAccountCAT = MyBase.Columns.Add("AccountCAT", GetType(String))
                Me.columnAccountName = MyBase.Columns.Add("AccountName", GetType(String))
                Me.columnOriAccCode = MyBase.Columns.Add("OriAccCode", GetType(String))
                Me.columnBankAccountNo = MyBase.Columns.Add("BankAccountNo", GetType(String))
                Me.columnBankAccountNo2 = MyBase.Columns.Add("BankAccountNo2", GetType(String))
                Me.columnDistBankAccNo1 = MyBase.Columns.Add("DistBankAccNo1", GetType(String))
                Me.columnDistBankAccNo2 = MyBase.Columns.Add("DistBankAccNo2", GetType(String))
                Me.columnqCompanyID = MyBase.Columns.Add("qCompanyID", GetType(String))
                Me.columnAccountRegDate = MyBase.Columns.Add("AccountRegDate", GetType(Date))
                Me.columnInceptionDate = MyBase.Columns.Add("InceptionDate", GetType(Date))
                Me.columnIndividualInstitutionRank = MyBase.Columns.Add("IndividualInstitutionRank", GetType(String))
                Me.columnDistributionChannel = MyBase.Columns.Add("DistributionChannel", GetType(String))
                ' RegularPaymentMode and RegularWDL are Integer codes, while the payment and
                ' withdrawal amounts are Decimal and their schedule dates are Date.
                Me.columnRegularPaymentMode = MyBase.Columns.Add("RegularPaymentMode", GetType(Integer))
                Me.columnRegularPaymentDate = MyBase.Columns.Add("RegularPaymentDate", GetType(Date))
                Me.columnRegularPaymentAmount = MyBase.Columns.Add("RegularPaymentAmount", GetType(Decimal))
                Me.columnRegularWDLDate = MyBase.Columns.Add("RegularWDLDate", GetType(Date))
                Me.columnRegularWDLAmt = MyBase.Columns.Add("RegularWDLAmt", GetType(Decimal))
                Me.columnRegularWDL = MyBase.Columns.Add("RegularWDL", GetType(Integer))
                Me.columnFrequency = MyBase.Columns.Add("Frequency", GetType(Short))
                Me.columnSignatoryMethod = MyBase.Columns.Add("SignatoryMethod", GetType(String))
                ' WholesaleFlag, JointFlag and EPFFlag are Boolean. NetWorthMillion, TimeHorizon,
                ' RiskAppetite and Cashflow are stored as text, not numbers.
                Me.columnWholesaleFlag = MyBase.Columns.Add("WholesaleFlag", GetType(Boolean))
                Me.columnJointFlag = MyBase.Columns.Add("JointFlag", GetType(Boolean))
                Me.columnStatus = MyBase.Columns.Add("Status", GetType(String))
                Me.columnDormantAlert = MyBase.Columns.Add("DormantAlert", GetType(String))
                Me.columnEPFInvestmentCode = MyBase.Columns.Add("EPFInvestmentCode", GetType(String))
                Me.columnNetWorthMillion = MyBase.Columns.Add("NetWorthMillion", GetType(String))
                Me.columnTimeHorizon = MyBase.Columns.Add("TimeHorizon", GetType(String))
                Me.columnRiskAppetite = MyBase.Columns.Add("RiskAppetite", GetType(String))
                Me.columnCashflow = MyBase.Columns.Add("Cashflow", GetType(String))
                Me.columnEPFFlag = MyBase.Columns.Add("EPFFlag", GetType(Boolean))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastApprovedBy = MyBase.Columns.Add("LastApprovedBy", GetType(String))
                Me.columnLastApprovedDate = MyBase.Columns.Add("LastApprovedDate", GetType(Date))
                ' Makes qAccountCode the unique primary key. For example, adding two rows with the
                ' same qAccountCode throws on the second Add while EnforceConstraints is true.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAccountCode}, true))
                ' An account row without a qAccountCode is refused when it is added.
                Me.columnqAccountCode.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached account row; its key is checked only when the row is added to
            ''' Rows.
            ''' </summary>
            Public Function NewAccountCalsavoRow() As AccountCalsavoRow
                Return CType(Me.NewRow,AccountCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AccountCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AccountCalsavoRow)
            End Function
        End Class

        Partial Public Class AccountCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Owning AccountCalsavo table.
            ''' </summary>
            Private tableAccountCalsavo As AccountCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAccountCalsavo = CType(Me.Table,AccountCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class BankAccountCalsavoDataTable
            Inherits TypedTableBase(Of BankAccountCalsavoRow)

            ''' <summary>
            ''' Column references for BankAccountCalsavo; the lower-case fields match lower-case
            ''' column names.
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
            ''' Builds the columns and the qBankAccount key during construction.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "BankAccountCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            ''' <summary>
            ''' Typed positional access; Rows.Find with a qBankAccount value finds a row by key
            ''' instead.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As BankAccountCalsavoRow
                Get
                    Return CType(Me.Rows(index),BankAccountCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Rebinds the fields to the clone's columns, including the lower-case ones.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim cln As BankAccountCalsavoDataTable = CType(MyBase.Clone,BankAccountCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Ensures cloning yields a BankAccountCalsavoDataTable.
            ''' </summary>
            Protected Overrides Function CreateInstance() As DataTable
                Return New BankAccountCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Lookups use the exact case given in InitClass, such as "bank" and "email".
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
            ''' All columns except LastKeyInDate are strings, and qBankAccount is the key.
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
                ' qBankAccount becomes the primary key, so each bank account code can appear only
                ' once in the table.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBankAccount}, true))
                ' A bank account row with no qBankAccount value is rejected when it is added.
                Me.columnqBankAccount.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached BankAccountCalsavo row.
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
            ''' Owning BankAccountCalsavo table.
            ''' </summary>
            Private tableBankAccountCalsavo As BankAccountCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableBankAccountCalsavo = CType(Me.Table,BankAccountCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class JalraNexypeDataTable
            Inherits TypedTableBase(Of JalraNexypeRow)

            ''' <summary>
            ''' Column references for JalraNexype.
            ''' </summary>
            Private columnqJalraNexype As DataColumn
            Private columnDescription As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Builds the four columns and the qJalraNexype key inside an initialization batch.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "JalraNexype"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As JalraNexypeRow
                Get
                    Return CType(Me.Rows(index),JalraNexypeRow)
                End Get
            End Property

            ''' <summary>
            ''' Rebinds the fields to the cloned columns; the clone keeps the key constraint.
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
            ''' Name-based rebinding, called from Clone.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqJalraNexype = MyBase.Columns("qJalraNexype")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' The code and description columns are strings, alongside the LastKeyInDate and
            ''' LastKeyInBy columns.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqJalraNexype = MyBase.Columns.Add("qJalraNexype", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' qJalraNexype is the primary key, so a code can occur only once and can be found
                ' with Rows.Find.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqJalraNexype}, true))
                Me.columnqJalraNexype.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached typed row.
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
            Inherits DataRow

            ''' <summary>
            ''' Owning JalraNexype table.
            ''' </summary>
            Private tableJalraNexype As JalraNexypeDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableJalraNexype = CType(Me.Table,JalraNexypeDataTable)
            End Sub
        End Class

        Partial Public Class FundClassCalsavoDataTable
            Inherits TypedTableBase(Of FundClassCalsavoRow)

            ''' <summary>
            ''' Column references for FundClassCalsavo.
            ''' </summary>
            Private columnqFundClassCode As DataColumn
            Private columnFundClassDesc As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Creates the columns and the qFundClassCode key during construction.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundClassCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As FundClassCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundClassCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The clone's fields are rebound to its own columns.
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
            ''' Rebinds the four fields by name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqFundClassCode = MyBase.Columns("qFundClassCode")
                Me.columnFundClassDesc = MyBase.Columns("FundClassDesc")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' A list of fund class codes and their descriptions, keyed by qFundClassCode.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqFundClassCode = MyBase.Columns.Add("qFundClassCode", GetType(String))
                Me.columnFundClassDesc = MyBase.Columns.Add("FundClassDesc", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' Primary key on qFundClassCode. A second row with an existing code throws while
                ' constraints are enforced, and a null code is refused.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundClassCode}, true))
                Me.columnqFundClassCode.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached FundClassCalsavo row.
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
            ''' Owning FundClassCalsavo table.
            ''' </summary>
            Private tableFundClassCalsavo As FundClassCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundClassCalsavo = CType(Me.Table,FundClassCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class FundComCategoryCalsavoDataTable
            Inherits TypedTableBase(Of FundComCategoryCalsavoRow)

            ''' <summary>
            ''' Column references for FundComCategoryCalsavo.
            ''' </summary>
            Private columnqFundComCategory As DataColumn
            Private columnDescription As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Creates the columns and the qFundComCategory key during construction.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundComCategoryCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As FundComCategoryCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundComCategoryCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Rebinds the fields to the clone's own columns.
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
            ''' Rebinds the four fields by column name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqFundComCategory = MyBase.Columns("qFundComCategory")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Keyed by qFundComCategory, with a text description.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqFundComCategory = MyBase.Columns.Add("qFundComCategory", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' Makes qFundComCategory the unique, non-null primary key, so Rows.Find can look
                ' up a category by its code.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundComCategory}, true))
                Me.columnqFundComCategory.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached typed row.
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
            ''' Owning FundComCategoryCalsavo table.
            ''' </summary>
            Private tableFundComCategoryCalsavo As FundComCategoryCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundComCategoryCalsavo = CType(Me.Table,FundComCategoryCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class FundStructureCalsavoDataTable
            Inherits TypedTableBase(Of FundStructureCalsavoRow)

            ''' <summary>
            ''' Column references for FundStructureCalsavo; here Description comes before the key
            ''' column.
            ''' </summary>
            Private columnDescription As DataColumn
            Private columnqFundStructure As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Creates the columns and the qFundStructure key during construction.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundStructureCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As FundStructureCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundStructureCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Rebinds the fields to the cloned columns.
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
            ''' Rebinds the fields by name, so their order here does not have to match the column
            ''' order.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnqFundStructure = MyBase.Columns("qFundStructure")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Description is column 0 and qFundStructure column 1. Code that reads by position
            ''' must follow this order, not the order used in the other lookup tables.
            ''' </summary>
            Private Sub InitClass()
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnqFundStructure = MyBase.Columns.Add("qFundStructure", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' qFundStructure is the primary key, so duplicates and null codes are rejected on
                ' add.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundStructure}, true))
                Me.columnqFundStructure.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached FundStructureCalsavo row.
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
            ''' Owning FundStructureCalsavo table.
            ''' </summary>
            Private tableFundStructureCalsavo As FundStructureCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundStructureCalsavo = CType(Me.Table,FundStructureCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class FundTypeCalsavoDataTable
            Inherits TypedTableBase(Of FundTypeCalsavoRow)

            ''' <summary>
            ''' Column references for FundTypeCalsavo.
            ''' </summary>
            Private columnFundTypeDesc As DataColumn
            Private columnqFundType As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Creates the columns and the qFundType key during construction.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "FundTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As FundTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),FundTypeCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Rebinds the fields to the clone's columns.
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
            ''' Rebinds the four fields by name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnFundTypeDesc = MyBase.Columns("FundTypeDesc")
                Me.columnqFundType = MyBase.Columns("qFundType")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' FundTypeDesc is column 0 and the qFundType key is column 1.
            ''' </summary>
            Private Sub InitClass()
                Me.columnFundTypeDesc = MyBase.Columns.Add("FundTypeDesc", GetType(String))
                Me.columnqFundType = MyBase.Columns.Add("qFundType", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' qFundType is the primary key, so each fund type code can appear only once.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundType}, true))
                Me.columnqFundType.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached FundTypeCalsavo row.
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
            ''' Owning FundTypeCalsavo table.
            ''' </summary>
            Private tableFundTypeCalsavo As FundTypeCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFundTypeCalsavo = CType(Me.Table,FundTypeCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class TrailerComTypeCalsavoDataTable
            Inherits TypedTableBase(Of TrailerComTypeCalsavoRow)

            ''' <summary>
            ''' Column references for TrailerComTypeCalsavo.
            ''' </summary>
            Private columnqTrailerComType As DataColumn
            Private columnDescription As DataColumn
            Private columnLastKeyInDate As DataColumn
            Private columnLastKeyInBy As DataColumn

            ''' <summary>
            ''' Creates the columns and the qTrailerComType key during construction.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "TrailerComTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As TrailerComTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),TrailerComTypeCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Rebinds the fields to the cloned columns.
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
            ''' Rebinds the four fields by name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqTrailerComType = MyBase.Columns("qTrailerComType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            End Sub

            ''' <summary>
            ''' Keyed by qTrailerComType, with a description and the LastKeyIn columns.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqTrailerComType = MyBase.Columns.Add("qTrailerComType", GetType(String))
                Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
                Me.columnLastKeyInDate = MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                Me.columnLastKeyInBy = MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' qTrailerComType becomes the primary key; a repeated or null code fails when the
                ' row is added.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTrailerComType}, true))
                Me.columnqTrailerComType.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached TrailerComTypeCalsavo row.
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
            ''' Owning TrailerComTypeCalsavo table.
            ''' </summary>
            Private tableTrailerComTypeCalsavo As TrailerComTypeCalsavoDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableTrailerComTypeCalsavo = CType(Me.Table,TrailerComTypeCalsavoDataTable)
            End Sub
        End Class

        Partial Public Class AccountByFundHstDataTable
            Inherits TypedTableBase(Of AccountByFundHstRow)

            ''' <summary>
            ''' The only column reference kept; the table's other three columns have no fields.
            ''' </summary>
            Private columnqFundCode As DataColumn

            ''' <summary>
            ''' Builds the four columns inside an initialization batch.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AccountByFundHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                TypedDataSetSupport.CopyTableSettings(Me, table)
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As AccountByFundHstRow
                Get
                    Return CType(Me.Rows(index),AccountByFundHstRow)
                End Get
            End Property

            ''' <summary>
            ''' After cloning, only qFundCode is rebound to a field. qHistoryDate, qAccountCode and
            ''' qAgentCode remain reachable by name on the clone.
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
            ''' Rebinds only qFundCode, because it is the only column kept in a field.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
            End Sub

            ''' <summary>
            ''' Four columns, 0 qFundCode, 1 qHistoryDate, 2 qAccountCode and 3 qAgentCode, with no
            ''' key, so the same fund, date, account and agent combination may repeat.
            ''' </summary>
            Private Sub InitClass()
                Me.columnqFundCode = MyBase.Columns.Add("qFundCode", GetType(String))
                ' The Add results are not stored. Code must reach these columns with
                ' Columns("qHistoryDate") and the like, and a misspelled name gives Nothing.
                MyBase.Columns.Add("qHistoryDate", GetType(Date))
                MyBase.Columns.Add("qAccountCode", GetType(String))
                MyBase.Columns.Add("qAgentCode", GetType(String))
            End Sub

            ''' <summary>
            ''' Returns a detached AccountByFundHst row.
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
            ''' Owning AccountByFundHst table, cast once from Me.Table.
            ''' </summary>
            Private tableAccountByFundHst As AccountByFundHstDataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAccountByFundHst = CType(Me.Table,AccountByFundHstDataTable)
            End Sub
        End Class
    End Class
End Namespace
