' Typed dataset dsCommonCalsavo (namespace RS_UtilitiesService), written from its callers in CalteNia and
' UnitReg: only the tables, columns and members they use. Tables that the callers only pass
' along have no columns of their own; a table read from the server takes the columns its data
' carries.
Option Strict Off
Option Explicit On

Imports System.Data

Namespace RS_UtilitiesService

    <Global.System.Serializable()>  _
    Partial Public Class dsCommonCalsavo
        Inherits DataSet

        ''' <summary>
        ''' Builds the schema between BeginInit and EndInit, so the setup in InitClass is applied as
        ''' one initialization. A new instance holds eleven empty tables, ready to be filled or
        ''' merged into.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Sets the dataset's identity and serialization options, then adds the tables. The Add
        ''' order fixes each table's index in Tables: Tables(0) is ClosingDateHst and Tables(10) is
        ''' v_GlobalSequence. Reordering these calls changes any lookup by index, though lookup by
        ''' name is unaffected.
        ''' </summary>
        Private Sub InitClass()
            Me.DataSetName = "dsCommonCalsavo"
            Me.Prefix = ""
            ' DataSetName and Namespace together shape the XML this dataset writes and the schema
            ' it matches when reading XML. Changing either changes that XML form.
            Me.Namespace = "http://tempuri.org/dsCommonCalsavo.xsd"
            ' With enforcement on, the primary keys the tables declare are checked as rows are
            ' added or merged. A repeated key throws ConstraintException, and a null in a key
            ' column throws NoNullAllowedException.
            Me.EnforceConstraints = true
            ' IncludeSchema makes binary or remoting serialization carry the full schema with the
            ' data. The receiving side then rebuilds the same tables and the columns each holds at
            ' that moment, including columns that arrived with data.
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            MyBase.Tables.Add(New ClosingDateHstDataTable())
            MyBase.Tables.Add(New GlobalCalsavoDataTable())
            MyBase.Tables.Add(New GlobalCalsavoViewDataTable())
            MyBase.Tables.Add(New ProcessSequenceCalsavoDataTable())
            MyBase.Tables.Add(New aaAAACommonHolidayCalsavoDataTable())
            MyBase.Tables.Add(New aaAAACompanyCalsavoDataTable())
            MyBase.Tables.Add(New aaAAAHolidayCalsavoDataTable())
            MyBase.Tables.Add(New sp_ClosingDateHstFormatDataTable())
            MyBase.Tables.Add(New sp_ComponentDefaultLookUpDataTable())
            MyBase.Tables.Add(New sp_DynamicLoopUpDataTable())
            MyBase.Tables.Add(New v_GlobalSequenceDataTable())
        End Sub

        Partial Public Class ClosingDateHstDataTable
            Inherits TypedTableBase(Of ClosingDateHstRow)

            ''' <summary>
            ''' Sets the table name first, then adds the column and key inside BeginInit/EndInit.
            ''' This way the key constraint is created only once the column set is complete.
            ''' </summary>
            Public Sub New()
                MyBase.New
                ' Merge and ReadXml match tables by name. Incoming data under a different name
                ' would land in a separate, untyped table rather than here.
                Me.TableName = "ClosingDateHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Typed access by position. An index outside 0 to Rows.Count - 1 throws from Rows. The
            ''' cast cannot fail, because NewRowFromBuilder makes every row of this table a
            ''' ClosingDateHstRow.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As ClosingDateHstRow
                Get
                    Return CType(Me.Rows(index),ClosingDateHstRow)
                End Get
            End Property

            Private Sub InitClass()
                ' A Date value carries a time of day. Two closing dates on the same day but with
                ' different times are distinct values, and so distinct keys.
                MyBase.Columns.Add("ClosingDate", GetType(Date))
                ' Making ClosingDate the key makes it unique and non-null, so each closing date
                ' appears at most once. It also lets Rows.Find(date) look a row up directly.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("ClosingDate")}
            End Sub

            ''' <summary>
            ''' Returns a detached row shaped like this table; it is not yet in Rows. The caller
            ''' must set ClosingDate and call Rows.Add. The key check runs at that point, not here.
            ''' </summary>
            Public Function NewClosingDateHstRow() As ClosingDateHstRow
                Return CType(Me.NewRow,ClosingDateHstRow)
            End Function

            ''' <summary>
            ''' DataTable calls this whenever it creates a row, whether through NewRow, loading or
            ''' merging. Since the row constructor is Friend, this is the only way rows of this
            ''' table come into being.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ClosingDateHstRow(builder)
            End Function

            ''' <summary>
            ''' Tells DataTable which row class it holds. Arrays the table builds, such as those
            ''' returned by Select, are created with this element type.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ClosingDateHstRow)
            End Function
        End Class

        Partial Public Class ClosingDateHstRow
            Inherits DataRow

            ''' <summary>
            ''' This row class has no typed properties. Its single column is read by name, for
            ''' example Me("ClosingDate").
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class GlobalCalsavoDataTable
            Inherits TypedTableBase(Of GlobalCalsavoRow)

            ''' <summary>
            ''' Same construction order as the other typed tables: name first, then columns and key
            ''' inside BeginInit/EndInit.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "GlobalCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Positional access to the single-company rows. The cast holds because
            ''' NewRowFromBuilder only ever builds GlobalCalsavoRow.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As GlobalCalsavoRow
                Get
                    Return CType(Me.Rows(index),GlobalCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Declares 27 columns. Merged data must carry compatible types under the same names.
            ''' Every column other than qCompanyID stays nullable, so any of them can hold DBNull
            ''' after a load.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qCompanyID", GetType(String))
                MyBase.Columns.Add("CurrSequence", GetType(Integer))
                MyBase.Columns.Add("EODLock", GetType(Boolean))
                MyBase.Columns.Add("Description", GetType(String))
                MyBase.Columns.Add("Address", GetType(String))
                MyBase.Columns.Add("PostCode", GetType(String))
                MyBase.Columns.Add("City", GetType(String))
                MyBase.Columns.Add("State", GetType(String))
                MyBase.Columns.Add("Country", GetType(String))
                MyBase.Columns.Add("Tel", GetType(String))
                MyBase.Columns.Add("Fax", GetType(String))
                MyBase.Columns.Add("MthEndCloseDay", GetType(Integer))
                MyBase.Columns.Add("RptPathStr", GetType(String))
                MyBase.Columns.Add("BizDate", GetType(Date))
                MyBase.Columns.Add("LstBizDate", GetType(Date))
                MyBase.Columns.Add("CloseDate", GetType(Date))
                MyBase.Columns.Add("CurrCloseSequence", GetType(Integer))
                MyBase.Columns.Add("CompanyLogo", GetType(Byte()))
                MyBase.Columns.Add("RollCheckDate", GetType(Date))
                MyBase.Columns.Add("ProcessType", GetType(String))
                MyBase.Columns.Add("GSTRate", GetType(Double))
                MyBase.Columns.Add("GSTRegDate", GetType(Date))
                MyBase.Columns.Add("GSTRegNo", GetType(String))
                MyBase.Columns.Add("SkipWeekendHoliday", GetType(Boolean))
                MyBase.Columns.Add("KeyInDate", GetType(Date))
                MyBase.Columns.Add("KeyInBy", GetType(String))
                MyBase.Columns.Add("GlobalCurrency", GetType(String))
                ' One row per company id. Adding a second row with the same qCompanyID throws
                ' ConstraintException while constraints are enforced, and a row with no id cannot
                ' be added at all.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qCompanyID")}
            End Sub

            ''' <summary>
            ''' Returns a detached row. Set qCompanyID at least, then call Rows.Add so the key check
            ''' runs.
            ''' </summary>
            Public Function NewGlobalCalsavoRow() As GlobalCalsavoRow
                Return CType(Me.NewRow,GlobalCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New GlobalCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(GlobalCalsavoRow)
            End Function
        End Class

        Partial Public Class GlobalCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Built only by the table's NewRowFromBuilder. The properties below are plain casts of
            ''' the stored column values.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Key column, so it never holds DBNull once the row is in the table. A detached row
            ''' whose id was never set still returns DBNull from the indexer, and this cast then
            ''' throws InvalidCastException.
            ''' </summary>
            Public Property qCompanyID() As String
                Get
                    Return CType(Me("qCompanyID"),String)
                End Get
                Set
                    Me("qCompanyID") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter casts the raw value, so a DBNull in this column throws
            ''' InvalidCastException. Test IsNull("CurrSequence") before reading when the data may
            ''' lack a value.
            ''' </summary>
            Public Property CurrSequence() As Integer
                Get
                    Return CType(Me("CurrSequence"),Integer)
                End Get
                Set
                    Me("CurrSequence") = value
                End Set
            End Property

            ''' <summary>
            ''' Cast straight to Boolean. A missing value throws rather than reading as False, so
            ''' check IsNull("EODLock") first if the source can leave it empty.
            ''' </summary>
            Public Property EODLock() As Boolean
                Get
                    Return CType(Me("EODLock"),Boolean)
                End Get
                Set
                    Me("EODLock") = value
                End Set
            End Property

            Public Property Description() As String
                Get
                    Return CType(Me("Description"),String)
                End Get
                Set
                    Me("Description") = value
                End Set
            End Property

            Public Property Address() As String
                Get
                    Return CType(Me("Address"),String)
                End Get
                Set
                    Me("Address") = value
                End Set
            End Property

            Public Property PostCode() As String
                Get
                    Return CType(Me("PostCode"),String)
                End Get
                Set
                    Me("PostCode") = value
                End Set
            End Property

            Public Property City() As String
                Get
                    Return CType(Me("City"),String)
                End Get
                Set
                    Me("City") = value
                End Set
            End Property

            Public Property State() As String
                Get
                    Return CType(Me("State"),String)
                End Get
                Set
                    Me("State") = value
                End Set
            End Property

            Public Property Country() As String
                Get
                    Return CType(Me("Country"),String)
                End Get
                Set
                    Me("Country") = value
                End Set
            End Property

            Public Property Tel() As String
                Get
                    Return CType(Me("Tel"),String)
                End Get
                Set
                    Me("Tel") = value
                End Set
            End Property

            Public Property Fax() As String
                Get
                    Return CType(Me("Fax"),String)
                End Get
                Set
                    Me("Fax") = value
                End Set
            End Property

            ''' <summary>
            ''' Integer column. A DBNull throws on read, as with the other value-type properties of
            ''' this row.
            ''' </summary>
            Public Property MthEndCloseDay() As Integer
                Get
                    Return CType(Me("MthEndCloseDay"),Integer)
                End Get
                Set
                    Me("MthEndCloseDay") = value
                End Set
            End Property

            Public Property RptPathStr() As String
                Get
                    Return CType(Me("RptPathStr"),String)
                End Get
                Set
                    Me("RptPathStr") = value
                End Set
            End Property

            ''' <summary>
            ''' Date getter with no null handling. A DBNull throws InvalidCastException, so callers
            ''' that accept a missing business date must test IsNull("BizDate") first.
            ''' </summary>
            Public Property BizDate() As Date
                Get
                    Return CType(Me("BizDate"),Date)
                End Get
                Set
                    Me("BizDate") = value
                End Set
            End Property

            ''' <summary>
            ''' Same rule as BizDate: reading an unset LstBizDate throws instead of returning a
            ''' default date.
            ''' </summary>
            Public Property LstBizDate() As Date
                Get
                    Return CType(Me("LstBizDate"),Date)
                End Get
                Set
                    Me("LstBizDate") = value
                End Set
            End Property

            ''' <summary>
            ''' Reading an unset CloseDate throws, just like the other Date properties of this row.
            ''' </summary>
            Public Property CloseDate() As Date
                Get
                    Return CType(Me("CloseDate"),Date)
                End Get
                Set
                    Me("CloseDate") = value
                End Set
            End Property

            Public Property CurrCloseSequence() As Integer
                Get
                    Return CType(Me("CurrCloseSequence"),Integer)
                End Get
                Set
                    Me("CurrCloseSequence") = value
                End Set
            End Property

            ''' <summary>
            ''' Casts the stored Object to Byte(). A DBNull throws, so an absent logo must be tested
            ''' with IsNull("CompanyLogo") before use.
            ''' </summary>
            Public Property CompanyLogo() As Byte()
                Get
                    Return CType(Me("CompanyLogo"),Byte())
                End Get
                Set
                    Me("CompanyLogo") = value
                End Set
            End Property

            ''' <summary>
            ''' Date column read without null handling. An empty RollCheckDate throws on read.
            ''' </summary>
            Public Property RollCheckDate() As Date
                Get
                    Return CType(Me("RollCheckDate"),Date)
                End Get
                Set
                    Me("RollCheckDate") = value
                End Set
            End Property

            Public Property ProcessType() As String
                Get
                    Return CType(Me("ProcessType"),String)
                End Get
                Set
                    Me("ProcessType") = value
                End Set
            End Property

            ''' <summary>
            ''' Stored as Double. Assigning an Integer widens it to Double before it reaches the
            ''' column, so a rate of 6 reads back as 6.0.
            ''' </summary>
            Public Property GSTRate() As Double
                Get
                    Return CType(Me("GSTRate"),Double)
                End Get
                Set
                    Me("GSTRate") = value
                End Set
            End Property

            ''' <summary>
            ''' An unset registration date throws on read rather than yielding a default.
            ''' </summary>
            Public Property GSTRegDate() As Date
                Get
                    Return CType(Me("GSTRegDate"),Date)
                End Get
                Set
                    Me("GSTRegDate") = value
                End Set
            End Property

            Public Property GSTRegNo() As String
                Get
                    Return CType(Me("GSTRegNo"),String)
                End Get
                Set
                    Me("GSTRegNo") = value
                End Set
            End Property

            ''' <summary>
            ''' Boolean cast of the raw value. DBNull throws, so the setting must be present in the
            ''' loaded row or checked with IsNull first.
            ''' </summary>
            Public Property SkipWeekendHoliday() As Boolean
                Get
                    Return CType(Me("SkipWeekendHoliday"),Boolean)
                End Get
                Set
                    Me("SkipWeekendHoliday") = value
                End Set
            End Property

            ''' <summary>
            ''' Date read without a null check, so an empty KeyInDate throws.
            ''' </summary>
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me("KeyInDate"),Date)
                End Get
                Set
                    Me("KeyInDate") = value
                End Set
            End Property

            Public Property KeyInBy() As String
                Get
                    Return CType(Me("KeyInBy"),String)
                End Get
                Set
                    Me("KeyInBy") = value
                End Set
            End Property

            ''' <summary>
            ''' String column. A DBNull value still throws InvalidCastException here instead of
            ''' returning Nothing.
            ''' </summary>
            Public Property GlobalCurrency() As String
                Get
                    Return CType(Me("GlobalCurrency"),String)
                End Get
                Set
                    Me("GlobalCurrency") = value
                End Set
            End Property
        End Class

        Partial Public Class GlobalCalsavoViewDataTable
            Inherits TypedTableBase(Of GlobalCalsavoViewRow)

            ''' <summary>
            ''' Declares no columns and no key, and skips BeginInit/EndInit because there is nothing
            ''' to set up. Any columns come from the data loaded into it. Without a key, duplicate
            ''' rows are allowed and Rows.Find throws MissingPrimaryKeyException.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "GlobalCalsavoView"
            End Sub

            ''' <summary>
            ''' Positional, typed access only. The row class exposes no columns, so values are read
            ''' by name.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As GlobalCalsavoViewRow
                Get
                    Return CType(Me.Rows(index),GlobalCalsavoViewRow)
                End Get
            End Property

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New GlobalCalsavoViewRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(GlobalCalsavoViewRow)
            End Function
        End Class

        Partial Public Class GlobalCalsavoViewRow
            Inherits DataRow

            ''' <summary>
            ''' Has no typed properties, since the table declares no columns. Read values with
            ''' Me("name") on whatever columns the loaded data brought.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class ProcessSequenceCalsavoDataTable
            Inherits TypedTableBase(Of ProcessSequenceCalsavoRow)

            ''' <summary>
            ''' Same name-then-InitClass order, giving the process-sequence table its four columns
            ''' and key.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "ProcessSequenceCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As ProcessSequenceCalsavoRow
                Get
                    Return CType(Me.Rows(index),ProcessSequenceCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' qScriptID is the key, so each script id appears once. Sequence is an Integer column.
            ''' RootScript and Description are plain nullable strings.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qScriptID", GetType(String))
                MyBase.Columns.Add("RootScript", GetType(String))
                MyBase.Columns.Add("Sequence", GetType(Integer))
                MyBase.Columns.Add("Description", GetType(String))
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qScriptID")}
            End Sub

            ''' <summary>
            ''' Returns a detached row. qScriptID must be set before Rows.Add, or the add fails on
            ''' the null key.
            ''' </summary>
            Public Function NewProcessSequenceCalsavoRow() As ProcessSequenceCalsavoRow
                Return CType(Me.NewRow,ProcessSequenceCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ProcessSequenceCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ProcessSequenceCalsavoRow)
            End Function
        End Class

        Partial Public Class ProcessSequenceCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' This row class has no typed properties. Read qScriptID, RootScript, Sequence and
            ''' Description by column name.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class aaAAACommonHolidayCalsavoDataTable
            Inherits TypedTableBase(Of aaAAACommonHolidayCalsavoRow)

            ''' <summary>
            ''' Builds the common-holiday table with its five columns and a two-column key.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "aaAAACommonHolidayCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Number of rows currently in the table: 0 for an empty table, so a For i = 0 To Count
            ''' - 1 loop over Item runs no times. Browsable(False) keeps it out of designer property
            ''' grids.
            ''' </summary>
            <Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Typed positional access. An index at or beyond Count throws from Rows.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As aaAAACommonHolidayCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaAAACommonHolidayCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' ComHolidayDate is a String column, not a Date. Key comparison is on text, so two
            ''' spellings of the same day in different formats count as different holidays.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qCountryID", GetType(String))
                MyBase.Columns.Add("ComHolidayDate", GetType(String))
                MyBase.Columns.Add("ComHolidayDesc", GetType(String))
                MyBase.Columns.Add("KeyInDate", GetType(Date))
                MyBase.Columns.Add("KeyInBy", GetType(String))
                ' Composite key: a country may list a holiday date only once, while the same date
                ' text may repeat across countries. Example: rows (A, "x") and (B, "x") are both
                ' accepted, but a second (A, "x") throws ConstraintException on add.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qCountryID"), MyBase.Columns("ComHolidayDate")}
            End Sub

            ''' <summary>
            ''' Returns a detached row. Set both qCountryID and ComHolidayDate before Rows.Add,
            ''' since neither key part may be null.
            ''' </summary>
            Public Function NewaaAAACommonHolidayCalsavoRow() As aaAAACommonHolidayCalsavoRow
                Return CType(Me.NewRow,aaAAACommonHolidayCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaAAACommonHolidayCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaAAACommonHolidayCalsavoRow)
            End Function
        End Class

        Partial Public Class aaAAACommonHolidayCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' The qCountryID column has no property here and is read through Me("qCountryID"). The
            ''' properties below cast raw values, and a DBNull throws InvalidCastException.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Returns the date exactly as stored text. Parsing it into a Date is left to the
            ''' caller.
            ''' </summary>
            Public Property ComHolidayDate() As String
                Get
                    Return CType(Me("ComHolidayDate"),String)
                End Get
                Set
                    Me("ComHolidayDate") = value
                End Set
            End Property

            Public Property ComHolidayDesc() As String
                Get
                    Return CType(Me("ComHolidayDesc"),String)
                End Get
                Set
                    Me("ComHolidayDesc") = value
                End Set
            End Property

            ''' <summary>
            ''' Date column cast without a null check. An empty KeyInDate throws on read.
            ''' </summary>
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me("KeyInDate"),Date)
                End Get
                Set
                    Me("KeyInDate") = value
                End Set
            End Property

            Public Property KeyInBy() As String
                Get
                    Return CType(Me("KeyInBy"),String)
                End Get
                Set
                    Me("KeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class aaAAACompanyCalsavoDataTable
            Inherits TypedTableBase(Of aaAAACompanyCalsavoRow)

            ''' <summary>
            ''' Builds the company table with its eighteen columns and its key.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "aaAAACompanyCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As aaAAACompanyCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaAAACompanyCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' City, state and country are held as id strings rather than names, in contrast to
            ''' GlobalCalsavo's City, State and Country text. All columns except qCompanyID are
            ''' nullable.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qCompanyID", GetType(String))
                MyBase.Columns.Add("CompanyCode", GetType(String))
                MyBase.Columns.Add("CompanyName", GetType(String))
                MyBase.Columns.Add("RegisterRef", GetType(String))
                MyBase.Columns.Add("BizType", GetType(String))
                MyBase.Columns.Add("Address", GetType(String))
                MyBase.Columns.Add("qCityID", GetType(String))
                MyBase.Columns.Add("PostCode", GetType(String))
                MyBase.Columns.Add("qStateID", GetType(String))
                MyBase.Columns.Add("qCountryID", GetType(String))
                MyBase.Columns.Add("Tel", GetType(String))
                MyBase.Columns.Add("Fax", GetType(String))
                MyBase.Columns.Add("Email", GetType(String))
                MyBase.Columns.Add("Website", GetType(String))
                MyBase.Columns.Add("CompanyLogo", GetType(Byte()))
                MyBase.Columns.Add("LogoPath", GetType(String))
                MyBase.Columns.Add("KeyInDate", GetType(Date))
                MyBase.Columns.Add("KeyInBy", GetType(String))
                ' One row per company id, enforced on add and merge while EnforceConstraints is
                ' on.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qCompanyID")}
            End Sub

            ''' <summary>
            ''' Returns a detached row. qCompanyID must be set before Rows.Add.
            ''' </summary>
            Public Function NewaaAAACompanyCalsavoRow() As aaAAACompanyCalsavoRow
                Return CType(Me.NewRow,aaAAACompanyCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaAAACompanyCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaAAACompanyCalsavoRow)
            End Function
        End Class

        Partial Public Class aaAAACompanyCalsavoRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Key column, never DBNull for a row already in the table. The remaining string
            ''' properties throw InvalidCastException when their column is DBNull.
            ''' </summary>
            Public Property qCompanyID() As String
                Get
                    Return CType(Me("qCompanyID"),String)
                End Get
                Set
                    Me("qCompanyID") = value
                End Set
            End Property

            Public Property CompanyCode() As String
                Get
                    Return CType(Me("CompanyCode"),String)
                End Get
                Set
                    Me("CompanyCode") = value
                End Set
            End Property

            Public Property CompanyName() As String
                Get
                    Return CType(Me("CompanyName"),String)
                End Get
                Set
                    Me("CompanyName") = value
                End Set
            End Property

            Public Property RegisterRef() As String
                Get
                    Return CType(Me("RegisterRef"),String)
                End Get
                Set
                    Me("RegisterRef") = value
                End Set
            End Property

            Public Property BizType() As String
                Get
                    Return CType(Me("BizType"),String)
                End Get
                Set
                    Me("BizType") = value
                End Set
            End Property

            Public Property Address() As String
                Get
                    Return CType(Me("Address"),String)
                End Get
                Set
                    Me("Address") = value
                End Set
            End Property

            Public Property qCityID() As String
                Get
                    Return CType(Me("qCityID"),String)
                End Get
                Set
                    Me("qCityID") = value
                End Set
            End Property

            Public Property PostCode() As String
                Get
                    Return CType(Me("PostCode"),String)
                End Get
                Set
                    Me("PostCode") = value
                End Set
            End Property

            Public Property qStateID() As String
                Get
                    Return CType(Me("qStateID"),String)
                End Get
                Set
                    Me("qStateID") = value
                End Set
            End Property

            Public Property qCountryID() As String
                Get
                    Return CType(Me("qCountryID"),String)
                End Get
                Set
                    Me("qCountryID") = value
                End Set
            End Property

            Public Property Tel() As String
                Get
                    Return CType(Me("Tel"),String)
                End Get
                Set
                    Me("Tel") = value
                End Set
            End Property

            Public Property Fax() As String
                Get
                    Return CType(Me("Fax"),String)
                End Get
                Set
                    Me("Fax") = value
                End Set
            End Property

            Public Property Email() As String
                Get
                    Return CType(Me("Email"),String)
                End Get
                Set
                    Me("Email") = value
                End Set
            End Property

            Public Property Website() As String
                Get
                    Return CType(Me("Website"),String)
                End Get
                Set
                    Me("Website") = value
                End Set
            End Property

            ''' <summary>
            ''' Byte() cast of the stored logo. An absent logo is DBNull and throws on read, so
            ''' check IsNull("CompanyLogo") first.
            ''' </summary>
            Public Property CompanyLogo() As Byte()
                Get
                    Return CType(Me("CompanyLogo"),Byte())
                End Get
                Set
                    Me("CompanyLogo") = value
                End Set
            End Property

            Public Property LogoPath() As String
                Get
                    Return CType(Me("LogoPath"),String)
                End Get
                Set
                    Me("LogoPath") = value
                End Set
            End Property

            ''' <summary>
            ''' Date cast without null handling. An unset KeyInDate throws on read.
            ''' </summary>
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me("KeyInDate"),Date)
                End Get
                Set
                    Me("KeyInDate") = value
                End Set
            End Property

            Public Property KeyInBy() As String
                Get
                    Return CType(Me("KeyInBy"),String)
                End Get
                Set
                    Me("KeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class aaAAAHolidayCalsavoDataTable
            Inherits TypedTableBase(Of aaAAAHolidayCalsavoRow)

            ''' <summary>
            ''' Builds the state-level holiday table with six columns and a three-column key.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "aaAAAHolidayCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Row count of the table, the same as Rows.Count and 0 when empty. It is hidden from
            ''' designers by Browsable(False).
            ''' </summary>
            <Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As aaAAAHolidayCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaAAAHolidayCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Unlike the common-holiday table, HolidayDate here is a real Date column, so keys
            ''' compare as dates, including time of day.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qCountryID", GetType(String))
                MyBase.Columns.Add("qStateID", GetType(String))
                MyBase.Columns.Add("HolidayDate", GetType(Date))
                MyBase.Columns.Add("HolidayDesc", GetType(String))
                MyBase.Columns.Add("KeyInDate", GetType(Date))
                MyBase.Columns.Add("KeyInBy", GetType(String))
                ' A holiday is unique per country, state and date together. Example: (A, S1, d)
                ' and (A, S2, d) can both exist, but adding (A, S1, d) again throws
                ' ConstraintException. None of the three parts may be null.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qCountryID"), MyBase.Columns("qStateID"), MyBase.Columns("HolidayDate")}
            End Sub

            ''' <summary>
            ''' Returns a detached row. All three key columns must be set before Rows.Add.
            ''' </summary>
            Public Function NewaaAAAHolidayCalsavoRow() As aaAAAHolidayCalsavoRow
                Return CType(Me.NewRow,aaAAAHolidayCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaAAAHolidayCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaAAAHolidayCalsavoRow)
            End Function
        End Class

        Partial Public Class aaAAAHolidayCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' qCountryID and qStateID have no properties here and are read by column name. The
            ''' typed getters below throw on DBNull.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Returns a Date, whereas the common-holiday date is returned as a String.
            ''' </summary>
            Public Property HolidayDate() As Date
                Get
                    Return CType(Me("HolidayDate"),Date)
                End Get
                Set
                    Me("HolidayDate") = value
                End Set
            End Property

            Public Property HolidayDesc() As String
                Get
                    Return CType(Me("HolidayDesc"),String)
                End Get
                Set
                    Me("HolidayDesc") = value
                End Set
            End Property

            ''' <summary>
            ''' Cast without null handling. An empty KeyInDate throws on read.
            ''' </summary>
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me("KeyInDate"),Date)
                End Get
                Set
                    Me("KeyInDate") = value
                End Set
            End Property

            Public Property KeyInBy() As String
                Get
                    Return CType(Me("KeyInBy"),String)
                End Get
                Set
                    Me("KeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class sp_ClosingDateHstFormatDataTable
            Inherits TypedTableBase(Of sp_ClosingDateHstFormatRow)

            ''' <summary>
            ''' Builds a one-column table of close dates.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ClosingDateHstFormat"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_ClosingDateHstFormatRow
                Get
                    Return CType(Me.Rows(index),sp_ClosingDateHstFormatRow)
                End Get
            End Property

            ''' <summary>
            ''' Declares no key, so the same date may appear many times and Rows.Find throws
            ''' MissingPrimaryKeyException. Rows must be scanned or filtered with Select.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("CloseDate", GetType(Date))
            End Sub

            ''' <summary>
            ''' Returns a detached row. No key check happens on add, since the table has no key.
            ''' </summary>
            Public Function Newsp_ClosingDateHstFormatRow() As sp_ClosingDateHstFormatRow
                Return CType(Me.NewRow,sp_ClosingDateHstFormatRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_ClosingDateHstFormatRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_ClosingDateHstFormatRow)
            End Function
        End Class

        Partial Public Class sp_ClosingDateHstFormatRow
            Inherits DataRow

            ''' <summary>
            ''' This row has no typed property. CloseDate is read with Me("CloseDate").
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class sp_ComponentDefaultLookUpDataTable
            Inherits TypedTableBase(Of sp_ComponentDefaultLookUpRow)

            ''' <summary>
            ''' Declares no columns and no key. Its shape comes entirely from the data loaded into
            ''' it, and NewRow before that yields a row with no fields.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ComponentDefaultLookUp"
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_ComponentDefaultLookUpRow
                Get
                    Return CType(Me.Rows(index),sp_ComponentDefaultLookUpRow)
                End Get
            End Property

            ''' <summary>
            ''' Still keeps every row typed as sp_ComponentDefaultLookUpRow, so the Item cast holds
            ''' even though the row class has no properties.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_ComponentDefaultLookUpRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_ComponentDefaultLookUpRow)
            End Function
        End Class

        Partial Public Class sp_ComponentDefaultLookUpRow
            Inherits DataRow

            ''' <summary>
            ''' No typed properties. Values are read by name from whatever columns the loaded data
            ''' supplied.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class sp_DynamicLoopUpDataTable
            Inherits TypedTableBase(Of sp_DynamicLoopUpRow)

            ''' <summary>
            ''' Same pattern as sp_ComponentDefaultLookUp: there are no declared columns, and any
            ''' columns come with the data.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_DynamicLoopUp"
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_DynamicLoopUpRow
                Get
                    Return CType(Me.Rows(index),sp_DynamicLoopUpRow)
                End Get
            End Property

            ''' <summary>
            ''' Keeps the typed row class for every row, which the Item cast relies on.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_DynamicLoopUpRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_DynamicLoopUpRow)
            End Function
        End Class

        Partial Public Class sp_DynamicLoopUpRow
            Inherits DataRow

            ''' <summary>
            ''' No typed properties. Read fields by column name.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class v_GlobalSequenceDataTable
            Inherits TypedTableBase(Of v_GlobalSequenceRow)

            ''' <summary>
            ''' Builds a five-column table with no key.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "v_GlobalSequence"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As v_GlobalSequenceRow
                Get
                    Return CType(Me.Rows(index),v_GlobalSequenceRow)
                End Get
            End Property

            ''' <summary>
            ''' Description and Description1 are separate columns with distinct names. Without a
            ''' key, duplicate rows are accepted and Rows.Find throws MissingPrimaryKeyException.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("Description", GetType(String))
                MyBase.Columns.Add("BizDate", GetType(Date))
                MyBase.Columns.Add("EODLock", GetType(Boolean))
                MyBase.Columns.Add("Description1", GetType(String))
                MyBase.Columns.Add("CurrSequence", GetType(Integer))
            End Sub

            ''' <summary>
            ''' Returns a detached row. Rows.Add performs no key check here.
            ''' </summary>
            Public Function Newv_GlobalSequenceRow() As v_GlobalSequenceRow
                Return CType(Me.NewRow,v_GlobalSequenceRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_GlobalSequenceRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_GlobalSequenceRow)
            End Function
        End Class

        Partial Public Class v_GlobalSequenceRow
            Inherits DataRow

            ''' <summary>
            ''' Built only through the table's NewRowFromBuilder. Every property below casts the raw
            ''' value and throws InvalidCastException on DBNull.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' First of two description columns. This one maps to the "Description" column only.
            ''' </summary>
            Public Property Description() As String
                Get
                    Return CType(Me("Description"),String)
                End Get
                Set
                    Me("Description") = value
                End Set
            End Property

            ''' <summary>
            ''' Date cast with no null handling. An empty BizDate throws on read.
            ''' </summary>
            Public Property BizDate() As Date
                Get
                    Return CType(Me("BizDate"),Date)
                End Get
                Set
                    Me("BizDate") = value
                End Set
            End Property

            ''' <summary>
            ''' Boolean cast. A missing EODLock throws rather than reading False.
            ''' </summary>
            Public Property EODLock() As Boolean
                Get
                    Return CType(Me("EODLock"),Boolean)
                End Get
                Set
                    Me("EODLock") = value
                End Set
            End Property

            ''' <summary>
            ''' Maps to the separate "Description1" column, not to Description.
            ''' </summary>
            Public Property Description1() As String
                Get
                    Return CType(Me("Description1"),String)
                End Get
                Set
                    Me("Description1") = value
                End Set
            End Property

            ''' <summary>
            ''' Integer cast. A DBNull in CurrSequence throws, so test IsNull("CurrSequence") when
            ''' the value may be absent.
            ''' </summary>
            Public Property CurrSequence() As Integer
                Get
                    Return CType(Me("CurrSequence"),Integer)
                End Get
                Set
                    Me("CurrSequence") = value
                End Set
            End Property
        End Class
    End Class
End Namespace
