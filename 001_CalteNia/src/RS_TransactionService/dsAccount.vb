' Defines the typed table of client records inside the dsAccount dataset, with one DataColumn
' field for each of its 64 columns. InitVars binds those fields to the table's columns by name,
' and Clone reruns it on the copy so the fields point at the copy's own columns. Rows come in
' through either AddClientCalsavoRow overload and are looked up by qClientCode through Rows.Find,
' which works only while the table has a primary key. Option Strict Off lets this file use
' implicit narrowing conversions and late binding without compile errors.
Option Strict Off
Option Explicit On


Namespace RS_TransactionService
Partial Public Class dsAccount
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientCalsavoRow)
        
        ''' <summary>
        ''' Each column field stays Nothing until InitVars runs, so any code that reads these fields
        ''' before that sees Nothing, not a column.
        ''' </summary>
        Private columnqClientCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This column sits at index 1. The value-list AddClientCalsavoRow fills it only from a
        ''' parent JalraNexype row; otherwise it takes the column default.
        ''' </summary>
        Private columnqJalraNexype As Global.System.Data.DataColumn
        
        Private columnSalutation As Global.System.Data.DataColumn
        
        Private columnSurname As Global.System.Data.DataColumn
        
        Private columnFirstname As Global.System.Data.DataColumn
        
        Private columnOtherName As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnMaritalStatus As Global.System.Data.DataColumn
        
        Private columnRace As Global.System.Data.DataColumn
        
        Private columnNationality As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DateOfBirth is a Date in the Add overload, and Date is a value type, so it cannot be
        ''' left empty through that overload: passing Nothing stores 1/1/0001 instead.
        ''' </summary>
        Private columnDateOfBirth As Global.System.Data.DataColumn
        
        Private columnReligion As Global.System.Data.DataColumn
        
        Private columnAnnualIncome As Global.System.Data.DataColumn
        
        Private columnSourceOfIncome As Global.System.Data.DataColumn
        
        Private columnICNumber As Global.System.Data.DataColumn
        
        Private columnOccupation As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnMailingAddress As Global.System.Data.DataColumn
        
        Private columnMPostCode As Global.System.Data.DataColumn
        
        Private columnMCity As Global.System.Data.DataColumn
        
        Private columnMState As Global.System.Data.DataColumn
        
        Private columnMCountry As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Signature is taken as a Byte array in the Add overload. It is the only binary value in
        ''' the parameter list.
        ''' </summary>
        Private columnSignature As Global.System.Data.DataColumn
        
        Private columnSecondIdentifierID As Global.System.Data.DataColumn
        
        Private columnSecondIdentifierMaturityDT As Global.System.Data.DataColumn
        
        Private columnComRegNo As Global.System.Data.DataColumn
        
        Private columnCorporateName As Global.System.Data.DataColumn
        
        Private columnNatureOfBusiness As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnInceptionDate As Global.System.Data.DataColumn
        
        Private columnCorporateStatus As Global.System.Data.DataColumn
        
        Private columnCorporateIncomeSource As Global.System.Data.DataColumn
        
        Private columnIncomeTaxNumber As Global.System.Data.DataColumn
        
        Private columnClientStatus As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AutoEmail is passed as a Short, not a Boolean, unlike EPFIslamic and RelatedOrNot
        ''' further down.
        ''' </summary>
        Private columnAutoEmail As Global.System.Data.DataColumn
        
        Private columnqEmailSettingID As Global.System.Data.DataColumn
        
        Private columnLastKeyInBy As Global.System.Data.DataColumn
        
        Private columnLastKeyInDate As Global.System.Data.DataColumn
        
        Private columnLastApprovedBy As Global.System.Data.DataColumn
        
        Private columnLastApprovedDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' EPFIslamic and RelatedOrNot are Boolean parameters, so passing Nothing stores False
        ''' rather than leaving the column empty.
        ''' </summary>
        Private columnEPFIslamic As Global.System.Data.DataColumn
        
        Private columnEPFIslamicEffectiveDate As Global.System.Data.DataColumn
        
        Private columnRelatedOrNot As Global.System.Data.DataColumn
        
        Private columnTContactPerson As Global.System.Data.DataColumn
        
        Private columnTICNumber As Global.System.Data.DataColumn
        
        Private columnTTel As Global.System.Data.DataColumn
        
        Private columnTDesignation As Global.System.Data.DataColumn
        
        Private columnTMobile As Global.System.Data.DataColumn
        
        Private columnTEmail As Global.System.Data.DataColumn
        
        Private columnTSecContactPerson As Global.System.Data.DataColumn
        
        Private columnTSecDesignation As Global.System.Data.DataColumn
        
        Private columnTSecICNumber As Global.System.Data.DataColumn
        
        Private columnTSecTel As Global.System.Data.DataColumn
        
        Private columnTSecMobile As Global.System.Data.DataColumn
        
        Private columnTSecEmail As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' qCompanyID is the last column, at index 63, and fills the last slot of the value array
        ''' in AddClientCalsavoRow.
        ''' </summary>
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientCalsavoRow
            Get
                ' The index is the zero-based position in Rows, not a qClientCode. An index
                ' outside 0 to Rows.Count - 1 throws from the Rows collection.
                Return CType(Me.Rows(index),ClientCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events cover the changing, changed, deleting and deleted stages of a row and
        ''' share one typed handler delegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ClientCalsavoRowChanging As ClientCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ClientCalsavoRowChanged As ClientCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ClientCalsavoRowDeleting As ClientCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ClientCalsavoRowDeleted As ClientCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddClientCalsavoRow(ByVal row As ClientCalsavoRow)
            ' The row must come from this table's NewRow and must not already belong to a table,
            ' or DataRowCollection.Add throws. Constraint checks, such as a duplicate primary key,
            ' also throw here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a new row in one call and returns it. String values passed as
        ''' Nothing become Nothing entries in the value array, so ItemArray gives those columns
        ''' their default value. Date, Boolean and Short values cannot be Nothing, so those columns
        ''' always get a real value, for example 1/1/0001 for a Date argument passed as Nothing. To
        ''' leave such a column empty, build the row with NewRow, set only the wanted columns and
        ''' pass it to the other overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddClientCalsavoRow( _
                    ByVal qClientCode As String,  _
                    ByVal parentJalraNexypeRowByFK_ClientCalsavo_JalraNexype As JalraNexypeRow,  _
                    ByVal Salutation As String,  _
                    ByVal Surname As String,  _
                    ByVal Firstname As String,  _
                    ByVal OtherName As String,  _
                    ByVal Gender As String,  _
                    ByVal MaritalStatus As String,  _
                    ByVal Race As String,  _
                    ByVal Nationality As String,  _
                    ByVal DateOfBirth As Date,  _
                    ByVal Religion As String,  _
                    ByVal AnnualIncome As String,  _
                    ByVal SourceOfIncome As String,  _
                    ByVal ICNumber As String,  _
                    ByVal Occupation As String,  _
                    ByVal Tel As String,  _
                    ByVal Mobile As String,  _
                    ByVal Email As String,  _
                    ByVal Address As String,  _
                    ByVal PostCode As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Country As String,  _
                    ByVal MailingAddress As String,  _
                    ByVal MPostCode As String,  _
                    ByVal MCity As String,  _
                    ByVal MState As String,  _
                    ByVal MCountry As String,  _
                    ByVal Password As String,  _
                    ByVal Signature() As Byte,  _
                    ByVal SecondIdentifierID As String,  _
                    ByVal SecondIdentifierMaturityDT As Date,  _
                    ByVal ComRegNo As String,  _
                    ByVal CorporateName As String,  _
                    ByVal NatureOfBusiness As String,  _
                    ByVal Department As String,  _
                    ByVal InceptionDate As Date,  _
                    ByVal CorporateStatus As String,  _
                    ByVal CorporateIncomeSource As String,  _
                    ByVal IncomeTaxNumber As String,  _
                    ByVal ClientStatus As String,  _
                    ByVal AutoEmail As Short,  _
                    ByVal qEmailSettingID As String,  _
                    ByVal LastKeyInBy As String,  _
                    ByVal LastKeyInDate As Date,  _
                    ByVal LastApprovedBy As String,  _
                    ByVal LastApprovedDate As Date,  _
                    ByVal EPFIslamic As Boolean,  _
                    ByVal EPFIslamicEffectiveDate As Date,  _
                    ByVal RelatedOrNot As Boolean,  _
                    ByVal TContactPerson As String,  _
                    ByVal TICNumber As String,  _
                    ByVal TTel As String,  _
                    ByVal TDesignation As String,  _
                    ByVal TMobile As String,  _
                    ByVal TEmail As String,  _
                    ByVal TSecContactPerson As String,  _
                    ByVal TSecDesignation As String,  _
                    ByVal TSecICNumber As String,  _
                    ByVal TSecTel As String,  _
                    ByVal TSecMobile As String,  _
                    ByVal TSecEmail As String,  _
                    ByVal qCompanyID As String) As ClientCalsavoRow
            ' NewRow gives a detached row that already has this table's schema and column
            ' defaults. It does not join Rows until the Add call below, so a failure before then
            ' leaves the table unchanged.
            Dim rowClientCalsavoRow As ClientCalsavoRow = CType(Me.NewRow,ClientCalsavoRow)
            ' Values are assigned by position, not by name, so this array must list the 64 columns
            ' in the table's column order (index 0 is qClientCode, index 1 qJalraNexype, index 63
            ' qCompanyID). Adding, removing or reordering a column without updating this array
            ' shifts every later value into the wrong column. An array longer than the column
            ' count makes the ItemArray assignment throw.
            Dim columnValuesArray() As Object = New Object() {qClientCode, Nothing, Salutation, Surname, Firstname, OtherName, Gender, MaritalStatus, Race, Nationality, DateOfBirth, Religion, AnnualIncome, SourceOfIncome, ICNumber, Occupation, Tel, Mobile, Email, Address, PostCode, City, State, Country, MailingAddress, MPostCode, MCity, MState, MCountry, Password, Signature, SecondIdentifierID, SecondIdentifierMaturityDT, ComRegNo, CorporateName, NatureOfBusiness, Department, InceptionDate, CorporateStatus, CorporateIncomeSource, IncomeTaxNumber, ClientStatus, AutoEmail, qEmailSettingID, LastKeyInBy, LastKeyInDate, LastApprovedBy, LastApprovedDate, EPFIslamic, EPFIslamicEffectiveDate, RelatedOrNot, TContactPerson, TICNumber, TTel, TDesignation, TMobile, TEmail, TSecContactPerson, TSecDesignation, TSecICNumber, TSecTel, TSecMobile, TSecEmail, qCompanyID}
            ' When no parent row is passed, qJalraNexype keeps its default and no link is set.
            If (Not (parentJalraNexypeRowByFK_ClientCalsavo_JalraNexype) Is Nothing) Then
                ' The link value is taken from the parent row's first column, not from any named
                ' column. It overrides slot 1, so the parent wins over any value meant for
                ' qJalraNexype.
                columnValuesArray(1) = parentJalraNexypeRowByFK_ClientCalsavo_JalraNexype(0)
            End If
            ' Each value is converted to its column's type as it is stored. A value that cannot be
            ' stored in its column throws here, and the row is then never added.
            rowClientCalsavoRow.ItemArray = columnValuesArray
            ' Constraints are checked at this point. If qClientCode is the primary key, as
            ' FindByqClientCode assumes, a second row with the same code throws
            ' ConstraintException and the table keeps only the first.
            Me.Rows.Add(rowClientCalsavoRow)
            ' The returned object is the same row that now sits in Rows, so later edits through it
            ' change the table directly.
            Return rowClientCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqClientCode(ByVal qClientCode As String) As ClientCalsavoRow
            ' The key array has one element because the lookup expects a primary key of exactly
            ' one column, qClientCode. With no primary key set, Rows.Find throws
            ' MissingPrimaryKeyException. With no match it returns Nothing, and the cast passes
            ' that Nothing through to the caller, so callers must check for it.
            Return CType(Me.Rows.Find(New Object() {qClientCode}),ClientCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies only the schema, not the rows, and builds the new table
            ' through CreateInstance. That is why the cast to ClientCalsavoDataTable succeeds.
            Dim cln As ClientCalsavoDataTable = CType(MyBase.Clone,ClientCalsavoDataTable)
            ' The copy is a new instance whose column fields are still Nothing. The base Clone
            ' copies the column definitions but not these field references. InitVars binds the
            ' fields to the copy's own columns, so the two tables never share DataColumn objects
            ' through them.
            cln.InitVars
            ' The override's signature returns a DataTable, so callers cast the result back to
            ' ClientCalsavoDataTable to get the typed members.
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' This must return this typed class. The base Clone, and copying the table within its
            ' dataset, rely on it to get a ClientCalsavoDataTable back.
            Return New ClientCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, and a name with no matching column gives Nothing
            ' rather than an error. Renaming a column in the schema without changing the string
            ' here therefore leaves that field Nothing. The lines are independent, so their order
            ' does not matter. This method must run again whenever the table's columns are
            ' replaced, as Clone does.
            Me.columnqClientCode = MyBase.Columns("qClientCode")
            Me.columnqJalraNexype = MyBase.Columns("qJalraNexype")
            Me.columnSalutation = MyBase.Columns("Salutation")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnOtherName = MyBase.Columns("OtherName")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnMaritalStatus = MyBase.Columns("MaritalStatus")
            Me.columnRace = MyBase.Columns("Race")
            Me.columnNationality = MyBase.Columns("Nationality")
            Me.columnDateOfBirth = MyBase.Columns("DateOfBirth")
            Me.columnReligion = MyBase.Columns("Religion")
            Me.columnAnnualIncome = MyBase.Columns("AnnualIncome")
            Me.columnSourceOfIncome = MyBase.Columns("SourceOfIncome")
            Me.columnICNumber = MyBase.Columns("ICNumber")
            Me.columnOccupation = MyBase.Columns("Occupation")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnMailingAddress = MyBase.Columns("MailingAddress")
            Me.columnMPostCode = MyBase.Columns("MPostCode")
            Me.columnMCity = MyBase.Columns("MCity")
            Me.columnMState = MyBase.Columns("MState")
            Me.columnMCountry = MyBase.Columns("MCountry")
            Me.columnPassword = MyBase.Columns("Password")
            ' Signature is the column that receives the Byte array passed to the Add overload.
            Me.columnSignature = MyBase.Columns("Signature")
            Me.columnSecondIdentifierID = MyBase.Columns("SecondIdentifierID")
            Me.columnSecondIdentifierMaturityDT = MyBase.Columns("SecondIdentifierMaturityDT")
            Me.columnComRegNo = MyBase.Columns("ComRegNo")
            Me.columnCorporateName = MyBase.Columns("CorporateName")
            Me.columnNatureOfBusiness = MyBase.Columns("NatureOfBusiness")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnInceptionDate = MyBase.Columns("InceptionDate")
            Me.columnCorporateStatus = MyBase.Columns("CorporateStatus")
            Me.columnCorporateIncomeSource = MyBase.Columns("CorporateIncomeSource")
            Me.columnIncomeTaxNumber = MyBase.Columns("IncomeTaxNumber")
            Me.columnClientStatus = MyBase.Columns("ClientStatus")
            ' AutoEmail is bound here like the other columns. Its type comes from the column
            ' definition, not from this lookup.
            Me.columnAutoEmail = MyBase.Columns("AutoEmail")
            Me.columnqEmailSettingID = MyBase.Columns("qEmailSettingID")
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
            Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
            Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
            Me.columnEPFIslamic = MyBase.Columns("EPFIslamic")
            Me.columnEPFIslamicEffectiveDate = MyBase.Columns("EPFIslamicEffectiveDate")
            Me.columnRelatedOrNot = MyBase.Columns("RelatedOrNot")
            Me.columnTContactPerson = MyBase.Columns("TContactPerson")
            Me.columnTICNumber = MyBase.Columns("TICNumber")
            Me.columnTTel = MyBase.Columns("TTel")
            Me.columnTDesignation = MyBase.Columns("TDesignation")
            Me.columnTMobile = MyBase.Columns("TMobile")
            Me.columnTEmail = MyBase.Columns("TEmail")
            Me.columnTSecContactPerson = MyBase.Columns("TSecContactPerson")
            Me.columnTSecDesignation = MyBase.Columns("TSecDesignation")
            Me.columnTSecICNumber = MyBase.Columns("TSecICNumber")
            Me.columnTSecTel = MyBase.Columns("TSecTel")
            Me.columnTSecMobile = MyBase.Columns("TSecMobile")
            Me.columnTSecEmail = MyBase.Columns("TSecEmail")
            ' qCompanyID is the last field bound. A column added to the schema needs its own field
            ' and a line here too, or its field stays Nothing.
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
        End Sub
        
    End Class
    
End Class
End Namespace
