' Typed dataset dsCISecurity (namespace RS_SettingService), written from its callers in CalteNia and
' UnitReg: only the tables, columns and members they use. Tables that the callers only pass
' along have no columns of their own; a table read from the server takes the columns its data
' carries.
Option Strict Off
Option Explicit On

Imports System.Data

Namespace RS_SettingService

    <Global.System.Serializable()>  _
    Partial Public Class dsCISecurity
        Inherits DataSet

        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so the dataset is set up as one
        ''' initialization. When the constructor returns, all twelve tables exist with their columns
        ''' and keys, and every table is empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' EnforceConstraints = true means each primary key declared by the tables below is checked
        ''' whenever a row is added or its key changes. A repeated key raises ConstraintException. A
        ''' primary key column does not allow DBNull, so a row with no key value is refused as well.
        ''' </summary>
        Private Sub InitClass()
            Me.DataSetName = "dsCISecurity"
            Me.Prefix = ""
            ' The XML namespace is written when the dataset or its schema is saved as XML, and
            ' reading XML back matches it. DataSetName gives the root element name.
            Me.Namespace = "http://tempuri.org/dsCISecurity.xsd"
            Me.EnforceConstraints = true
            ' IncludeSchema makes serialization carry the full table and column schema along with
            ' the rows, so the receiving side rebuilds the same structure before it loads the
            ' data.
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            ' The order of these Add calls sets each table's position in Tables: Permission is
            ' Tables(0) and v_UserRole is Tables(11). Code that reaches tables by index depends on
            ' this order. Table names must be distinct, or Add throws DuplicateNameException.
            MyBase.Tables.Add(New PermissionDataTable())
            MyBase.Tables.Add(New RoleDataTable())
            MyBase.Tables.Add(New RolePermissionDataTable())
            MyBase.Tables.Add(New RoleReportPermissionDataTable())
            MyBase.Tables.Add(New UserRoleDataTable())
            MyBase.Tables.Add(New _SettingDataTable())
            MyBase.Tables.Add(New _SettingCategoryDataTable())
            MyBase.Tables.Add(New _UserPasswordHstDataTable())
            MyBase.Tables.Add(New _UserRestrictedPasswordDataTable())
            MyBase.Tables.Add(New _UsersDataTable())
            MyBase.Tables.Add(New v_RolePermissionDataTable())
            MyBase.Tables.Add(New v_UserRoleDataTable())
        End Sub

        Partial Public Class PermissionDataTable
            Inherits TypedTableBase(Of PermissionRow)

            ''' <summary>
            ''' TableName is set before InitClass because it is the name used by
            ''' Tables("Permission"), by XML element names and by incoming data when rows are
            ''' matched to a table. Renaming it breaks lookups by that name.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "Permission"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Returns the row at a zero-based index, already typed. Rows(index) throws
            ''' IndexOutOfRangeException when index is below 0 or at least Rows.Count. The cast
            ''' cannot fail, because NewRowFromBuilder creates every row as a PermissionRow.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As PermissionRow
                Get
                    Return CType(Me.Rows(index),PermissionRow)
                End Get
            End Property

            ''' <summary>
            ''' Seven columns, keyed on qControlName alone, so each control name can appear only
            ''' once. For example, adding a second row whose qControlName is "X" throws
            ''' ConstraintException, and Rows.Find("X") returns the single matching row or Nothing.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qControlName", GetType(String))
                MyBase.Columns.Add("ControlDescription", GetType(String))
                MyBase.Columns.Add("Winform", GetType(String))
                MyBase.Columns.Add("PropertiesName", GetType(String))
                MyBase.Columns.Add("PropertiesValue", GetType(String))
                MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                MyBase.Columns.Add("LastKeyInBy", GetType(String))
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qControlName")}
            End Sub

            ''' <summary>
            ''' NewRow builds a detached row that has this table's columns but is not in the table.
            ''' Nothing is stored until the caller fills it and passes it to Rows.Add, which is also
            ''' the point where the key is checked.
            ''' </summary>
            Public Function NewPermissionRow() As PermissionRow
                Return CType(Me.NewRow,PermissionRow)
            End Function

            ''' <summary>
            ''' The base DataTable calls this whenever it makes a row, including for NewRow and when
            ''' data is loaded. That is why every row of this table is a PermissionRow. Without it,
            ''' the casts in Item and NewPermissionRow would throw.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New PermissionRow(builder)
            End Function

            ''' <summary>
            ''' Reports the row class to the base DataTable, which uses it when it builds arrays of
            ''' rows, such as the result of Select, so their elements have this type.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(PermissionRow)
            End Function
        End Class

        Partial Public Class PermissionRow
            Inherits DataRow

            ''' <summary>
            ''' Friend, so rows are created only through the table's NewRowFromBuilder. Callers get
            ''' new rows from NewPermissionRow instead.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Each getter casts the stored object to the property's type. An unset column holds
            ''' DBNull, and the cast then throws InvalidCastException, so callers test
            ''' IsNull("qControlName") before reading a column that may be empty. For a row already
            ''' in the table this key cannot be DBNull.
            ''' </summary>
            Public Property qControlName() As String
                Get
                    Return CType(Me("qControlName"),String)
                End Get
                Set
                    ' Changing the key of a row that is already in the table rechecks the key. If
                    ' another row has the same value, ConstraintException is thrown and the row
                    ' keeps its old key.
                    Me("qControlName") = value
                End Set
            End Property

            Public Property ControlDescription() As String
                Get
                    Return CType(Me("ControlDescription"),String)
                End Get
                Set
                    Me("ControlDescription") = value
                End Set
            End Property

            Public Property Winform() As String
                Get
                    Return CType(Me("Winform"),String)
                End Get
                Set
                    Me("Winform") = value
                End Set
            End Property

            Public Property PropertiesName() As String
                Get
                    Return CType(Me("PropertiesName"),String)
                End Get
                Set
                    Me("PropertiesName") = value
                End Set
            End Property

            Public Property PropertiesValue() As String
                Get
                    Return CType(Me("PropertiesValue"),String)
                End Get
                Set
                    Me("PropertiesValue") = value
                End Set
            End Property

            ''' <summary>
            ''' A Date getter unboxes the stored DateTime. DBNull cannot be converted to Date, so
            ''' reading an unset date throws InvalidCastException and does not return a default
            ''' date.
            ''' </summary>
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

        Partial Public Class RoleDataTable
            Inherits TypedTableBase(Of RoleRow)

            ''' <summary>
            ''' The same construction order as Permission. The name "Role" is what Tables("Role")
            ''' and incoming data match on.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "Role"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Typed access by position. An index outside 0 to Rows.Count - 1 throws
            ''' IndexOutOfRangeException.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As RoleRow
                Get
                    Return CType(Me.Rows(index),RoleRow)
                End Get
            End Property

            ''' <summary>
            ''' Keyed on qRole, so each role code appears once. The other three columns may hold
            ''' DBNull, and their getters throw when read in that state.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qRole", GetType(String))
                MyBase.Columns.Add("Title", GetType(String))
                MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                MyBase.Columns.Add("LastKeyInBy", GetType(String))
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qRole")}
            End Sub

            ''' <summary>
            ''' Returns a detached RoleRow. It joins the table, and qRole uniqueness is checked,
            ''' only when it is passed to Rows.Add.
            ''' </summary>
            Public Function NewRoleRow() As RoleRow
                Return CType(Me.NewRow,RoleRow)
            End Function

            ''' <summary>
            ''' Makes every row this table creates a RoleRow, which the casts in Item and NewRoleRow
            ''' rely on.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New RoleRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(RoleRow)
            End Function
        End Class

        Partial Public Class RoleRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Reading it returns the key as stored. Assigning a qRole that another row already
            ''' uses throws ConstraintException while the row is in the table.
            ''' </summary>
            Public Property qRole() As String
                Get
                    Return CType(Me("qRole"),String)
                End Get
                Set
                    Me("qRole") = value
                End Set
            End Property

            Public Property Title() As String
                Get
                    Return CType(Me("Title"),String)
                End Get
                Set
                    Me("Title") = value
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

        Partial Public Class RolePermissionDataTable
            Inherits TypedTableBase(Of RolePermissionRow)

            ''' <summary>
            ''' Construction follows the same BeginInit, InitClass, EndInit sequence, under the name
            ''' "RolePermission".
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "RolePermission"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As RolePermissionRow
                Get
                    Return CType(Me.Rows(index),RolePermissionRow)
                End Get
            End Property

            ''' <summary>
            ''' The key is the pair (qRole, qControlName). One role can be listed with many
            ''' controls, and one control with many roles, but each pair only once. For example,
            ''' ("R1","C1") and ("R1","C2") can both be added, while a second ("R1","C1") throws
            ''' ConstraintException. Rows.Find then takes both values in key order: Find(New
            ''' Object() {"R1","C1"}).
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qRole", GetType(String))
                MyBase.Columns.Add("qControlName", GetType(String))
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qRole"), MyBase.Columns("qControlName")}
            End Sub

            Public Function NewRolePermissionRow() As RolePermissionRow
                Return CType(Me.NewRow,RolePermissionRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New RolePermissionRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(RolePermissionRow)
            End Function
        End Class

        Partial Public Class RolePermissionRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Both key columns are required. A row with DBNull in either one is refused when
            ''' added, because primary key columns do not allow DBNull.
            ''' </summary>
            Public Property qRole() As String
                Get
                    Return CType(Me("qRole"),String)
                End Get
                Set
                    Me("qRole") = value
                End Set
            End Property

            Public Property qControlName() As String
                Get
                    Return CType(Me("qControlName"),String)
                End Get
                Set
                    Me("qControlName") = value
                End Set
            End Property
        End Class

        Partial Public Class RoleReportPermissionDataTable
            Inherits TypedTableBase(Of RoleReportPermissionRow)

            ''' <summary>
            ''' Construction under the name "RoleReportPermission".
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "RoleReportPermission"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As RoleReportPermissionRow
                Get
                    Return CType(Me.Rows(index),RoleReportPermissionRow)
                End Get
            End Property

            ''' <summary>
            ''' The key is the pair (qRole, qRepID), so each role has at most one row per qRepID.
            ''' IsAllowed is Boolean, and a row added without a value for it holds DBNull there.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qRole", GetType(String))
                MyBase.Columns.Add("qRepID", GetType(String))
                MyBase.Columns.Add("IsAllowed", GetType(Boolean))
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qRole"), MyBase.Columns("qRepID")}
            End Sub

            ''' <summary>
            ''' Returns a detached row. Its columns are filled through the row indexer, because the
            ''' row class has no typed properties.
            ''' </summary>
            Public Function NewRoleReportPermissionRow() As RoleReportPermissionRow
                Return CType(Me.NewRow,RoleReportPermissionRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New RoleReportPermissionRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(RoleReportPermissionRow)
            End Function
        End Class

        Partial Public Class RoleReportPermissionRow
            Inherits DataRow

            ''' <summary>
            ''' This row class defines no properties. Values are read and written through the
            ''' DataRow indexer, for example row("IsAllowed"), which returns Object. The caller
            ''' converts that value and handles DBNull.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class UserRoleDataTable
            Inherits TypedTableBase(Of UserRoleRow)

            ''' <summary>
            ''' Construction under the name "UserRole".
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "UserRole"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As UserRoleRow
                Get
                    Return CType(Me.Rows(index),UserRoleRow)
                End Get
            End Property

            ''' <summary>
            ''' The key is the pair (qUserID, qRole). The same qUserID may appear with several
            ''' different qRole values, but any repeated pair throws ConstraintException.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qUserID", GetType(String))
                MyBase.Columns.Add("qRole", GetType(String))
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qUserID"), MyBase.Columns("qRole")}
            End Sub

            Public Function NewUserRoleRow() As UserRoleRow
                Return CType(Me.NewRow,UserRoleRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New UserRoleRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(UserRoleRow)
            End Function
        End Class

        Partial Public Class UserRoleRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Typed read of qUserID. As a key column it cannot be DBNull on a row in the table, so
            ''' this getter does not hit the DBNull cast failure there.
            ''' </summary>
            Public Property qUserID() As String
                Get
                    Return CType(Me("qUserID"),String)
                End Get
                Set
                    Me("qUserID") = value
                End Set
            End Property

            Public Property qRole() As String
                Get
                    Return CType(Me("qRole"),String)
                End Get
                Set
                    Me("qRole") = value
                End Set
            End Property
        End Class

        Partial Public Class _SettingDataTable
            Inherits TypedTableBase(Of _SettingRow)

            ''' <summary>
            ''' Construction under the name "_Setting". The leading underscore is part of the name
            ''' that lookups and incoming data must match.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "_Setting"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As _SettingRow
                Get
                    Return CType(Me.Rows(index),_SettingRow)
                End Get
            End Property

            ''' <summary>
            ''' Keyed on S_Name, so each setting name appears once. S_Value is stored as String
            ''' whatever it represents, and the caller converts it. The three Integer columns hold
            ''' DBNull until they are given a value.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("S_Name", GetType(String))
                MyBase.Columns.Add("S_Value", GetType(String))
                MyBase.Columns.Add("S_Title", GetType(String))
                MyBase.Columns.Add("S_CaptionLine", GetType(String))
                MyBase.Columns.Add("S_SC_ID", GetType(Integer))
                MyBase.Columns.Add("S_ST_ID", GetType(Integer))
                MyBase.Columns.Add("S_PutLineAfter", GetType(Integer))
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("S_Name")}
            End Sub

            ''' <summary>
            ''' Returns a detached _SettingRow that must be added with Rows.Add before S_Name
            ''' uniqueness is checked.
            ''' </summary>
            Public Function New_SettingRow() As _SettingRow
                Return CType(Me.NewRow,_SettingRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _SettingRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_SettingRow)
            End Function
        End Class

        Partial Public Class _SettingRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property S_Name() As String
                Get
                    Return CType(Me("S_Name"),String)
                End Get
                Set
                    Me("S_Name") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the raw String. A setting with no value holds DBNull, not an empty string,
            ''' and reading it throws InvalidCastException.
            ''' </summary>
            Public Property S_Value() As String
                Get
                    Return CType(Me("S_Value"),String)
                End Get
                Set
                    Me("S_Value") = value
                End Set
            End Property

            Public Property S_Title() As String
                Get
                    Return CType(Me("S_Title"),String)
                End Get
                Set
                    Me("S_Title") = value
                End Set
            End Property

            Public Property S_CaptionLine() As String
                Get
                    Return CType(Me("S_CaptionLine"),String)
                End Get
                Set
                    Me("S_CaptionLine") = value
                End Set
            End Property

            ''' <summary>
            ''' Unboxes the stored Integer. A DBNull value throws instead of reading as 0, so an
            ''' unset category id has to be tested with IsNull first.
            ''' </summary>
            Public Property S_SC_ID() As Integer
                Get
                    Return CType(Me("S_SC_ID"),Integer)
                End Get
                Set
                    Me("S_SC_ID") = value
                End Set
            End Property

            Public Property S_ST_ID() As Integer
                Get
                    Return CType(Me("S_ST_ID"),Integer)
                End Get
                Set
                    Me("S_ST_ID") = value
                End Set
            End Property

            Public Property S_PutLineAfter() As Integer
                Get
                    Return CType(Me("S_PutLineAfter"),Integer)
                End Get
                Set
                    Me("S_PutLineAfter") = value
                End Set
            End Property
        End Class

        Partial Public Class _SettingCategoryDataTable
            Inherits TypedTableBase(Of _SettingCategoryRow)

            ''' <summary>
            ''' Construction under the name "_SettingCategory".
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "_SettingCategory"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As _SettingCategoryRow
                Get
                    Return CType(Me.Rows(index),_SettingCategoryRow)
                End Get
            End Property

            ''' <summary>
            ''' Keyed on the Integer SC_ID, so each category id appears once. Rows.Find(5), for
            ''' example, returns the category whose SC_ID is 5, or Nothing if there is none.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("SC_ID", GetType(Integer))
                MyBase.Columns.Add("SC_Title", GetType(String))
                MyBase.Columns.Add("SC_Type", GetType(String))
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("SC_ID")}
            End Sub

            Public Function New_SettingCategoryRow() As _SettingCategoryRow
                Return CType(Me.NewRow,_SettingCategoryRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _SettingCategoryRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_SettingCategoryRow)
            End Function
        End Class

        Partial Public Class _SettingCategoryRow
            Inherits DataRow

            ''' <summary>
            ''' This row class has no typed properties. Values such as SC_Title are reached with
            ''' row("SC_Title"), which returns Object.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class _UserPasswordHstDataTable
            Inherits TypedTableBase(Of _UserPasswordHstRow)

            ''' <summary>
            ''' Construction under the name "_UserPasswordHst".
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "_UserPasswordHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As _UserPasswordHstRow
                Get
                    Return CType(Me.Rows(index),_UserPasswordHstRow)
                End Get
            End Property

            ''' <summary>
            ''' No primary key is set, so the same U_ID may appear on any number of rows, including
            ''' exact duplicates, and no uniqueness check runs. Rows.Find cannot be used on this
            ''' table and throws MissingPrimaryKeyException. Rows are located with Select or by
            ''' scanning.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("U_ID", GetType(String))
                MyBase.Columns.Add("Password", GetType(String))
                MyBase.Columns.Add("KeyInDate", GetType(Date))
            End Sub

            Public Function New_UserPasswordHstRow() As _UserPasswordHstRow
                Return CType(Me.NewRow,_UserPasswordHstRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _UserPasswordHstRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_UserPasswordHstRow)
            End Function
        End Class

        Partial Public Class _UserPasswordHstRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property U_ID() As String
                Get
                    Return CType(Me("U_ID"),String)
                End Get
                Set
                    Me("U_ID") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the stored text exactly as written into the row. The row does no
            ''' transformation of it.
            ''' </summary>
            Public Property Password() As String
                Get
                    Return CType(Me("Password"),String)
                End Get
                Set
                    Me("Password") = value
                End Set
            End Property

            ''' <summary>
            ''' Unboxes KeyInDate. A row without a date holds DBNull, and reading it throws
            ''' InvalidCastException.
            ''' </summary>
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me("KeyInDate"),Date)
                End Get
                Set
                    Me("KeyInDate") = value
                End Set
            End Property
        End Class

        Partial Public Class _UserRestrictedPasswordDataTable
            Inherits TypedTableBase(Of _UserRestrictedPasswordRow)

            ''' <summary>
            ''' Only the name is set. No columns are added here, so the table starts with zero
            ''' columns and no key, and rows made before any columns exist have no values. The table
            ''' has no typed New...Row method, but NewRow still returns a _UserRestrictedPasswordRow
            ''' through NewRowFromBuilder.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "_UserRestrictedPassword"
            End Sub

            ''' <summary>
            ''' Typed access by position. An index outside the current rows throws
            ''' IndexOutOfRangeException.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As _UserRestrictedPasswordRow
                Get
                    Return CType(Me.Rows(index),_UserRestrictedPasswordRow)
                End Get
            End Property

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _UserRestrictedPasswordRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_UserRestrictedPasswordRow)
            End Function
        End Class

        Partial Public Class _UserRestrictedPasswordRow
            Inherits DataRow

            ''' <summary>
            ''' This row class has no typed properties. Whatever columns the table gains are read
            ''' through the DataRow indexer.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class _UsersDataTable
            Inherits TypedTableBase(Of _UsersRow)

            ''' <summary>
            ''' Construction under the name "_Users".
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "_Users"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Returns the number of rows, Rows.Count, and is 0 for an empty table.
            ''' Browsable(false) keeps it out of designer property lists.
            ''' </summary>
            <Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As _UsersRow
                Get
                    Return CType(Me.Rows(index),_UsersRow)
                End Get
            End Property

            ''' <summary>
            ''' Twenty-three columns keyed on qUserID, so each user id appears once. The Boolean
            ''' flags, the Integer WrongPasswordCount and the Date columns all hold DBNull until
            ''' they are set. Their getters then throw, so a row filled only partly must be checked
            ''' with IsNull before those properties are read.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("qUserID", GetType(String))
                MyBase.Columns.Add("Password", GetType(String))
                MyBase.Columns.Add("FirstName", GetType(String))
                MyBase.Columns.Add("LastName", GetType(String))
                MyBase.Columns.Add("JobTitle", GetType(String))
                MyBase.Columns.Add("Email", GetType(String))
                MyBase.Columns.Add("Tel", GetType(String))
                MyBase.Columns.Add("Mobile", GetType(String))
                MyBase.Columns.Add("WrongPasswordCount", GetType(Integer))
                MyBase.Columns.Add("CreatedDate", GetType(Date))
                MyBase.Columns.Add("qCompanyID", GetType(String))
                MyBase.Columns.Add("Locked", GetType(Boolean))
                MyBase.Columns.Add("Active", GetType(Boolean))
                MyBase.Columns.Add("Dormant", GetType(Boolean))
                MyBase.Columns.Add("Suspend", GetType(Boolean))
                MyBase.Columns.Add("PasswordExpiry", GetType(Boolean))
                MyBase.Columns.Add("Reset", GetType(Boolean))
                MyBase.Columns.Add("LastPasswordChange", GetType(Date))
                MyBase.Columns.Add("StartDate", GetType(Date))
                MyBase.Columns.Add("EndDate", GetType(Date))
                MyBase.Columns.Add("LastLogin", GetType(Date))
                MyBase.Columns.Add("LastKeyInDate", GetType(Date))
                MyBase.Columns.Add("LastKeyInBy", GetType(String))
                Me.PrimaryKey = New DataColumn() {MyBase.Columns("qUserID")}
            End Sub

            ''' <summary>
            ''' Returns a detached _UsersRow. It is checked for a unique, non-empty qUserID only
            ''' when it is passed to Rows.Add.
            ''' </summary>
            Public Function New_UsersRow() As _UsersRow
                Return CType(Me.NewRow,_UsersRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _UsersRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_UsersRow)
            End Function
        End Class

        Partial Public Class _UsersRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qUserID() As String
                Get
                    Return CType(Me("qUserID"),String)
                End Get
                Set
                    Me("qUserID") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the stored text exactly as it is in the row. The row does no processing of
            ''' it.
            ''' </summary>
            Public Property Password() As String
                Get
                    Return CType(Me("Password"),String)
                End Get
                Set
                    Me("Password") = value
                End Set
            End Property

            Public Property FirstName() As String
                Get
                    Return CType(Me("FirstName"),String)
                End Get
                Set
                    Me("FirstName") = value
                End Set
            End Property

            Public Property LastName() As String
                Get
                    Return CType(Me("LastName"),String)
                End Get
                Set
                    Me("LastName") = value
                End Set
            End Property

            Public Property JobTitle() As String
                Get
                    Return CType(Me("JobTitle"),String)
                End Get
                Set
                    Me("JobTitle") = value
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

            ''' <summary>
            ''' Unboxes the stored Integer. An unset count is DBNull and throws InvalidCastException
            ''' instead of reading as 0.
            ''' </summary>
            Public Property WrongPasswordCount() As Integer
                Get
                    Return CType(Me("WrongPasswordCount"),Integer)
                End Get
                Set
                    Me("WrongPasswordCount") = value
                End Set
            End Property

            Public Property CreatedDate() As Date
                Get
                    Return CType(Me("CreatedDate"),Date)
                End Get
                Set
                    Me("CreatedDate") = value
                End Set
            End Property

            Public Property qCompanyID() As String
                Get
                    Return CType(Me("qCompanyID"),String)
                End Get
                Set
                    Me("qCompanyID") = value
                End Set
            End Property

            ''' <summary>
            ''' Unboxes the stored Boolean. DBNull is not treated as False but throws, which is the
            ''' same for Active, Dormant, Suspend, PasswordExpiry and Reset.
            ''' </summary>
            Public Property Locked() As Boolean
                Get
                    Return CType(Me("Locked"),Boolean)
                End Get
                Set
                    Me("Locked") = value
                End Set
            End Property

            Public Property Active() As Boolean
                Get
                    Return CType(Me("Active"),Boolean)
                End Get
                Set
                    Me("Active") = value
                End Set
            End Property

            Public Property Dormant() As Boolean
                Get
                    Return CType(Me("Dormant"),Boolean)
                End Get
                Set
                    Me("Dormant") = value
                End Set
            End Property

            Public Property Suspend() As Boolean
                Get
                    Return CType(Me("Suspend"),Boolean)
                End Get
                Set
                    Me("Suspend") = value
                End Set
            End Property

            Public Property PasswordExpiry() As Boolean
                Get
                    Return CType(Me("PasswordExpiry"),Boolean)
                End Get
                Set
                    Me("PasswordExpiry") = value
                End Set
            End Property

            Public Property Reset() As Boolean
                Get
                    Return CType(Me("Reset"),Boolean)
                End Get
                Set
                    Me("Reset") = value
                End Set
            End Property

            Public Property LastPasswordChange() As Date
                Get
                    Return CType(Me("LastPasswordChange"),Date)
                End Get
                Set
                    Me("LastPasswordChange") = value
                End Set
            End Property

            Public Property StartDate() As Date
                Get
                    Return CType(Me("StartDate"),Date)
                End Get
                Set
                    Me("StartDate") = value
                End Set
            End Property

            ''' <summary>
            ''' Unboxes the stored date. A user with no EndDate value holds DBNull, and reading this
            ''' property then throws, so an open-ended date is detected with IsNull("EndDate").
            ''' </summary>
            Public Property EndDate() As Date
                Get
                    Return CType(Me("EndDate"),Date)
                End Get
                Set
                    Me("EndDate") = value
                End Set
            End Property

            Public Property LastLogin() As Date
                Get
                    Return CType(Me("LastLogin"),Date)
                End Get
                Set
                    Me("LastLogin") = value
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

        Partial Public Class v_RolePermissionDataTable
            Inherits TypedTableBase(Of v_RolePermissionRow)

            ''' <summary>
            ''' Construction under the name "v_RolePermission".
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "v_RolePermission"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As v_RolePermissionRow
                Get
                    Return CType(Me.Rows(index),v_RolePermissionRow)
                End Get
            End Property

            ''' <summary>
            ''' Two text columns and no primary key, so rows may repeat freely and Rows.Find throws
            ''' MissingPrimaryKeyException on this table.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("Title", GetType(String))
                MyBase.Columns.Add("ControlDescription", GetType(String))
            End Sub

            ''' <summary>
            ''' Returns a detached v_RolePermissionRow that is stored only after Rows.Add.
            ''' </summary>
            Public Function Newv_RolePermissionRow() As v_RolePermissionRow
                Return CType(Me.NewRow,v_RolePermissionRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_RolePermissionRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_RolePermissionRow)
            End Function
        End Class

        Partial Public Class v_RolePermissionRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property Title() As String
                Get
                    Return CType(Me("Title"),String)
                End Get
                Set
                    Me("Title") = value
                End Set
            End Property

            Public Property ControlDescription() As String
                Get
                    Return CType(Me("ControlDescription"),String)
                End Get
                Set
                    Me("ControlDescription") = value
                End Set
            End Property
        End Class

        Partial Public Class v_UserRoleDataTable
            Inherits TypedTableBase(Of v_UserRoleRow)

            ''' <summary>
            ''' Construction under the name "v_UserRole".
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "v_UserRole"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            Default Public ReadOnly Property Item(ByVal index As Integer) As v_UserRoleRow
                Get
                    Return CType(Me.Rows(index),v_UserRoleRow)
                End Get
            End Property

            ''' <summary>
            ''' A single Title column with no key, so duplicate titles are kept as separate rows.
            ''' </summary>
            Private Sub InitClass()
                MyBase.Columns.Add("Title", GetType(String))
            End Sub

            Public Function Newv_UserRoleRow() As v_UserRoleRow
                Return CType(Me.NewRow,v_UserRoleRow)
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_UserRoleRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_UserRoleRow)
            End Function
        End Class

        Partial Public Class v_UserRoleRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Typed read of the only column. An unset Title is DBNull, and reading it throws
            ''' InvalidCastException.
            ''' </summary>
            Public Property Title() As String
                Get
                    Return CType(Me("Title"),String)
                End Get
                Set
                    Me("Title") = value
                End Set
            End Property
        End Class
    End Class
End Namespace
