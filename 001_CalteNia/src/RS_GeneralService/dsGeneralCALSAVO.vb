' Typed dataset dsGeneralCALSAVO (namespace RS_GeneralService), written from its callers in CalteNia and
' UnitReg: only the tables, columns and members they use. Tables that the callers only pass
' along have no columns of their own; a table read from the server takes the columns its data
' carries.
Option Strict Off
Option Explicit On

Imports System.Data

Namespace RS_GeneralService

    <Global.System.Serializable()>  _
    Partial Public Class dsGeneralCALSAVO
        Inherits DataSet

        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the fourteen tables and their keys are set up
        ''' as one initialization step. Each call to New yields a separate dataset whose tables are
        ''' all empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Sets the dataset-level identity used in XML and serialization first, then creates and
        ''' registers every table.
        ''' </summary>
        Private Sub InitClass()
            ' DataSetName becomes the root element name when the dataset is written as XML and the
            ' dataset name in its schema, so changing it changes the XML shape other parties see.
            Me.DataSetName = "dsGeneralCALSAVO"
            Me.Prefix = ""
            ' This namespace is written into the serialized data and schema, so XML produced by
            ' this dataset carries it. An empty Prefix means elements are written without a
            ' namespace prefix.
            Me.Namespace = "http://tempuri.org/dsGeneralCALSAVO.xsd"
            ' With constraints enforced, each table's primary key is checked whenever a row is
            ' added to a table or a key value changes. A repeated key raises ConstraintException,
            ' and a DBNull key column is refused because setting PrimaryKey disallows nulls in
            ' those columns.
            Me.EnforceConstraints = true
            ' IncludeSchema makes the serialized dataset carry its full table and column schema
            ' along with the rows, not the row data alone.
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            ' Tables are added in this order, so positions in Tables run from 0 for
            ' AttributeCalsavo to 13 for aaAAATaxRateCalsavo, and lookups by number depend on it.
            ' Each TableName must stay unique within the dataset, or Add throws
            ' DuplicateNameException.
            MyBase.Tables.Add(New AttributeCalsavoDataTable())
            MyBase.Tables.Add(New AttributeCodeCalsavoDataTable())
            MyBase.Tables.Add(New BenchMarkCalsavoDataTable())
            MyBase.Tables.Add(New CampaignCalsavoDataTable())
            MyBase.Tables.Add(New ChargeCodeCalsavoDataTable())
            MyBase.Tables.Add(New CounterPartyCalsavoDataTable())
            MyBase.Tables.Add(New CurrencyCalsavoDataTable())
            MyBase.Tables.Add(New PlanCalsavoDataTable())
            MyBase.Tables.Add(New ReportWizardCalsavoDataTable())
            MyBase.Tables.Add(New _EmailNotificationDataTable())
            MyBase.Tables.Add(New _EmailSettingDataTable())
            MyBase.Tables.Add(New aaAAACurrencyRateCalsavoDataTable())
            MyBase.Tables.Add(New aaAAARunningNoPrefCalsavoDataTable())
            MyBase.Tables.Add(New aaAAATaxRateCalsavoDataTable())
        End Sub

        Partial Public Class AttributeCalsavoDataTable
            Inherits TypedTableBase(Of AttributeCalsavoRow)

            ''' <summary>
            ''' TableName is set before the columns are built. It is the key for the dataset's
            ''' Tables(name) lookup and the element name for this table's rows in XML. InitClass
            ''' runs between BeginInit and EndInit so the column and key setup completes together.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AttributeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Casts the row at that position. An index below 0, or at or beyond Rows.Count, throws
            ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder makes every row
            ''' of this table an AttributeCalsavoRow.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As AttributeCalsavoRow
                Get
                    Return CType(Me.Rows(index),AttributeCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Columns are added in this order, fixing ordinal positions 0 to 4 for AttributeCode,
            ''' Attribute, Description, KeyInDate and KeyInBy. Any access by ordinal rather than by
            ''' name depends on this order.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("AttributeCode", GetType(String))
                MyBase.Columns.Add("Attribute", GetType(String))
                MyBase.Columns.Add("Description", GetType(String))
                MyBase.Columns.Add("KeyInDate", GetType(Date))
                MyBase.Columns.Add("KeyInBy", GetType(String))
                ' The key is composite, so rows clash only when both columns match. Code "A1" with
                ' Attribute "X" and code "A1" with Attribute "Y" are two valid rows, while a
                ' second ("A1","X") is rejected. Neither key column accepts DBNull.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("AttributeCode"), MyBase.Columns("Attribute")}
            End Sub

            ''' <summary>
            ''' NewRow builds a detached row carrying this table's columns with every value DBNull.
            ''' The row belongs to no table until it is added to Rows, and reading a typed property
            ''' before setting it throws.
            ''' </summary>
            Public Function NewAttributeCalsavoRow() As AttributeCalsavoRow
                Return CType(Me.NewRow,AttributeCalsavoRow)
            End Function

            ''' <summary>
            ''' The base table calls this each time it creates a row, for NewRow and for rows loaded
            ''' by Merge, Load or ReadXml. Returning the typed class here is what lets the casts in
            ''' Item and NewAttributeCalsavoRow succeed; a plain DataRow would make them throw
            ''' InvalidCastException.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AttributeCalsavoRow(builder)
            End Function

            ''' <summary>
            ''' Reports the row class to the base table so the row arrays it builds internally are
            ''' typed to match.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AttributeCalsavoRow)
            End Function
        End Class

        Partial Public Class AttributeCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' Friend means code outside the assembly cannot create rows directly and must go
            ''' through the table's NewRow path. That path supplies the builder carrying the table's
            ''' columns.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property AttributeCode() As String
                Get
                    ' CType on the stored object throws InvalidCastException when the value is
                    ' DBNull, which is the case for a column never set or loaded empty. Callers
                    ' must test IsNull("AttributeCode") before reading. The same holds for every
                    ' typed getter in this file.
                    Return CType(Me("AttributeCode"),String)
                End Get
                Set
                    ' Writes through the DataRow indexer. Once the row is in the table, a change
                    ' to this key column is checked against the composite key, and a clash raises
                    ' ConstraintException.
                    Me("AttributeCode") = value
                End Set
            End Property

            Public Property Attribute() As String
                Get
                    Return CType(Me("Attribute"),String)
                End Get
                Set
                    Me("Attribute") = value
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

            Public Property KeyInDate() As Date
                Get
                    ' A DBNull date throws here rather than returning a default date. A stored
                    ' value keeps its time part, since Date holds date and time together.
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

        Partial Public Class AttributeCodeCalsavoDataTable
            Inherits TypedTableBase(Of AttributeCodeCalsavoRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "AttributeCodeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As AttributeCodeCalsavoRow
                Get
                    Return CType(Me.Rows(index),AttributeCodeCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Only two columns are defined, and AttributeCodeCalsavoRow has no typed properties
            ''' for them. Both values are read and written by name, for example
            ''' row("AttributeCodeType").
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("AttributeCode", GetType(String))
                MyBase.Columns.Add("AttributeCodeType", GetType(String))
                ' Unlike AttributeCalsavo, the key here is AttributeCode alone, so each code can
                ' appear in this table just once.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("AttributeCode")}
            End Sub

            ''' <summary>
            ''' Returns a detached row with both columns DBNull. It must be filled and added to Rows
            ''' before the key check applies.
            ''' </summary>
            Public Function NewAttributeCodeCalsavoRow() As AttributeCodeCalsavoRow
                Return CType(Me.NewRow,AttributeCodeCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AttributeCodeCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AttributeCodeCalsavoRow)
            End Function
        End Class

        Partial Public Class AttributeCodeCalsavoRow
            Inherits DataRow

            ''' <summary>
            ''' The row exposes only the DataRow indexer. A misspelled column name used with it
            ''' fails at run time with ArgumentException rather than at compile time.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class BenchMarkCalsavoDataTable
            Inherits TypedTableBase(Of BenchMarkCalsavoRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "BenchMarkCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As BenchMarkCalsavoRow
                Get
                    Return CType(Me.Rows(index),BenchMarkCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Four columns are defined. Only Benchmark forms the key; Description and the
            ''' LastKeyIn pair may repeat across rows.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("Benchmark", GetType(String))
                MyBase.Columns.Add("Description", GetType(String))
                MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' With Benchmark as the only key column, adding a second row with the same
                ' Benchmark text throws ConstraintException while constraints are enforced.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("Benchmark")}
            End Sub

            Public Function NewBenchMarkCalsavoRow() As BenchMarkCalsavoRow
                Return CType(Me.NewRow,BenchMarkCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New BenchMarkCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BenchMarkCalsavoRow)
            End Function
        End Class

        Partial Public Class BenchMarkCalsavoRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property Benchmark() As String
                Get
                    ' Throws InvalidCastException if the key value is DBNull. That can only happen
                    ' on a detached row, because rows in the table cannot hold a null key.
                    Return CType(Me("Benchmark"),String)
                End Get
                Set
                    Me("Benchmark") = value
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

            Public Property LastKeyInDate() As Date
                Get
                    ' LastKeyInDate is an ordinary Date column. Nothing in this class fills it
                    ' automatically when a row changes, so it holds whatever the caller or loaded
                    ' data put there.
                    Return CType(Me("LastKeyInDate"),Date)
                End Get
                Set
                    Me("LastKeyInDate") = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me("LastKeyInBy"),String)
                End Get
                Set
                    Me("LastKeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class CampaignCalsavoDataTable
            Inherits TypedTableBase(Of CampaignCalsavoRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "CampaignCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As CampaignCalsavoRow
                Get
                    Return CType(Me.Rows(index),CampaignCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Ten columns are defined. Dates, decimals and strings keep their declared .NET types,
            ''' so a value loaded from data must convert to the column type or the load fails.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qCampaignCode", GetType(String))
                MyBase.Columns.Add("AccountCAT", GetType(String))
                ' StartDate and EndDate are independent columns. Nothing here requires EndDate to
                ' fall on or after StartDate, or either to be set at all.
                MyBase.Columns.Add("StartDate", GetType(Date))
                MyBase.Columns.Add("EndDate", GetType(Date))
                MyBase.Columns.Add("qAgentComCategory", GetType(String))
                MyBase.Columns.Add("qFundComCategory", GetType(String))
                ' upfrontRate and CommissionRate are Decimal columns, so a value such as 0.025 is
                ' stored exactly rather than as a binary fraction.
                MyBase.Columns.Add("upfrontRate", GetType(Decimal))
                MyBase.Columns.Add("CommissionRate", GetType(Decimal))
                MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' qCampaignCode alone identifies a campaign row. Two rows with the same code but
                ' different dates are rejected as duplicates.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qCampaignCode")}
            End Sub

            Public Function NewCampaignCalsavoRow() As CampaignCalsavoRow
                Return CType(Me.NewRow,CampaignCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New CampaignCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(CampaignCalsavoRow)
            End Function
        End Class

        Partial Public Class CampaignCalsavoRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qCampaignCode() As String
                Get
                    Return CType(Me("qCampaignCode"),String)
                End Get
                Set
                    Me("qCampaignCode") = value
                End Set
            End Property

            Public Property AccountCAT() As String
                Get
                    Return CType(Me("AccountCAT"),String)
                End Get
                Set
                    Me("AccountCAT") = value
                End Set
            End Property

            Public Property StartDate() As Date
                Get
                    ' Throws on DBNull, so a campaign loaded without a start date cannot be read
                    ' through this property until IsNull is checked.
                    Return CType(Me("StartDate"),Date)
                End Get
                Set
                    Me("StartDate") = value
                End Set
            End Property

            Public Property EndDate() As Date
                Get
                    Return CType(Me("EndDate"),Date)
                End Get
                Set
                    Me("EndDate") = value
                End Set
            End Property

            Public Property qAgentComCategory() As String
                Get
                    Return CType(Me("qAgentComCategory"),String)
                End Get
                Set
                    Me("qAgentComCategory") = value
                End Set
            End Property

            Public Property qFundComCategory() As String
                Get
                    Return CType(Me("qFundComCategory"),String)
                End Get
                Set
                    Me("qFundComCategory") = value
                End Set
            End Property

            Public Property upfrontRate() As Decimal
                Get
                    ' An unset rate is DBNull and throws here, while an explicit 0 returns 0. The
                    ' two cases differ and must be told apart with IsNull.
                    Return CType(Me("upfrontRate"),Decimal)
                End Get
                Set
                    Me("upfrontRate") = value
                End Set
            End Property

            Public Property CommissionRate() As Decimal
                Get
                    Return CType(Me("CommissionRate"),Decimal)
                End Get
                Set
                    Me("CommissionRate") = value
                End Set
            End Property

            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me("LastKeyInDate"),Date)
                End Get
                Set
                    Me("LastKeyInDate") = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me("LastKeyInBy"),String)
                End Get
                Set
                    Me("LastKeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class ChargeCodeCalsavoDataTable
            Inherits TypedTableBase(Of ChargeCodeCalsavoRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "ChargeCodeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As ChargeCodeCalsavoRow
                Get
                    Return CType(Me.Rows(index),ChargeCodeCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Nineteen columns: Description and CalcBasis, then Maximum and Minimum, then four
            ''' numbered groups of FixAmt, ThresholdAmt and ChargeRate, then the LastKeyIn pair. The
            ''' table only stores these values; no code here relates the groups or checks that
            ''' thresholds rise from group 1 to group 4.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qChargeCode", GetType(String))
                MyBase.Columns.Add("Description", GetType(String))
                MyBase.Columns.Add("CalcBasis", GetType(String))
                MyBase.Columns.Add("Maximum", GetType(Decimal))
                MyBase.Columns.Add("Minimum", GetType(Decimal))
                MyBase.Columns.Add("FixAmt1", GetType(Decimal))
                MyBase.Columns.Add("ThresholdAmt1", GetType(Decimal))
                MyBase.Columns.Add("ChargeRate1", GetType(Decimal))
                MyBase.Columns.Add("FixAmt2", GetType(Decimal))
                MyBase.Columns.Add("ThresholdAmt2", GetType(Decimal))
                MyBase.Columns.Add("ChargeRate2", GetType(Decimal))
                MyBase.Columns.Add("FixAmt3", GetType(Decimal))
                MyBase.Columns.Add("ThresholdAmt3", GetType(Decimal))
                MyBase.Columns.Add("ChargeRate3", GetType(Decimal))
                MyBase.Columns.Add("FixAmt4", GetType(Decimal))
                MyBase.Columns.Add("ThresholdAmt4", GetType(Decimal))
                MyBase.Columns.Add("ChargeRate4", GetType(Decimal))
                MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' qChargeCode is the sole key, so each charge code holds exactly one set of four
                ' groups, Maximum and Minimum.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qChargeCode")}
            End Sub

            Public Function NewChargeCodeCalsavoRow() As ChargeCodeCalsavoRow
                Return CType(Me.NewRow,ChargeCodeCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ChargeCodeCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ChargeCodeCalsavoRow)
            End Function
        End Class

        Partial Public Class ChargeCodeCalsavoRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qChargeCode() As String
                Get
                    Return CType(Me("qChargeCode"),String)
                End Get
                Set
                    Me("qChargeCode") = value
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

            Public Property CalcBasis() As String
                Get
                    ' CalcBasis is free text with no list of allowed values enforced here.
                    Return CType(Me("CalcBasis"),String)
                End Get
                Set
                    Me("CalcBasis") = value
                End Set
            End Property

            Public Property Maximum() As Decimal
                Get
                    ' Maximum and Minimum are plain stored decimals. Nothing in this class checks
                    ' that Minimum does not exceed Maximum.
                    Return CType(Me("Maximum"),Decimal)
                End Get
                Set
                    Me("Maximum") = value
                End Set
            End Property

            Public Property Minimum() As Decimal
                Get
                    Return CType(Me("Minimum"),Decimal)
                End Get
                Set
                    Me("Minimum") = value
                End Set
            End Property

            Public Property FixAmt1() As Decimal
                Get
                    ' Each numbered FixAmt, ThresholdAmt and ChargeRate getter reads its own
                    ' column by exact name. Renaming a column in InitClass without updating its
                    ' getter makes that getter throw ArgumentException.
                    Return CType(Me("FixAmt1"),Decimal)
                End Get
                Set
                    Me("FixAmt1") = value
                End Set
            End Property

            Public Property ThresholdAmt1() As Decimal
                Get
                    Return CType(Me("ThresholdAmt1"),Decimal)
                End Get
                Set
                    Me("ThresholdAmt1") = value
                End Set
            End Property

            Public Property ChargeRate1() As Decimal
                Get
                    Return CType(Me("ChargeRate1"),Decimal)
                End Get
                Set
                    Me("ChargeRate1") = value
                End Set
            End Property

            Public Property FixAmt2() As Decimal
                Get
                    Return CType(Me("FixAmt2"),Decimal)
                End Get
                Set
                    Me("FixAmt2") = value
                End Set
            End Property

            Public Property ThresholdAmt2() As Decimal
                Get
                    Return CType(Me("ThresholdAmt2"),Decimal)
                End Get
                Set
                    Me("ThresholdAmt2") = value
                End Set
            End Property

            Public Property ChargeRate2() As Decimal
                Get
                    Return CType(Me("ChargeRate2"),Decimal)
                End Get
                Set
                    Me("ChargeRate2") = value
                End Set
            End Property

            Public Property FixAmt3() As Decimal
                Get
                    Return CType(Me("FixAmt3"),Decimal)
                End Get
                Set
                    Me("FixAmt3") = value
                End Set
            End Property

            Public Property ThresholdAmt3() As Decimal
                Get
                    Return CType(Me("ThresholdAmt3"),Decimal)
                End Get
                Set
                    Me("ThresholdAmt3") = value
                End Set
            End Property

            Public Property ChargeRate3() As Decimal
                Get
                    Return CType(Me("ChargeRate3"),Decimal)
                End Get
                Set
                    Me("ChargeRate3") = value
                End Set
            End Property

            Public Property FixAmt4() As Decimal
                Get
                    Return CType(Me("FixAmt4"),Decimal)
                End Get
                Set
                    Me("FixAmt4") = value
                End Set
            End Property

            Public Property ThresholdAmt4() As Decimal
                Get
                    Return CType(Me("ThresholdAmt4"),Decimal)
                End Get
                Set
                    Me("ThresholdAmt4") = value
                End Set
            End Property

            Public Property ChargeRate4() As Decimal
                Get
                    ' The fourth group's getters behave like the first's, each throwing on DBNull.
                    ' A charge code using fewer groups leaves the unused ones null, and reading
                    ' them here fails.
                    Return CType(Me("ChargeRate4"),Decimal)
                End Get
                Set
                    Me("ChargeRate4") = value
                End Set
            End Property

            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me("LastKeyInDate"),Date)
                End Get
                Set
                    Me("LastKeyInDate") = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me("LastKeyInBy"),String)
                End Get
                Set
                    Me("LastKeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class CounterPartyCalsavoDataTable
            Inherits TypedTableBase(Of CounterPartyCalsavoRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "CounterPartyCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As CounterPartyCalsavoRow
                Get
                    Return CType(Me.Rows(index),CounterPartyCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Eight columns hold party details. CPType is the only numeric one, stored as Integer.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qCPCode", GetType(String))
                MyBase.Columns.Add("CPName", GetType(String))
                MyBase.Columns.Add("CPType", GetType(Integer))
                MyBase.Columns.Add("Address", GetType(String))
                MyBase.Columns.Add("Tel", GetType(String))
                MyBase.Columns.Add("Mobile", GetType(String))
                MyBase.Columns.Add("KeyInDate", GetType(Date))
                MyBase.Columns.Add("KeyInBy", GetType(String))
                ' qCPCode alone is the key, so the same name or address may appear under several
                ' codes.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qCPCode")}
            End Sub

            Public Function NewCounterPartyCalsavoRow() As CounterPartyCalsavoRow
                Return CType(Me.NewRow,CounterPartyCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New CounterPartyCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(CounterPartyCalsavoRow)
            End Function
        End Class

        Partial Public Class CounterPartyCalsavoRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qCPCode() As String
                Get
                    Return CType(Me("qCPCode"),String)
                End Get
                Set
                    Me("qCPCode") = value
                End Set
            End Property

            Public Property CPName() As String
                Get
                    Return CType(Me("CPName"),String)
                End Get
                Set
                    Me("CPName") = value
                End Set
            End Property

            Public Property CPType() As Integer
                Get
                    ' CType to Integer throws on DBNull. With Option Strict Off, the setter takes
                    ' an Integer, so only whole numbers reach the column through this property.
                    Return CType(Me("CPType"),Integer)
                End Get
                Set
                    Me("CPType") = value
                End Set
            End Property

            Public Property Address() As String
                Get
                    ' Address, Tel and Mobile are unconstrained strings; their length and format
                    ' are not checked here.
                    Return CType(Me("Address"),String)
                End Get
                Set
                    Me("Address") = value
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

            Public Property Mobile() As String
                Get
                    Return CType(Me("Mobile"),String)
                End Get
                Set
                    Me("Mobile") = value
                End Set
            End Property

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

        Partial Public Class CurrencyCalsavoDataTable
            Inherits TypedTableBase(Of CurrencyCalsavoRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "CurrencyCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As CurrencyCalsavoRow
                Get
                    Return CType(Me.Rows(index),CurrencyCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' A four-column lookup table of currency codes and descriptions.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qCurrCode", GetType(String))
                MyBase.Columns.Add("CurrencyDesc", GetType(String))
                MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' qCurrCode is the key, making each currency code unique in this table.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qCurrCode")}
            End Sub

            Public Function NewCurrencyCalsavoRow() As CurrencyCalsavoRow
                Return CType(Me.NewRow,CurrencyCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New CurrencyCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(CurrencyCalsavoRow)
            End Function
        End Class

        Partial Public Class CurrencyCalsavoRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qCurrCode() As String
                Get
                    ' Key columns refuse DBNull once the row is in the table, so this getter
                    ' throws only on a detached row whose code was never set.
                    Return CType(Me("qCurrCode"),String)
                End Get
                Set
                    Me("qCurrCode") = value
                End Set
            End Property

            Public Property CurrencyDesc() As String
                Get
                    Return CType(Me("CurrencyDesc"),String)
                End Get
                Set
                    Me("CurrencyDesc") = value
                End Set
            End Property

            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me("LastKeyInDate"),Date)
                End Get
                Set
                    Me("LastKeyInDate") = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me("LastKeyInBy"),String)
                End Get
                Set
                    Me("LastKeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class PlanCalsavoDataTable
            Inherits TypedTableBase(Of PlanCalsavoRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "PlanCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As PlanCalsavoRow
                Get
                    Return CType(Me.Rows(index),PlanCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Same shape as CurrencyCalsavo: one key column, a description and the LastKeyIn pair.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qPlanCode", GetType(String))
                MyBase.Columns.Add("Description", GetType(String))
                MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                MyBase.Columns.Add("LastKeyInBy", GetType(String))
                ' Two plans with the same qPlanCode cannot coexist in the table.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qPlanCode")}
            End Sub

            Public Function NewPlanCalsavoRow() As PlanCalsavoRow
                Return CType(Me.NewRow,PlanCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New PlanCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(PlanCalsavoRow)
            End Function
        End Class

        Partial Public Class PlanCalsavoRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qPlanCode() As String
                Get
                    Return CType(Me("qPlanCode"),String)
                End Get
                Set
                    Me("qPlanCode") = value
                End Set
            End Property

            Public Property Description() As String
                Get
                    ' Throws when Description is DBNull, which the table allows because only the
                    ' key column refuses nulls.
                    Return CType(Me("Description"),String)
                End Get
                Set
                    Me("Description") = value
                End Set
            End Property

            Public Property LastKeyInDate() As Date
                Get
                    Return CType(Me("LastKeyInDate"),Date)
                End Get
                Set
                    Me("LastKeyInDate") = value
                End Set
            End Property

            Public Property LastKeyInBy() As String
                Get
                    Return CType(Me("LastKeyInBy"),String)
                End Get
                Set
                    Me("LastKeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class ReportWizardCalsavoDataTable
            Inherits TypedTableBase(Of ReportWizardCalsavoRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "ReportWizardCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Count returns Rows.Count directly. That total includes rows marked Deleted but not
            ''' yet removed by AcceptChanges. Browsable(false) keeps the property out of property
            ''' grids and designers.
            ''' </summary>
            <Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As ReportWizardCalsavoRow
                Get
                    Return CType(Me.Rows(index),ReportWizardCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Twelve columns, all strings apart from KeyInDate. The four Arr columns each hold one
            ''' string per report; this class does not split their contents.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qRepID", GetType(String))
                MyBase.Columns.Add("qRepGrp", GetType(String))
                MyBase.Columns.Add("RepDesc", GetType(String))
                MyBase.Columns.Add("ArrCaption", GetType(String))
                MyBase.Columns.Add("ArrCtlType", GetType(String))
                MyBase.Columns.Add("ArrDefValue", GetType(String))
                MyBase.Columns.Add("ArrParamName", GetType(String))
                MyBase.Columns.Add("RptPath", GetType(String))
                MyBase.Columns.Add("SubSearchInfo", GetType(String))
                ' Visible is a String column, not Boolean, so callers compare its text rather than
                ' test a flag.
                MyBase.Columns.Add("Visible", GetType(String))
                MyBase.Columns.Add("KeyInDate", GetType(Date))
                MyBase.Columns.Add("KeyInBy", GetType(String))
                ' qRepID alone is the key. qRepGrp may repeat, so several reports can share a
                ' group.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qRepID")}
            End Sub

            Public Function NewReportWizardCalsavoRow() As ReportWizardCalsavoRow
                Return CType(Me.NewRow,ReportWizardCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ReportWizardCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ReportWizardCalsavoRow)
            End Function
        End Class

        Partial Public Class ReportWizardCalsavoRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qRepID() As String
                Get
                    Return CType(Me("qRepID"),String)
                End Get
                Set
                    Me("qRepID") = value
                End Set
            End Property

            Public Property qRepGrp() As String
                Get
                    Return CType(Me("qRepGrp"),String)
                End Get
                Set
                    Me("qRepGrp") = value
                End Set
            End Property

            Public Property RepDesc() As String
                Get
                    Return CType(Me("RepDesc"),String)
                End Get
                Set
                    Me("RepDesc") = value
                End Set
            End Property

            Public Property ArrCaption() As String
                Get
                    Return CType(Me("ArrCaption"),String)
                End Get
                Set
                    Me("ArrCaption") = value
                End Set
            End Property

            Public Property ArrCtlType() As String
                Get
                    Return CType(Me("ArrCtlType"),String)
                End Get
                Set
                    Me("ArrCtlType") = value
                End Set
            End Property

            Public Property ArrDefValue() As String
                Get
                    Return CType(Me("ArrDefValue"),String)
                End Get
                Set
                    Me("ArrDefValue") = value
                End Set
            End Property

            Public Property ArrParamName() As String
                Get
                    Return CType(Me("ArrParamName"),String)
                End Get
                Set
                    Me("ArrParamName") = value
                End Set
            End Property

            Public Property RptPath() As String
                Get
                    ' RptPath is returned as stored; nothing here checks that it names an existing
                    ' file.
                    Return CType(Me("RptPath"),String)
                End Get
                Set
                    Me("RptPath") = value
                End Set
            End Property

            Public Property SubSearchInfo() As String
                Get
                    Return CType(Me("SubSearchInfo"),String)
                End Get
                Set
                    Me("SubSearchInfo") = value
                End Set
            End Property

            Public Property Visible() As String
                Get
                    ' Returns the stored text and throws InvalidCastException on DBNull, as every
                    ' getter in this file does.
                    Return CType(Me("Visible"),String)
                End Get
                Set
                    Me("Visible") = value
                End Set
            End Property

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

        Partial Public Class _EmailNotificationDataTable
            Inherits TypedTableBase(Of _EmailNotificationRow)

            ''' <summary>
            ''' Unlike every other table here, the constructor sets only the name and never calls
            ''' BeginInit, InitClass or EndInit. The table therefore starts with zero columns and no
            ''' primary key, has nothing for constraints to check, and its columns come only from
            ''' data later merged or read into it.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "_EmailNotification"
            End Sub

            ''' <summary>
            ''' Rows come back typed even though the table defines no columns, because
            ''' NewRowFromBuilder below still creates _EmailNotificationRow.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As _EmailNotificationRow
                Get
                    Return CType(Me.Rows(index),_EmailNotificationRow)
                End Get
            End Property

            ''' <summary>
            ''' Guarantees that every row added through Merge, Load or ReadXml is a
            ''' _EmailNotificationRow, so the cast in Item holds.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _EmailNotificationRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_EmailNotificationRow)
            End Function
        End Class

        Partial Public Class _EmailNotificationRow
            Inherits DataRow

            ''' <summary>
            ''' The row class has no properties, so any column this table gains is read by name
            ''' through the indexer.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class _EmailSettingDataTable
            Inherits TypedTableBase(Of _EmailSettingRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "_EmailSetting"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As _EmailSettingRow
                Get
                    Return CType(Me.Rows(index),_EmailSettingRow)
                End Get
            End Property

            ''' <summary>
            ''' Appends a row already created by New_EmailSettingRow on this table. A row belonging
            ''' to another table or already added throws ArgumentException. A repeated
            ''' qEmailSettingID raises ConstraintException, and a DBNull one is refused by the key
            ''' column.
            ''' </summary>
            Public Overloads Sub Add_EmailSettingRow(ByVal row As _EmailSettingRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Fifteen columns: fourteen strings and the Integer EmailPort. The five numbered
            ''' EmailLine columns are separate fields, and nothing here joins them.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qEmailSettingID", GetType(String))
                MyBase.Columns.Add("EmailFilePath", GetType(String))
                MyBase.Columns.Add("EmailLine1", GetType(String))
                MyBase.Columns.Add("EmailLine2", GetType(String))
                MyBase.Columns.Add("EmailLine3", GetType(String))
                MyBase.Columns.Add("EmailLine4", GetType(String))
                MyBase.Columns.Add("EmailLine5", GetType(String))
                MyBase.Columns.Add("EmailCc", GetType(String))
                MyBase.Columns.Add("AttachmentPassword", GetType(String))
                MyBase.Columns.Add("EmailSubject", GetType(String))
                MyBase.Columns.Add("EmailUser", GetType(String))
                MyBase.Columns.Add("EmailAddress", GetType(String))
                MyBase.Columns.Add("EmailPassword", GetType(String))
                MyBase.Columns.Add("EmailHost", GetType(String))
                ' EmailPort is the table's only numeric column. Loaded data whose value cannot
                ' convert to Integer fails when it is stored.
                MyBase.Columns.Add("EmailPort", GetType(Integer))
                ' Each qEmailSettingID selects one settings row, so a second row with the same ID
                ' cannot be added.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qEmailSettingID")}
            End Sub

            ''' <summary>
            ''' The returned row is detached with every column DBNull. Fill at least qEmailSettingID
            ''' before passing it to Add_EmailSettingRow.
            ''' </summary>
            Public Function New_EmailSettingRow() As _EmailSettingRow
                Return CType(Me.NewRow,_EmailSettingRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _EmailSettingRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_EmailSettingRow)
            End Function
        End Class

        Partial Public Class _EmailSettingRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qEmailSettingID() As String
                Get
                    Return CType(Me("qEmailSettingID"),String)
                End Get
                Set
                    Me("qEmailSettingID") = value
                End Set
            End Property

            Public Property EmailFilePath() As String
                Get
                    Return CType(Me("EmailFilePath"),String)
                End Get
                Set
                    Me("EmailFilePath") = value
                End Set
            End Property

            Public Property EmailLine1() As String
                Get
                    ' Each numbered line getter reads only its own column. An unused line left
                    ' DBNull throws here rather than returning an empty string.
                    Return CType(Me("EmailLine1"),String)
                End Get
                Set
                    Me("EmailLine1") = value
                End Set
            End Property

            Public Property EmailLine2() As String
                Get
                    Return CType(Me("EmailLine2"),String)
                End Get
                Set
                    Me("EmailLine2") = value
                End Set
            End Property

            Public Property EmailLine3() As String
                Get
                    Return CType(Me("EmailLine3"),String)
                End Get
                Set
                    Me("EmailLine3") = value
                End Set
            End Property

            Public Property EmailLine4() As String
                Get
                    Return CType(Me("EmailLine4"),String)
                End Get
                Set
                    Me("EmailLine4") = value
                End Set
            End Property

            Public Property EmailLine5() As String
                Get
                    Return CType(Me("EmailLine5"),String)
                End Get
                Set
                    Me("EmailLine5") = value
                End Set
            End Property

            Public Property EmailCc() As String
                Get
                    Return CType(Me("EmailCc"),String)
                End Get
                Set
                    Me("EmailCc") = value
                End Set
            End Property

            Public Property AttachmentPassword() As String
                Get
                    Return CType(Me("AttachmentPassword"),String)
                End Get
                Set
                    Me("AttachmentPassword") = value
                End Set
            End Property

            Public Property EmailSubject() As String
                Get
                    Return CType(Me("EmailSubject"),String)
                End Get
                Set
                    Me("EmailSubject") = value
                End Set
            End Property

            Public Property EmailUser() As String
                Get
                    Return CType(Me("EmailUser"),String)
                End Get
                Set
                    Me("EmailUser") = value
                End Set
            End Property

            Public Property EmailAddress() As String
                Get
                    Return CType(Me("EmailAddress"),String)
                End Get
                Set
                    Me("EmailAddress") = value
                End Set
            End Property

            Public Property EmailPassword() As String
                Get
                    Return CType(Me("EmailPassword"),String)
                End Get
                Set
                    Me("EmailPassword") = value
                End Set
            End Property

            Public Property EmailHost() As String
                Get
                    Return CType(Me("EmailHost"),String)
                End Get
                Set
                    Me("EmailHost") = value
                End Set
            End Property

            Public Property EmailPort() As Integer
                Get
                    ' Throws on DBNull rather than returning a default port number, so callers
                    ' must check IsNull("EmailPort") before reading.
                    Return CType(Me("EmailPort"),Integer)
                End Get
                Set
                    Me("EmailPort") = value
                End Set
            End Property
        End Class

        Partial Public Class aaAAACurrencyRateCalsavoDataTable
            Inherits TypedTableBase(Of aaAAACurrencyRateCalsavoRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "aaAAACurrencyRateCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As aaAAACurrencyRateCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaAAACurrencyRateCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Nine columns. CurrencyDate comes first, and four of the columns together form the
            ''' key.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("CurrencyDate", GetType(Date))
                MyBase.Columns.Add("qCommodityCurrID", GetType(String))
                MyBase.Columns.Add("qPriceCurrID", GetType(String))
                MyBase.Columns.Add("FXSource", GetType(String))
                ' BuyRate and SellRate are Decimal, and CalcType is an Integer whose meaning is
                ' not defined in this class. No conversion formula is applied here.
                MyBase.Columns.Add("BuyRate", GetType(Decimal))
                MyBase.Columns.Add("SellRate", GetType(Decimal))
                MyBase.Columns.Add("CalcType", GetType(Integer))
                MyBase.Columns.Add("KeyInDate", GetType(Date))
                MyBase.Columns.Add("KeyInBy", GetType(String))
                ' The four-column key makes a rate unique per date, currency pair and source. Two
                ' rows with the same date and pair but different FXSource coexist. Date equality
                ' includes the time, so 00:00 and 09:30 on the same day count as different keys.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("CurrencyDate"), MyBase.Columns("qCommodityCurrID"), MyBase.Columns("qPriceCurrID"), MyBase.Columns("FXSource")}
            End Sub

            Public Function NewaaAAACurrencyRateCalsavoRow() As aaAAACurrencyRateCalsavoRow
                Return CType(Me.NewRow,aaAAACurrencyRateCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaAAACurrencyRateCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaAAACurrencyRateCalsavoRow)
            End Function
        End Class

        Partial Public Class aaAAACurrencyRateCalsavoRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property CurrencyDate() As Date
                Get
                    ' A key column, so DBNull can only be met here on a detached row that has not
                    ' had its date set.
                    Return CType(Me("CurrencyDate"),Date)
                End Get
                Set
                    Me("CurrencyDate") = value
                End Set
            End Property

            Public Property qCommodityCurrID() As String
                Get
                    Return CType(Me("qCommodityCurrID"),String)
                End Get
                Set
                    Me("qCommodityCurrID") = value
                End Set
            End Property

            Public Property qPriceCurrID() As String
                Get
                    Return CType(Me("qPriceCurrID"),String)
                End Get
                Set
                    Me("qPriceCurrID") = value
                End Set
            End Property

            Public Property FXSource() As String
                Get
                    Return CType(Me("FXSource"),String)
                End Get
                Set
                    Me("FXSource") = value
                End Set
            End Property

            Public Property BuyRate() As Decimal
                Get
                    ' Returns the decimal exactly as stored. Swapping BuyRate and SellRate, or
                    ' inverting them, is left to callers.
                    Return CType(Me("BuyRate"),Decimal)
                End Get
                Set
                    Me("BuyRate") = value
                End Set
            End Property

            Public Property SellRate() As Decimal
                Get
                    Return CType(Me("SellRate"),Decimal)
                End Get
                Set
                    Me("SellRate") = value
                End Set
            End Property

            Public Property CalcType() As Integer
                Get
                    ' Throws on DBNull. A zero CalcType and an unset one are distinguishable only
                    ' through IsNull.
                    Return CType(Me("CalcType"),Integer)
                End Get
                Set
                    Me("CalcType") = value
                End Set
            End Property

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

        Partial Public Class aaAAARunningNoPrefCalsavoDataTable
            Inherits TypedTableBase(Of aaAAARunningNoPrefCalsavoRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "aaAAARunningNoPrefCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As aaAAARunningNoPrefCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaAAARunningNoPrefCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Twelve columns describing a numbering prefix: separator, year and month fields,
            ''' current number, length, year count and two reset flags. The class stores these
            ''' values only; nothing here increments CurRunNo or pads it to RunNoLength.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qPrefix", GetType(String))
                MyBase.Columns.Add("PrcModDesc", GetType(String))
                MyBase.Columns.Add("PrefixSep", GetType(String))
                MyBase.Columns.Add("FinYear", GetType(Integer))
                MyBase.Columns.Add("FinMth", GetType(Integer))
                MyBase.Columns.Add("CurRunNo", GetType(Integer))
                MyBase.Columns.Add("RunNoLength", GetType(Integer))
                MyBase.Columns.Add("NoOfYear", GetType(Integer))
                ' ResetByYear and ResetByMth are Boolean columns. Their getters throw on DBNull
                ' instead of treating a missing value as False.
                MyBase.Columns.Add("ResetByYear", GetType(Boolean))
                MyBase.Columns.Add("ResetByMth", GetType(Boolean))
                MyBase.Columns.Add("KeyInDate", GetType(Date))
                MyBase.Columns.Add("KeyInBy", GetType(String))
                ' qPrefix is the only key, so each prefix has exactly one current-number row.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qPrefix")}
            End Sub

            Public Function NewaaAAARunningNoPrefCalsavoRow() As aaAAARunningNoPrefCalsavoRow
                Return CType(Me.NewRow,aaAAARunningNoPrefCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaAAARunningNoPrefCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaAAARunningNoPrefCalsavoRow)
            End Function
        End Class

        Partial Public Class aaAAARunningNoPrefCalsavoRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qPrefix() As String
                Get
                    Return CType(Me("qPrefix"),String)
                End Get
                Set
                    Me("qPrefix") = value
                End Set
            End Property

            Public Property PrcModDesc() As String
                Get
                    Return CType(Me("PrcModDesc"),String)
                End Get
                Set
                    Me("PrcModDesc") = value
                End Set
            End Property

            Public Property PrefixSep() As String
                Get
                    Return CType(Me("PrefixSep"),String)
                End Get
                Set
                    Me("PrefixSep") = value
                End Set
            End Property

            Public Property FinYear() As Integer
                Get
                    ' FinYear and FinMth are plain integers. No range check here limits FinMth to
                    ' 1 through 12.
                    Return CType(Me("FinYear"),Integer)
                End Get
                Set
                    Me("FinYear") = value
                End Set
            End Property

            Public Property FinMth() As Integer
                Get
                    Return CType(Me("FinMth"),Integer)
                End Get
                Set
                    Me("FinMth") = value
                End Set
            End Property

            Public Property CurRunNo() As Integer
                Get
                    ' Reads the stored current number as is. Two callers updating the same row in
                    ' separate dataset copies each keep their own value until the data is saved
                    ' elsewhere.
                    Return CType(Me("CurRunNo"),Integer)
                End Get
                Set
                    Me("CurRunNo") = value
                End Set
            End Property

            Public Property RunNoLength() As Integer
                Get
                    Return CType(Me("RunNoLength"),Integer)
                End Get
                Set
                    Me("RunNoLength") = value
                End Set
            End Property

            Public Property NoOfYear() As Integer
                Get
                    Return CType(Me("NoOfYear"),Integer)
                End Get
                Set
                    Me("NoOfYear") = value
                End Set
            End Property

            Public Property ResetByYear() As Boolean
                Get
                    ' CType to Boolean on DBNull throws InvalidCastException, so a row loaded
                    ' without this flag must be checked with IsNull first.
                    Return CType(Me("ResetByYear"),Boolean)
                End Get
                Set
                    Me("ResetByYear") = value
                End Set
            End Property

            Public Property ResetByMth() As Boolean
                Get
                    Return CType(Me("ResetByMth"),Boolean)
                End Get
                Set
                    Me("ResetByMth") = value
                End Set
            End Property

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

        Partial Public Class aaAAATaxRateCalsavoDataTable
            Inherits TypedTableBase(Of aaAAATaxRateCalsavoRow)

            Public Sub New()
                MyBase.New
                Me.TableName = "aaAAATaxRateCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As aaAAATaxRateCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaAAATaxRateCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Six columns. Rate and Fix are Decimal amounts kept beside the code and effective
            ''' date that form the key.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qTaxCode", GetType(String))
                MyBase.Columns.Add("EffectiveDate", GetType(Date))
                MyBase.Columns.Add("Rate", GetType(Decimal))
                MyBase.Columns.Add("Fix", GetType(Decimal))
                MyBase.Columns.Add("KeyInDate", GetType(Date))
                MyBase.Columns.Add("KeyInBy", GetType(String))
                ' The key pairs qTaxCode with EffectiveDate, so one code can hold several rates
                ' over time. For example, code "T1" effective on two different dates gives two
                ' valid rows. Choosing which row applies on a given day is not done in this class.
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qTaxCode"), MyBase.Columns("EffectiveDate")}
            End Sub

            Public Function NewaaAAATaxRateCalsavoRow() As aaAAATaxRateCalsavoRow
                Return CType(Me.NewRow,aaAAATaxRateCalsavoRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaAAATaxRateCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaAAATaxRateCalsavoRow)
            End Function
        End Class

        Partial Public Class aaAAATaxRateCalsavoRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qTaxCode() As String
                Get
                    Return CType(Me("qTaxCode"),String)
                End Get
                Set
                    Me("qTaxCode") = value
                End Set
            End Property

            Public Property EffectiveDate() As Date
                Get
                    ' Key column, so inside the table this never holds DBNull. Its time part
                    ' counts toward key equality.
                    Return CType(Me("EffectiveDate"),Date)
                End Get
                Set
                    Me("EffectiveDate") = value
                End Set
            End Property

            Public Property Rate() As Decimal
                Get
                    ' Rate and Fix are returned as stored decimals. How they combine into a tax
                    ' amount is not defined here.
                    Return CType(Me("Rate"),Decimal)
                End Get
                Set
                    Me("Rate") = value
                End Set
            End Property

            Public Property Fix() As Decimal
                Get
                    Return CType(Me("Fix"),Decimal)
                End Get
                Set
                    Me("Fix") = value
                End Set
            End Property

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
                    ' Like every string getter in this file, it throws InvalidCastException when
                    ' the column is DBNull rather than returning Nothing.
                    Return CType(Me("KeyInBy"),String)
                End Get
                Set
                    Me("KeyInBy") = value
                End Set
            End Property
        End Class
    End Class
End Namespace
