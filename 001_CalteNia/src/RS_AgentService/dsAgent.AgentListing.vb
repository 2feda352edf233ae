' Holds an agent listing in memory as a strongly typed table nested inside the dsAgent data set.
' InitClass builds thirty-nine columns in a fixed order, with their types, null rules and string
' length limits, and makes qAgentCode the unique primary key. The field-by-field Add overload
' relies on that column order, because it fills values by position. The private column fields
' cache the table's columns, and Clone calls InitVars to point them at the columns of the new
' copy. Rows come in through the Add overloads or NewspGetAgentListingRow and are looked up by
' FindByqAgentCode. Each base row event is raised again as a typed event that carries the row cast
' to spGetAgentListingRow.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_AgentService
Partial Public Class dsAgent
    Inherits DataSet
    
    Partial Public Class spGetAgentListingDataTable
        Inherits TypedTableBase(Of spGetAgentListingRow)
        
        ''' <summary>
        ''' Cached reference to the primary-key column; InitClass creates it and InitVars looks it
        ''' up by name, so the string "qAgentCode" must match in both places or the field ends up
        ''' Nothing after a clone.
        ''' </summary>
        Private columnqAgentCode As DataColumn
        
        ''' <summary>
        ''' Like every column field below, this one holds a live DataColumn of this table instance,
        ''' not a copy, so changing its properties changes the table's schema.
        ''' </summary>
        Private columnAgentName As DataColumn
        
        Private columnqAgentComCategory As DataColumn
        
        Private columnqAgentType As DataColumn
        
        Private columnqAgencyCode As DataColumn
        
        Private columnAgencyName As DataColumn
        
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
        
        Private columnSecMobile As DataColumn
        
        Private columnSecEmail As DataColumn
        
        ''' <summary>
        ''' Address and MailAddress are separate required columns, each capped at 150 characters by
        ''' InitClass.
        ''' </summary>
        Private columnAddress As DataColumn
        
        Private columnMailAddress As DataColumn
        
        Private columnRecruiter As DataColumn
        
        Private columnUpline As DataColumn
        
        ''' <summary>
        ''' Rank is stored as an Integer and TrailerFlag as a Short, so the Add overload's matching
        ''' parameters must be of those types and not strings.
        ''' </summary>
        Private columnRank As DataColumn
        
        Private columnTrailerFlag As DataColumn
        
        Private columnBankAccount1 As DataColumn
        
        Private columnBankAccount2 As DataColumn
        
        Private columnGSTRegNo As DataColumn
        
        Private columnGSTRegDate As DataColumn
        
        ''' <summary>
        ''' BaseRateOvr is the only Decimal column; CrSettlementLag and Rank are the only Integer
        ''' columns.
        ''' </summary>
        Private columnBaseRateOvr As DataColumn
        
        Private columnCrSettlementLag As DataColumn
        
        Private columnSubAgentType As DataColumn
        
        Private columnqCompanyID As DataColumn
        
        Private columnLastKeyInBy As DataColumn
        
        Private columnLastKeyInDate As DataColumn
        
        ''' <summary>
        ''' Raised after the base table has run its own row-changing logic; a handler that throws
        ''' here stops the pending add or change from going through.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetAgentListingRowChanging As spGetAgentListingRowChangeEventHandler
        
        ''' <summary>
        ''' Raised once a row change has been applied; e.Action tells a handler whether the row was
        ''' added, changed, committed or rolled back.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetAgentListingRowChanged As spGetAgentListingRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row is deleted; an exception thrown from a handler stops the delete.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetAgentListingRowDeleting As spGetAgentListingRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a delete; the row in the event args is then in the Deleted state, so
        ''' reading its current values throws.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetAgentListingRowDeleted As spGetAgentListingRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastKeyInDateColumn() As DataColumn
            Get
                ' Returns the cached field rather than searching Columns by name, so it is only
                ' correct once InitClass or InitVars has set the field for this instance.
                Return Me.columnLastKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' yet been accepted, because DataRowCollection keeps them until AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetAgentListingRow
            Get
                ' The cast always works here because NewRowFromBuilder makes every row in this
                ' table an spGetAgentListingRow; an index outside 0 to Count - 1 throws from the
                ' rows collection.
                Return CType(Me.Rows(index),spGetAgentListingRow)
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddspGetAgentListingRow(ByVal row As spGetAgentListingRow)
            ' Takes a row already built by NewspGetAgentListingRow; adding a row that belongs to
            ' another table, repeats an existing qAgentCode, or leaves a required column null
            ' throws, and the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddspGetAgentListingRow(ByVal qAgentCode As String, ByVal AgentName As String, ByVal qAgentComCategory As String, ByVal qAgentType As String, ByVal qAgencyCode As String, ByVal AgencyName As String, ByVal FUTMRegoDate As Date, ByVal FUTMRenewalDate As Date, ByVal FMUTM As String, ByVal StartDate As Date, ByVal Status As String, ByVal IncorporationNo As String, ByVal ContactPerson As String, ByVal Designation As String, ByVal ICNumber As String, ByVal Tel As String, ByVal Mobile As String, ByVal Email As String, ByVal SecContactPerson As String, ByVal SecDesignation As String, ByVal SecICNumber As String, ByVal SecMobile As String, ByVal SecEmail As String, ByVal Address As String, ByVal MailAddress As String, ByVal Recruiter As String, ByVal Upline As String, ByVal Rank As Integer, ByVal TrailerFlag As Short, ByVal BankAccount1 As String, ByVal BankAccount2 As String, ByVal GSTRegNo As String, ByVal GSTRegDate As Date, ByVal BaseRateOvr As Decimal, ByVal CrSettlementLag As Integer, ByVal SubAgentType As String, ByVal qCompanyID As String, ByVal LastKeyInBy As String, ByVal LastKeyInDate As Date) As spGetAgentListingRow
            ' The new row starts detached, so assigning its values below does not yet trigger the
            ' table's constraints.
            Dim rowspGetAgentListingRow As spGetAgentListingRow = CType(Me.NewRow,spGetAgentListingRow)
            ' Values go in by position, so this array must follow the exact column order set in
            ' InitClass; for example Rank is the 28th entry and must sit at index 27. Passing the
            ' arguments in the wrong order puts values into the wrong columns, or fails when a
            ' value cannot convert to the column's type.
            Dim columnValuesArray() As Object = New Object() {qAgentCode, AgentName, qAgentComCategory, qAgentType, qAgencyCode, AgencyName, FUTMRegoDate, FUTMRenewalDate, FMUTM, StartDate, Status, IncorporationNo, ContactPerson, Designation, ICNumber, Tel, Mobile, Email, SecContactPerson, SecDesignation, SecICNumber, SecMobile, SecEmail, Address, MailAddress, Recruiter, Upline, Rank, TrailerFlag, BankAccount1, BankAccount2, GSTRegNo, GSTRegDate, BaseRateOvr, CrSettlementLag, SubAgentType, qCompanyID, LastKeyInBy, LastKeyInDate}
            ' Assigning ItemArray checks each value against its column's type and MaxLength; for
            ' example a two-character Status fails here because that column is capped at 1
            ' character.
            rowspGetAgentListingRow.ItemArray = columnValuesArray
            ' The unique primary key and the non-null rules are enforced only at this step, so a
            ' duplicate qAgentCode throws here after the row has already been filled.
            Me.Rows.Add(rowspGetAgentListingRow)
            Return rowspGetAgentListingRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqAgentCode(ByVal qAgentCode As String) As spGetAgentListingRow
            ' Rows.Find needs a primary key on the table; InitClass sets one by creating
            ' Constraint1 with the primary-key flag. The method returns Nothing when no row has
            ' that code.
            Return CType(Me.Rows.Find(New Object() {qAgentCode}),spGetAgentListingRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance obtained from CreateInstance,
            ' which is why the cast to the derived type succeeds.
            Dim cln As spGetAgentListingDataTable = CType(MyBase.Clone,spGetAgentListingDataTable)
            ' Points the clone's column fields at the clone's own columns, found by name; without
            ' this call the typed column properties would not refer to the copy's columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base Clone and Copy create this derived table type instead of a plain
            ' DataTable.
            Return New spGetAgentListingDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name and returns Nothing for a name the table lacks, so
            ' renaming a column in InitClass without renaming it here leaves that field empty.
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnAgentName = MyBase.Columns("AgentName")
            Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
            Me.columnqAgentType = MyBase.Columns("qAgentType")
            Me.columnqAgencyCode = MyBase.Columns("qAgencyCode")
            Me.columnAgencyName = MyBase.Columns("AgencyName")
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
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and that order decides the ItemArray positions used
            ' by the field-by-field Add overload; inserting or moving a column here also means
            ' changing that overload's array.
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnAgentName = New DataColumn("AgentName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentName)
            Me.columnqAgentComCategory = New DataColumn("qAgentComCategory", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentComCategory)
            Me.columnqAgentType = New DataColumn("qAgentType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentType)
            Me.columnqAgencyCode = New DataColumn("qAgencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgencyCode)
            Me.columnAgencyName = New DataColumn("AgencyName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgencyName)
            ' Date columns have no MaxLength; only string columns get a length limit below.
            Me.columnFUTMRegoDate = New DataColumn("FUTMRegoDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFUTMRegoDate)
            Me.columnFUTMRenewalDate = New DataColumn("FUTMRenewalDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFUTMRenewalDate)
            Me.columnFMUTM = New DataColumn("FMUTM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMUTM)
            Me.columnStartDate = New DataColumn("StartDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnIncorporationNo = New DataColumn("IncorporationNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncorporationNo)
            Me.columnContactPerson = New DataColumn("ContactPerson", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnDesignation = New DataColumn("Designation", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignation)
            Me.columnICNumber = New DataColumn("ICNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICNumber)
            Me.columnTel = New DataColumn("Tel", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnMobile = New DataColumn("Mobile", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnEmail = New DataColumn("Email", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnSecContactPerson = New DataColumn("SecContactPerson", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecContactPerson)
            Me.columnSecDesignation = New DataColumn("SecDesignation", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecDesignation)
            Me.columnSecICNumber = New DataColumn("SecICNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecICNumber)
            Me.columnSecMobile = New DataColumn("SecMobile", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecMobile)
            Me.columnSecEmail = New DataColumn("SecEmail", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecEmail)
            Me.columnAddress = New DataColumn("Address", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnMailAddress = New DataColumn("MailAddress", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailAddress)
            Me.columnRecruiter = New DataColumn("Recruiter", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecruiter)
            Me.columnUpline = New DataColumn("Upline", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpline)
            Me.columnRank = New DataColumn("Rank", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnTrailerFlag = New DataColumn("TrailerFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrailerFlag)
            Me.columnBankAccount1 = New DataColumn("BankAccount1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccount1)
            Me.columnBankAccount2 = New DataColumn("BankAccount2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccount2)
            Me.columnGSTRegNo = New DataColumn("GSTRegNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRegNo)
            Me.columnGSTRegDate = New DataColumn("GSTRegDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRegDate)
            Me.columnBaseRateOvr = New DataColumn("BaseRateOvr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseRateOvr)
            Me.columnCrSettlementLag = New DataColumn("CrSettlementLag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrSettlementLag)
            Me.columnSubAgentType = New DataColumn("SubAgentType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentType)
            Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnLastKeyInBy = New DataColumn("LastKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New DataColumn("LastKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
            ' The last argument marks this constraint as the primary key, so the table's
            ' PrimaryKey becomes qAgentCode; FindByqAgentCode depends on this, and any duplicate
            ' code is rejected when the row is added.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentCode}, true))
            ' A primary-key column cannot hold DBNull, so every row needs a qAgentCode before it
            ' is added.
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.Unique = true
            ' A code longer than 15 characters throws as soon as it is assigned to the row, before
            ' the row is added.
            Me.columnqAgentCode.MaxLength = 15
            Me.columnAgentName.AllowDBNull = false
            Me.columnAgentName.MaxLength = 50
            Me.columnqAgentComCategory.AllowDBNull = false
            Me.columnqAgentComCategory.MaxLength = 5
            Me.columnqAgentType.AllowDBNull = false
            Me.columnqAgentType.MaxLength = 9
            Me.columnqAgencyCode.AllowDBNull = false
            Me.columnqAgencyCode.MaxLength = 50
            ' AgencyName is the only column without AllowDBNull set to false, so it is the only
            ' one that may be left null when a row is added.
            Me.columnAgencyName.MaxLength = 50
            Me.columnFUTMRegoDate.AllowDBNull = false
            Me.columnFUTMRenewalDate.AllowDBNull = false
            Me.columnFMUTM.AllowDBNull = false
            Me.columnFMUTM.MaxLength = 20
            Me.columnStartDate.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            ' Status holds at most one character.
            Me.columnStatus.MaxLength = 1
            Me.columnIncorporationNo.AllowDBNull = false
            Me.columnIncorporationNo.MaxLength = 20
            Me.columnContactPerson.AllowDBNull = false
            Me.columnContactPerson.MaxLength = 100
            Me.columnDesignation.AllowDBNull = false
            Me.columnDesignation.MaxLength = 100
            Me.columnICNumber.AllowDBNull = false
            Me.columnICNumber.MaxLength = 15
            Me.columnTel.AllowDBNull = false
            Me.columnTel.MaxLength = 64
            Me.columnMobile.AllowDBNull = false
            Me.columnMobile.MaxLength = 64
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 50
            Me.columnSecContactPerson.AllowDBNull = false
            Me.columnSecContactPerson.MaxLength = 100
            Me.columnSecDesignation.AllowDBNull = false
            Me.columnSecDesignation.MaxLength = 100
            Me.columnSecICNumber.AllowDBNull = false
            Me.columnSecICNumber.MaxLength = 15
            Me.columnSecMobile.AllowDBNull = false
            Me.columnSecMobile.MaxLength = 64
            Me.columnSecEmail.AllowDBNull = false
            Me.columnSecEmail.MaxLength = 50
            Me.columnAddress.AllowDBNull = false
            Me.columnAddress.MaxLength = 150
            Me.columnMailAddress.AllowDBNull = false
            Me.columnMailAddress.MaxLength = 150
            Me.columnRecruiter.AllowDBNull = false
            Me.columnRecruiter.MaxLength = 15
            Me.columnUpline.AllowDBNull = false
            Me.columnUpline.MaxLength = 15
            ' Value-type columns such as Rank, TrailerFlag, the dates and BaseRateOvr are also
            ' required, so a row built with NewspGetAgentListingRow must have each of them set
            ' before it is added.
            Me.columnRank.AllowDBNull = false
            Me.columnTrailerFlag.AllowDBNull = false
            Me.columnBankAccount1.AllowDBNull = false
            Me.columnBankAccount1.MaxLength = 20
            Me.columnBankAccount2.AllowDBNull = false
            Me.columnBankAccount2.MaxLength = 20
            Me.columnGSTRegNo.AllowDBNull = false
            Me.columnGSTRegNo.MaxLength = 50
            Me.columnGSTRegDate.AllowDBNull = false
            Me.columnBaseRateOvr.AllowDBNull = false
            Me.columnCrSettlementLag.AllowDBNull = false
            Me.columnSubAgentType.AllowDBNull = false
            Me.columnSubAgentType.MaxLength = 9
            Me.columnqCompanyID.AllowDBNull = false
            Me.columnqCompanyID.MaxLength = 5
            Me.columnLastKeyInBy.AllowDBNull = false
            Me.columnLastKeyInBy.MaxLength = 50
            ' LastKeyInDate is required like every other column except AgencyName.
            Me.columnLastKeyInDate.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewspGetAgentListingRow() As spGetAgentListingRow
            ' Returns a detached row with no values set; it joins the table only when it is passed
            ' to the single-row AddspGetAgentListingRow.
            Return CType(Me.NewRow,spGetAgentListingRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow goes through this override, which is what makes every row of this
            ' table an spGetAgentListingRow.
            Return New spGetAgentListingRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type to use, for example when it creates arrays of
            ' rows.
            Return GetType(spGetAgentListingRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so handlers of the untyped RowChanged event are
            ' notified before the typed event.
            MyBase.OnRowChanged(e)
            ' Checks the event's hidden delegate field so the typed event-args object is only
            ' created when at least one handler is attached.
            If (Not (Me.spGetAgentListingRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetAgentListingRowChanged(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so a handler of the untyped RowChanging event can stop
            ' the change before the typed handlers run.
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetAgentListingRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetAgentListingRowChanging(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event gets the same row, which is now in
            ' the Deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetAgentListingRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetAgentListingRowDeleted(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so an untyped RowDeleting handler that throws stops the
            ' delete before the typed handlers are reached.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetAgentListingRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetAgentListingRowDeleting(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovespGetAgentListingRow(ByVal row As spGetAgentListingRow)
            ' Rows.Remove deletes the row and accepts the change at once, so the row leaves the
            ' collection and is not kept as a pending deletion; a row that is not in this table
            ' makes the call throw.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
