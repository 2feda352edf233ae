' Defines a strongly typed table of agent records inside the dsAgent DataSet, with 42 columns
' running from an auto-numbered Id through contact, bank and registration fields to who last keyed
' the record and when. InitClass creates the columns with their null and length rules and a
' primary key on Id, while InitVars rebinds the column fields by name on a table whose columns
' already exist, which Clone relies on. Rows come from NewRow, which NewRowFromBuilder turns into
' AgentCalsavoHstRow objects. The many-argument AddAgentCalsavoHstRow fills a row by position, so
' its value array must follow the column order InitClass sets. FindById looks rows up through the
' primary key, and OnRowChanged forwards the base row-change notification as a typed event.
Namespace RS_AgentService
    
    Partial Public Class dsAgent
        Inherits Global.System.Data.DataSet
        
        Partial Public Class AgentCalsavoHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of AgentCalsavoHstRow)
            
            ''' <summary>
            ''' Each column field holds the DataColumn registered in the table's Columns collection,
            ''' so the Column properties and the methods here reach a column directly instead of
            ''' looking it up by name. The fields are filled either by InitClass, which creates the
            ''' columns, or by InitVars, which finds them by name in a collection that already
            ''' exists, as after Clone.
            ''' </summary>
            Private columnId As Global.System.Data.DataColumn
            
            Private columnActionDate As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnqAgentComCategory As Global.System.Data.DataColumn
            
            Private columnqAgentType As Global.System.Data.DataColumn
            
            Private columnqAgencyCode As Global.System.Data.DataColumn
            
            Private columnAgentName As Global.System.Data.DataColumn
            
            Private columnFUTMRegoDate As Global.System.Data.DataColumn
            
            Private columnFUTMRenewalDate As Global.System.Data.DataColumn
            
            Private columnFMUTM As Global.System.Data.DataColumn
            
            Private columnStartDate As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnIncorporationNo As Global.System.Data.DataColumn
            
            Private columnContactPerson As Global.System.Data.DataColumn
            
            Private columnDesignation As Global.System.Data.DataColumn
            
            Private columnICNumber As Global.System.Data.DataColumn
            
            Private columnTel As Global.System.Data.DataColumn
            
            Private columnMobile As Global.System.Data.DataColumn
            
            Private columnEmail As Global.System.Data.DataColumn
            
            Private columnSecContactPerson As Global.System.Data.DataColumn
            
            Private columnSecDesignation As Global.System.Data.DataColumn
            
            Private columnSecICNumber As Global.System.Data.DataColumn
            
            Private columnSecTel As Global.System.Data.DataColumn
            
            Private columnSecMobile As Global.System.Data.DataColumn
            
            Private columnSecEmail As Global.System.Data.DataColumn
            
            Private columnAddress As Global.System.Data.DataColumn
            
            Private columnMailAddress As Global.System.Data.DataColumn
            
            Private columnRecruiter As Global.System.Data.DataColumn
            
            Private columnUpline As Global.System.Data.DataColumn
            
            Private columnRank As Global.System.Data.DataColumn
            
            Private columnTrailerFlag As Global.System.Data.DataColumn
            
            Private columnBankAccount1 As Global.System.Data.DataColumn
            
            Private columnBankAccount2 As Global.System.Data.DataColumn
            
            Private columnGSTRegNo As Global.System.Data.DataColumn
            
            Private columnGSTRegDate As Global.System.Data.DataColumn
            
            Private columnBaseRateOvr As Global.System.Data.DataColumn
            
            Private columnCrSettlementLag As Global.System.Data.DataColumn
            
            Private columnSubAgentType As Global.System.Data.DataColumn
            
            Private columnqCompanyID As Global.System.Data.DataColumn
            
            Private columnFXSource As Global.System.Data.DataColumn
            
            Private columnLastKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' LastKeyInBy and LastKeyInDate are ordinary required columns: nothing in this table
            ''' fills them in by itself, so callers supply both on every add.
            ''' </summary>
            Private columnLastKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Like the other Column properties, this returns the cached field and does no lookup,
            ''' so it reflects whatever InitClass or InitVars last stored there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UplineColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpline
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRank
                End Get
            End Property
            
            ''' <summary>
            ''' TrailerFlag is stored as Short, so its range is -32768 to 32767; an Integer such as
            ''' 40000 passed to the typed add method fails when converted to Short, before any row
            ''' exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TrailerFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrailerFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BankAccount1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAccount1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BankAccount2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAccount2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GSTRegNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRegNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GSTRegDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRegDate
                End Get
            End Property
            
            ''' <summary>
            ''' The column is typed Decimal, so values keep their exact decimal digits; a value of
            ''' another numeric type assigned to it is converted to Decimal when set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BaseRateOvrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseRateOvr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CrSettlementLagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrSettlementLag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SubAgentTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCompanyID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FXSourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFXSource
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LastKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LastKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Count reads Rows.Count on each call. Rows removed with Remove drop out at once,
            ''' while rows only marked Deleted still count until AcceptChanges removes them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is a position in Rows, not an Id. With rows -1 and -2 added in that order,
            ''' Item(0) returns the row whose Id is -1 and Item(1) the one whose Id is -2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AgentCalsavoHstRow
                Get
                    ' An index below zero, or at or past Count, makes Rows(index) throw
                    ' IndexOutOfRangeException. The cast holds because NewRowFromBuilder makes
                    ' every row of this table an AgentCalsavoHstRow.
                    Return CType(Me.Rows(index),AgentCalsavoHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Row events carry the row as AgentCalsavoHstRow together with the DataRowAction that
            ''' caused them.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AgentCalsavoHstRowChanging As AgentCalsavoHstRowChangeEventHandler
            
            ''' <summary>
            ''' OnRowChanged below raises this event after the base RowChanged notification has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AgentCalsavoHstRowChanged As AgentCalsavoHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AgentCalsavoHstRowDeleting As AgentCalsavoHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event AgentCalsavoHstRowDeleted As AgentCalsavoHstRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddAgentCalsavoHstRow(ByVal row As AgentCalsavoHstRow)
                ' The row must have been made by this table, through NewAgentCalsavoHstRow, and must
                ' not already be in a table. Otherwise Rows.Add throws ArgumentException. The null
                ' and MaxLength rules from InitClass apply just as in the overload below.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call, taking one argument for every column except Id.
            ''' Every column disallows nulls, so each String argument must be non-Nothing and within
            ''' its column's MaxLength; a two-character Status, for example, breaks its limit of 1.
            ''' Date and numeric arguments cannot carry a null, because VB turns Nothing into the
            ''' type's default value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddAgentCalsavoHstRow(ByVal ActionDate As Date, ByVal qAgentCode As String, ByVal qAgentComCategory As String, ByVal qAgentType As String, ByVal qAgencyCode As String, ByVal AgentName As String, ByVal FUTMRegoDate As Date, ByVal FUTMRenewalDate As Date, ByVal FMUTM As String, ByVal StartDate As Date, ByVal Status As String, ByVal IncorporationNo As String, ByVal ContactPerson As String, ByVal Designation As String, ByVal ICNumber As String, ByVal Tel As String, ByVal Mobile As String, ByVal Email As String, ByVal SecContactPerson As String, ByVal SecDesignation As String, ByVal SecICNumber As String, ByVal SecTel As String, ByVal SecMobile As String, ByVal SecEmail As String, ByVal Address As String, ByVal MailAddress As String, ByVal Recruiter As String, ByVal Upline As String, ByVal Rank As Integer, ByVal TrailerFlag As Short, ByVal BankAccount1 As String, ByVal BankAccount2 As String, ByVal GSTRegNo As String, ByVal GSTRegDate As Date, ByVal BaseRateOvr As Decimal, ByVal CrSettlementLag As Integer, ByVal SubAgentType As String, ByVal qCompanyID As String, ByVal FXSource As Integer, ByVal LastKeyInBy As String, ByVal LastKeyInDate As Date) As AgentCalsavoHstRow
                ' NewRow goes through NewRowFromBuilder, so the cast succeeds and the row starts
                ' out detached from the table.
                Dim rowAgentCalsavoHstRow As AgentCalsavoHstRow = CType(Me.NewRow,AgentCalsavoHstRow)
                ' The array has 42 entries, one per column, in InitClass order, and Nothing in the
                ' first slot leaves Id to the auto-increment. A column added to InitClass needs
                ' its value inserted here at the same position; otherwise every later value shifts
                ' into the wrong column and is converted or rejected by that column's type.
                Dim columnValuesArray() As Object = New Object() {Nothing, ActionDate, qAgentCode, qAgentComCategory, qAgentType, qAgencyCode, AgentName, FUTMRegoDate, FUTMRenewalDate, FMUTM, StartDate, Status, IncorporationNo, ContactPerson, Designation, ICNumber, Tel, Mobile, Email, SecContactPerson, SecDesignation, SecICNumber, SecTel, SecMobile, SecEmail, Address, MailAddress, Recruiter, Upline, Rank, TrailerFlag, BankAccount1, BankAccount2, GSTRegNo, GSTRegDate, BaseRateOvr, CrSettlementLag, SubAgentType, qCompanyID, FXSource, LastKeyInBy, LastKeyInDate}
                ' Assigning ItemArray sets all columns in one edit, so a value that cannot be
                ' converted to its column's type throws here, before the row reaches Rows.
                rowAgentCalsavoHstRow.ItemArray = columnValuesArray
                ' Adding applies the table's rules, including the null rules and the primary key
                ' on Id. It then raises RowChanged with action Add, which OnRowChanged forwards as
                ' the typed event.
                Me.Rows.Add(rowAgentCalsavoHstRow)
                ' The returned row is the one now held in Rows, so later edits through it change
                ' the table directly.
                Return rowAgentCalsavoHstRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by its Id value. Locally added rows have negative Ids, so
            ''' FindById(-1) returns the first row added by this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindById(ByVal Id As Integer) As AgentCalsavoHstRow
                ' Rows.Find works here only because the constraint InitClass adds on Id is marked
                ' as the primary key; it returns Nothing when no row has that Id, so callers check
                ' the result before using it.
                Return CType(Me.Rows.Find(New Object() {Id}),AgentCalsavoHstRow)
            End Function
            
            ''' <summary>
            ''' MyBase.Clone builds the new table through CreateInstance and copies the schema and
            ''' constraints, but no rows, into it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As AgentCalsavoHstDataTable = CType(MyBase.Clone,AgentCalsavoHstDataTable)
                ' The copied columns are new DataColumn objects, so the clone's column fields are
                ' rebound to them by name; without this, the clone's Column properties would not
                ' return the columns the clone actually holds.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed table here lets the base Clone and Copy produce an
                ' AgentCalsavoHstDataTable, and the cast in Clone depends on it.
                Return New AgentCalsavoHstDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by name against the columns already in the collection.
            ''' The names must match those InitClass uses, because Columns with an unknown name
            ''' returns Nothing, leaving that field and its Column property Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnId = MyBase.Columns("Id")
                Me.columnActionDate = MyBase.Columns("ActionDate")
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes their positions in ItemArray.
                ' The array built in AddAgentCalsavoHstRow follows this order.
                Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' Adding to Columns registers the column under its name, which InitVars later
                ' looks up; adding a second column with the same name would throw
                ' DuplicateNameException.
                MyBase.Columns.Add(Me.columnId)
                ' Each column is created with no expression, so it holds stored values rather than
                ' computed ones, and MappingType.Element writes it as a child element when the
                ' DataSet is saved as XML.
                Me.columnActionDate = New Global.System.Data.DataColumn("ActionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActionDate)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqAgentComCategory = New Global.System.Data.DataColumn("qAgentComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentComCategory)
                Me.columnqAgentType = New Global.System.Data.DataColumn("qAgentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentType)
                Me.columnqAgencyCode = New Global.System.Data.DataColumn("qAgencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgencyCode)
                Me.columnAgentName = New Global.System.Data.DataColumn("AgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentName)
                Me.columnFUTMRegoDate = New Global.System.Data.DataColumn("FUTMRegoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFUTMRegoDate)
                Me.columnFUTMRenewalDate = New Global.System.Data.DataColumn("FUTMRenewalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFUTMRenewalDate)
                Me.columnFMUTM = New Global.System.Data.DataColumn("FMUTM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFMUTM)
                Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartDate)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnIncorporationNo = New Global.System.Data.DataColumn("IncorporationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncorporationNo)
                Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContactPerson)
                Me.columnDesignation = New Global.System.Data.DataColumn("Designation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDesignation)
                Me.columnICNumber = New Global.System.Data.DataColumn("ICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnICNumber)
                Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTel)
                Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMobile)
                Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnSecContactPerson = New Global.System.Data.DataColumn("SecContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecContactPerson)
                Me.columnSecDesignation = New Global.System.Data.DataColumn("SecDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecDesignation)
                Me.columnSecICNumber = New Global.System.Data.DataColumn("SecICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecICNumber)
                Me.columnSecTel = New Global.System.Data.DataColumn("SecTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecTel)
                Me.columnSecMobile = New Global.System.Data.DataColumn("SecMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecMobile)
                Me.columnSecEmail = New Global.System.Data.DataColumn("SecEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecEmail)
                Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress)
                Me.columnMailAddress = New Global.System.Data.DataColumn("MailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress)
                Me.columnRecruiter = New Global.System.Data.DataColumn("Recruiter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecruiter)
                Me.columnUpline = New Global.System.Data.DataColumn("Upline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpline)
                ' Rank, CrSettlementLag and FXSource are Integer columns, and their only range
                ' limit is that of Integer.
                Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRank)
                Me.columnTrailerFlag = New Global.System.Data.DataColumn("TrailerFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerFlag)
                Me.columnBankAccount1 = New Global.System.Data.DataColumn("BankAccount1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccount1)
                Me.columnBankAccount2 = New Global.System.Data.DataColumn("BankAccount2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccount2)
                Me.columnGSTRegNo = New Global.System.Data.DataColumn("GSTRegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRegNo)
                Me.columnGSTRegDate = New Global.System.Data.DataColumn("GSTRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRegDate)
                Me.columnBaseRateOvr = New Global.System.Data.DataColumn("BaseRateOvr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseRateOvr)
                Me.columnCrSettlementLag = New Global.System.Data.DataColumn("CrSettlementLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrSettlementLag)
                Me.columnSubAgentType = New Global.System.Data.DataColumn("SubAgentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentType)
                Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXSource)
                Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                ' The final true marks this constraint as the table's primary key, which is what
                ' lets FindById call Rows.Find; adding a row whose Id matches an existing one
                ' throws ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
                ' AutoIncrement, together with the negative seed and step below, makes Id values
                ' come from the table and not from callers. AddAgentCalsavoHstRow has no Id parameter
                ' for that reason.
                Me.columnId.AutoIncrement = true
                ' With seed -1 and step -1, Ids run -1, -2, -3 as rows are created in this table.
                Me.columnId.AutoIncrementSeed = -1
                Me.columnId.AutoIncrementStep = -1
                Me.columnId.AllowDBNull = false
                ' Once a row has been added, assigning Id throws ReadOnlyException, while the
                ' auto-increment value the table supplies itself is still accepted.
                Me.columnId.ReadOnly = true
                Me.columnId.Unique = true
                ' From here on every column is marked AllowDBNull = false, so a row needs a value
                ' in all 42 columns before Rows.Add accepts it; a missing one raises
                ' NoNullAllowedException.
                Me.columnActionDate.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
                ' MaxLength counts characters: a 16-character agent code is rejected with
                ' ArgumentException, while 15 or fewer fit.
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqAgentComCategory.AllowDBNull = false
                Me.columnqAgentComCategory.MaxLength = 5
                Me.columnqAgentType.AllowDBNull = false
                Me.columnqAgentType.MaxLength = 9
                Me.columnqAgencyCode.AllowDBNull = false
                Me.columnqAgencyCode.MaxLength = 50
                Me.columnAgentName.AllowDBNull = false
                Me.columnAgentName.MaxLength = 50
                Me.columnFUTMRegoDate.AllowDBNull = false
                Me.columnFUTMRenewalDate.AllowDBNull = false
                Me.columnFMUTM.AllowDBNull = false
                Me.columnFMUTM.MaxLength = 20
                Me.columnStartDate.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status holds exactly one character at most, so any longer string is rejected.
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
                ' The secondary contact columns are as strict as the primary ones, so a record
                ' with no second contact still needs a non-null string in each; a zero-length
                ' string meets the null rule and every length limit.
                Me.columnSecContactPerson.AllowDBNull = false
                Me.columnSecContactPerson.MaxLength = 100
                Me.columnSecDesignation.AllowDBNull = false
                Me.columnSecDesignation.MaxLength = 100
                Me.columnSecICNumber.AllowDBNull = false
                Me.columnSecICNumber.MaxLength = 15
                Me.columnSecTel.AllowDBNull = false
                Me.columnSecTel.MaxLength = 64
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
                ' Recruiter and Upline share the 15-character limit of qAgentCode.
                Me.columnUpline.AllowDBNull = false
                Me.columnUpline.MaxLength = 15
                ' Rank, TrailerFlag, GSTRegDate, BaseRateOvr, CrSettlementLag and FXSource get no
                ' MaxLength, because it applies only to string columns; their limits come from
                ' their data types.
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
                Me.columnFXSource.AllowDBNull = false
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It is not in Rows until passed to
            ''' AddAgentCalsavoHstRow, and every column except Id must be set before then.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewAgentCalsavoHstRow() As AgentCalsavoHstRow
                Return CType(Me.NewRow,AgentCalsavoHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This makes NewRow produce AgentCalsavoHstRow objects. The casts in Item,
                ' AddAgentCalsavoHstRow and NewAgentCalsavoHstRow succeed only because of it.
                Return New AgentCalsavoHstRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' This reports the typed row class to the base table, so that arrays of rows it
                ' builds, such as those returned by Select, hold AgentCalsavoHstRow.
                Return GetType(AgentCalsavoHstRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, so plain RowChanged handlers run before the typed one. The
            ''' typed event only wraps the same row and action, so subscribers to either see the
            ''' same change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' AgentCalsavoHstRowChangedEvent is the backing field VB creates for the event,
                ' and it is Nothing while no handler is attached, so the typed argument is built
                ' only when someone listens.
                If (Not (Me.AgentCalsavoHstRowChangedEvent) Is Nothing) Then
                    ' e.Action passes through unchanged; for example, it is Add after Rows.Add,
                    ' Change after a committed edit, and Commit after AcceptChanges.
                    RaiseEvent AgentCalsavoHstRowChanged(Me, New AgentCalsavoHstRowChangeEvent(CType(e.Row,AgentCalsavoHstRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
