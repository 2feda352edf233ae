Namespace RS_ReportingService
Partial Public Class dsAccount
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientCalsavoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IncomeTaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncomeTaxNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClientStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AutoEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEmailSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEmailSettingID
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastApprovedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastApprovedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastApprovedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastApprovedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientCalsavoRow
            Get
                Return CType(Me.Rows(index),ClientCalsavoRow)
            End Get
        End Property
        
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
            Me.Rows.Add(row)
        End Sub
        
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
                    ByVal LastApprovedDate As Date) As ClientCalsavoRow
            Dim rowClientCalsavoRow As ClientCalsavoRow = CType(Me.NewRow,ClientCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qClientCode, Nothing, Salutation, Surname, Firstname, OtherName, Gender, MaritalStatus, Race, Nationality, DateOfBirth, Religion, AnnualIncome, SourceOfIncome, ICNumber, Occupation, Tel, Mobile, Email, Address, PostCode, City, State, Country, MailingAddress, MPostCode, MCity, MState, MCountry, Password, Signature, SecondIdentifierID, SecondIdentifierMaturityDT, ComRegNo, CorporateName, NatureOfBusiness, Department, InceptionDate, CorporateStatus, CorporateIncomeSource, IncomeTaxNumber, ClientStatus, AutoEmail, qEmailSettingID, LastKeyInBy, LastKeyInDate, LastApprovedBy, LastApprovedDate}
            If (parentJalraNexypeRowByFK_ClientCalsavo_JalraNexype IsNot Nothing) Then
                columnValuesArray(1) = parentJalraNexypeRowByFK_ClientCalsavo_JalraNexype(0)
            End If
            rowClientCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientCalsavoRow)
            Return rowClientCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqClientCode(ByVal qClientCode As String) As ClientCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qClientCode}),ClientCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientCalsavoDataTable = CType(MyBase.Clone,ClientCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnAutoEmail = MyBase.Columns("AutoEmail")
            Me.columnqEmailSettingID = MyBase.Columns("qEmailSettingID")
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
            Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
            Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqClientCode = New Global.System.Data.DataColumn("qClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqClientCode)
            Me.columnqJalraNexype = New Global.System.Data.DataColumn("qJalraNexype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqJalraNexype)
            Me.columnSalutation = New Global.System.Data.DataColumn("Salutation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalutation)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnFirstname = New Global.System.Data.DataColumn("Firstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstname)
            Me.columnOtherName = New Global.System.Data.DataColumn("OtherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherName)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnMaritalStatus = New Global.System.Data.DataColumn("MaritalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaritalStatus)
            Me.columnRace = New Global.System.Data.DataColumn("Race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRace)
            Me.columnNationality = New Global.System.Data.DataColumn("Nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            Me.columnDateOfBirth = New Global.System.Data.DataColumn("DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnReligion = New Global.System.Data.DataColumn("Religion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReligion)
            Me.columnAnnualIncome = New Global.System.Data.DataColumn("AnnualIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualIncome)
            Me.columnSourceOfIncome = New Global.System.Data.DataColumn("SourceOfIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceOfIncome)
            Me.columnICNumber = New Global.System.Data.DataColumn("ICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICNumber)
            Me.columnOccupation = New Global.System.Data.DataColumn("Occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOccupation)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnMailingAddress = New Global.System.Data.DataColumn("MailingAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingAddress)
            Me.columnMPostCode = New Global.System.Data.DataColumn("MPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPostCode)
            Me.columnMCity = New Global.System.Data.DataColumn("MCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCity)
            Me.columnMState = New Global.System.Data.DataColumn("MState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMState)
            Me.columnMCountry = New Global.System.Data.DataColumn("MCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCountry)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnSignature = New Global.System.Data.DataColumn("Signature", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignature)
            Me.columnSecondIdentifierID = New Global.System.Data.DataColumn("SecondIdentifierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondIdentifierID)
            Me.columnSecondIdentifierMaturityDT = New Global.System.Data.DataColumn("SecondIdentifierMaturityDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondIdentifierMaturityDT)
            Me.columnComRegNo = New Global.System.Data.DataColumn("ComRegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRegNo)
            Me.columnCorporateName = New Global.System.Data.DataColumn("CorporateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateName)
            Me.columnNatureOfBusiness = New Global.System.Data.DataColumn("NatureOfBusiness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureOfBusiness)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnInceptionDate = New Global.System.Data.DataColumn("InceptionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInceptionDate)
            Me.columnCorporateStatus = New Global.System.Data.DataColumn("CorporateStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateStatus)
            Me.columnCorporateIncomeSource = New Global.System.Data.DataColumn("CorporateIncomeSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateIncomeSource)
            Me.columnIncomeTaxNumber = New Global.System.Data.DataColumn("IncomeTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeTaxNumber)
            Me.columnClientStatus = New Global.System.Data.DataColumn("ClientStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientStatus)
            Me.columnAutoEmail = New Global.System.Data.DataColumn("AutoEmail", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoEmail)
            Me.columnqEmailSettingID = New Global.System.Data.DataColumn("qEmailSettingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEmailSettingID)
            Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
            Me.columnLastApprovedBy = New Global.System.Data.DataColumn("LastApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastApprovedBy)
            Me.columnLastApprovedDate = New Global.System.Data.DataColumn("LastApprovedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastApprovedDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqClientCode}, true))
            Me.columnqClientCode.AllowDBNull = false
            Me.columnqClientCode.Unique = true
            Me.columnqClientCode.MaxLength = 15
            Me.columnqJalraNexype.AllowDBNull = false
            Me.columnqJalraNexype.MaxLength = 4
            Me.columnSalutation.AllowDBNull = false
            Me.columnSalutation.MaxLength = 5
            Me.columnSurname.AllowDBNull = false
            Me.columnSurname.MaxLength = 50
            Me.columnFirstname.AllowDBNull = false
            Me.columnFirstname.MaxLength = 50
            Me.columnOtherName.AllowDBNull = false
            Me.columnOtherName.MaxLength = 50
            Me.columnGender.AllowDBNull = false
            Me.columnGender.MaxLength = 10
            Me.columnMaritalStatus.AllowDBNull = false
            Me.columnMaritalStatus.MaxLength = 10
            Me.columnRace.AllowDBNull = false
            Me.columnRace.MaxLength = 10
            Me.columnNationality.AllowDBNull = false
            Me.columnNationality.MaxLength = 200
            Me.columnDateOfBirth.AllowDBNull = false
            Me.columnReligion.AllowDBNull = false
            Me.columnReligion.MaxLength = 20
            Me.columnAnnualIncome.AllowDBNull = false
            Me.columnAnnualIncome.MaxLength = 50
            Me.columnSourceOfIncome.AllowDBNull = false
            Me.columnSourceOfIncome.MaxLength = 50
            Me.columnICNumber.AllowDBNull = false
            Me.columnICNumber.MaxLength = 15
            Me.columnOccupation.AllowDBNull = false
            Me.columnOccupation.MaxLength = 50
            Me.columnTel.AllowDBNull = false
            Me.columnTel.MaxLength = 15
            Me.columnMobile.AllowDBNull = false
            Me.columnMobile.MaxLength = 15
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 50
            Me.columnAddress.AllowDBNull = false
            Me.columnAddress.MaxLength = 150
            Me.columnPostCode.AllowDBNull = false
            Me.columnPostCode.MaxLength = 10
            Me.columnCity.AllowDBNull = false
            Me.columnCity.MaxLength = 25
            Me.columnState.AllowDBNull = false
            Me.columnState.MaxLength = 25
            Me.columnCountry.AllowDBNull = false
            Me.columnCountry.MaxLength = 25
            Me.columnMailingAddress.AllowDBNull = false
            Me.columnMailingAddress.MaxLength = 150
            Me.columnMPostCode.AllowDBNull = false
            Me.columnMPostCode.MaxLength = 10
            Me.columnMCity.AllowDBNull = false
            Me.columnMCity.MaxLength = 25
            Me.columnMState.AllowDBNull = false
            Me.columnMState.MaxLength = 25
            Me.columnMCountry.AllowDBNull = false
            Me.columnMCountry.MaxLength = 25
            Me.columnPassword.AllowDBNull = false
            Me.columnPassword.MaxLength = 20
            Me.columnSignature.AllowDBNull = false
            Me.columnSecondIdentifierID.AllowDBNull = false
            Me.columnSecondIdentifierID.MaxLength = 15
            Me.columnSecondIdentifierMaturityDT.AllowDBNull = false
            Me.columnComRegNo.AllowDBNull = false
            Me.columnComRegNo.MaxLength = 50
            Me.columnCorporateName.AllowDBNull = false
            Me.columnCorporateName.MaxLength = 150
            Me.columnNatureOfBusiness.AllowDBNull = false
            Me.columnNatureOfBusiness.MaxLength = 50
            Me.columnDepartment.AllowDBNull = false
            Me.columnDepartment.MaxLength = 50
            Me.columnInceptionDate.AllowDBNull = false
            Me.columnCorporateStatus.AllowDBNull = false
            Me.columnCorporateStatus.MaxLength = 100
            Me.columnCorporateIncomeSource.AllowDBNull = false
            Me.columnCorporateIncomeSource.MaxLength = 100
            Me.columnIncomeTaxNumber.AllowDBNull = false
            Me.columnIncomeTaxNumber.MaxLength = 25
            Me.columnClientStatus.AllowDBNull = false
            Me.columnClientStatus.MaxLength = 2
            Me.columnAutoEmail.AllowDBNull = false
            Me.columnqEmailSettingID.AllowDBNull = false
            Me.columnqEmailSettingID.MaxLength = 15
            Me.columnLastKeyInBy.AllowDBNull = false
            Me.columnLastKeyInBy.MaxLength = 50
            Me.columnLastKeyInDate.AllowDBNull = false
            Me.columnLastApprovedBy.AllowDBNull = false
            Me.columnLastApprovedBy.MaxLength = 50
            Me.columnLastApprovedDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewClientCalsavoRow() As ClientCalsavoRow
            Return CType(Me.NewRow,ClientCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClientCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent ClientCalsavoRowChanged(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
