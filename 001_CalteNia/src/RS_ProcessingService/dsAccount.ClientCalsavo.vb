' Defines two typed tables inside the dsAccount DataSet. ClientCalsavoDataTable builds its columns
' and rules in InitClass, creates every row as a ClientCalsavoRow through NewRowFromBuilder, and
' re-raises the base DataTable row events as typed events. GetTypedTableSchema gives XML
' serialization a schema type for the table and adds the DataSet's schema to the caller's set
' unless a byte-identical copy is already there. v_AccountbyFundHstbyHistoryDateDataTable holds
' seven column fields and has three constructors: a new empty table, a copy of another table's
' settings, and a table rebuilt from serialized data. Option Strict Off lets the file use implicit
' narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Namespace RS_ProcessingService
Partial Public Class dsAccount
    Inherits DataSet
    
    Partial Public Class ClientCalsavoDataTable
        Inherits TypedTableBase(Of ClientCalsavoRow)
        
        ''' <summary>
        ''' Runs once, while the table is being set up. It creates each column, adds the unique key
        ''' on qClientCode, and then sets the null and length rules. The order of the Columns.Add
        ''' calls fixes each column's ordinal position and its element order in XML, so qClientCode
        ''' is ordinal 0 and qCompanyID is the last. Reordering these lines changes any code that
        ''' reads columns by index.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Every column here is built with a null expression, so none is computed, and with
            ' MappingType.Element, so each value is written to XML as a child element rather than
            ' an attribute.
            Me.columnqClientCode = New DataColumn("qClientCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqClientCode)
            Me.columnqJalraNexype = New DataColumn("qJalraNexype", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqJalraNexype)
            Me.columnSalutation = New DataColumn("Salutation", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalutation)
            Me.columnSurname = New DataColumn("Surname", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnFirstname = New DataColumn("Firstname", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstname)
            Me.columnOtherName = New DataColumn("OtherName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherName)
            Me.columnGender = New DataColumn("Gender", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnMaritalStatus = New DataColumn("MaritalStatus", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaritalStatus)
            Me.columnRace = New DataColumn("Race", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRace)
            Me.columnNationality = New DataColumn("Nationality", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            ' DateOfBirth is typed DateTime. A value stored in it must convert to DateTime, and
            ' text that cannot be converted is rejected when it is assigned to the row.
            Me.columnDateOfBirth = New DataColumn("DateOfBirth", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnReligion = New DataColumn("Religion", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReligion)
            ' AnnualIncome is stored as text rather than as a number. It is limited to 50
            ' characters, and code that compares or sums incomes has to parse it first.
            Me.columnAnnualIncome = New DataColumn("AnnualIncome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualIncome)
            Me.columnSourceOfIncome = New DataColumn("SourceOfIncome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceOfIncome)
            Me.columnICNumber = New DataColumn("ICNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICNumber)
            Me.columnOccupation = New DataColumn("Occupation", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOccupation)
            Me.columnTel = New DataColumn("Tel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnMobile = New DataColumn("Mobile", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnEmail = New DataColumn("Email", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnAddress = New DataColumn("Address", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnPostCode = New DataColumn("PostCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnCity = New DataColumn("City", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New DataColumn("State", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCountry = New DataColumn("Country", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnMailingAddress = New DataColumn("MailingAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingAddress)
            Me.columnMPostCode = New DataColumn("MPostCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPostCode)
            Me.columnMCity = New DataColumn("MCity", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCity)
            Me.columnMState = New DataColumn("MState", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMState)
            Me.columnMCountry = New DataColumn("MCountry", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCountry)
            Me.columnPassword = New DataColumn("Password", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            ' Signature holds a Byte array. It gets no MaxLength below, so its size is limited
            ' only by what is assigned.
            Me.columnSignature = New DataColumn("Signature", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignature)
            Me.columnSecondIdentifierID = New DataColumn("SecondIdentifierID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondIdentifierID)
            ' SecondIdentifierMaturityDT, InceptionDate, LastKeyInDate, LastApprovedDate and
            ' EPFIslamicEffectiveDate are DateTime columns. Like DateOfBirth, none of them gets a
            ' length limit.
            Me.columnSecondIdentifierMaturityDT = New DataColumn("SecondIdentifierMaturityDT", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondIdentifierMaturityDT)
            Me.columnComRegNo = New DataColumn("ComRegNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRegNo)
            Me.columnCorporateName = New DataColumn("CorporateName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateName)
            Me.columnNatureOfBusiness = New DataColumn("NatureOfBusiness", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureOfBusiness)
            Me.columnDepartment = New DataColumn("Department", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnInceptionDate = New DataColumn("InceptionDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInceptionDate)
            Me.columnCorporateStatus = New DataColumn("CorporateStatus", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateStatus)
            Me.columnCorporateIncomeSource = New DataColumn("CorporateIncomeSource", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateIncomeSource)
            Me.columnIncomeTaxNumber = New DataColumn("IncomeTaxNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeTaxNumber)
            Me.columnClientStatus = New DataColumn("ClientStatus", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientStatus)
            ' AutoEmail is a 16-bit integer, so only values from -32768 to 32767 fit in it. A
            ' larger number such as 40000 fails conversion when it is assigned.
            Me.columnAutoEmail = New DataColumn("AutoEmail", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoEmail)
            Me.columnqEmailSettingID = New DataColumn("qEmailSettingID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEmailSettingID)
            Me.columnLastKeyInBy = New DataColumn("LastKeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New DataColumn("LastKeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
            Me.columnLastApprovedBy = New DataColumn("LastApprovedBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastApprovedBy)
            Me.columnLastApprovedDate = New DataColumn("LastApprovedDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastApprovedDate)
            ' EPFIslamic and RelatedOrNot are Boolean columns. Because nulls are disallowed below,
            ' each row must set them explicitly to True or False.
            Me.columnEPFIslamic = New DataColumn("EPFIslamic", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFIslamic)
            Me.columnEPFIslamicEffectiveDate = New DataColumn("EPFIslamicEffectiveDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFIslamicEffectiveDate)
            Me.columnRelatedOrNot = New DataColumn("RelatedOrNot", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedOrNot)
            Me.columnTContactPerson = New DataColumn("TContactPerson", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTContactPerson)
            Me.columnTICNumber = New DataColumn("TICNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTICNumber)
            Me.columnTTel = New DataColumn("TTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTel)
            Me.columnTDesignation = New DataColumn("TDesignation", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDesignation)
            Me.columnTMobile = New DataColumn("TMobile", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMobile)
            Me.columnTEmail = New DataColumn("TEmail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEmail)
            Me.columnTSecContactPerson = New DataColumn("TSecContactPerson", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecContactPerson)
            Me.columnTSecDesignation = New DataColumn("TSecDesignation", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecDesignation)
            Me.columnTSecICNumber = New DataColumn("TSecICNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecICNumber)
            Me.columnTSecTel = New DataColumn("TSecTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecTel)
            Me.columnTSecMobile = New DataColumn("TSecMobile", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecMobile)
            Me.columnTSecEmail = New DataColumn("TSecEmail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSecEmail)
            Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            ' Passing True makes this unique constraint the table's primary key. Rows.Find can
            ' then look a row up by qClientCode, and adding a second row with a qClientCode
            ' already in the table throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqClientCode}, true))
            ' Every column in this table has AllowDBNull false. A row from NewClientCalsavoRow starts
            ' with DBNull in each column, so all of them must be assigned before the row is added,
            ' or the add throws NoNullAllowedException.
            Me.columnqClientCode.AllowDBNull = false
            ' This repeats the uniqueness that the primary-key constraint above already gives
            ' qClientCode.
            Me.columnqClientCode.Unique = true
            ' A string longer than MaxLength is rejected when it is assigned to the column. Here a
            ' 16-character code fails and a 15-character code is accepted. The same check applies
            ' to every MaxLength below.
            Me.columnqClientCode.MaxLength = 15
            Me.columnqJalraNexype.AllowDBNull = false
            ' qJalraNexype accepts at most 4 characters.
            Me.columnqJalraNexype.MaxLength = 4
            Me.columnSalutation.AllowDBNull = false
            Me.columnSalutation.MaxLength = 5
            Me.columnSurname.AllowDBNull = false
            Me.columnSurname.MaxLength = 350
            Me.columnFirstname.AllowDBNull = false
            Me.columnFirstname.MaxLength = 350
            Me.columnOtherName.AllowDBNull = false
            Me.columnOtherName.MaxLength = 350
            Me.columnGender.AllowDBNull = false
            Me.columnGender.MaxLength = 10
            Me.columnMaritalStatus.AllowDBNull = false
            Me.columnMaritalStatus.MaxLength = 10
            Me.columnRace.AllowDBNull = false
            Me.columnRace.MaxLength = 10
            Me.columnNationality.AllowDBNull = false
            Me.columnNationality.MaxLength = 200
            ' DateOfBirth has no MaxLength because MaxLength applies only to string columns.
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
            Me.columnTel.MaxLength = 50
            Me.columnMobile.AllowDBNull = false
            Me.columnMobile.MaxLength = 50
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 256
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
            ' Password is only length-checked here: at most 20 characters.
            Me.columnPassword.AllowDBNull = false
            Me.columnPassword.MaxLength = 20
            ' The non-null rule rejects DBNull only, so a zero-length Byte array still counts as a
            ' value for Signature.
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
            ' ClientStatus is capped at 2 characters, so a longer status text is refused when it
            ' is assigned.
            Me.columnClientStatus.MaxLength = 2
            ' AutoEmail cannot be null, but 0 meets the rule.
            Me.columnAutoEmail.AllowDBNull = false
            Me.columnqEmailSettingID.AllowDBNull = false
            Me.columnqEmailSettingID.MaxLength = 50
            Me.columnLastKeyInBy.AllowDBNull = false
            Me.columnLastKeyInBy.MaxLength = 50
            Me.columnLastKeyInDate.AllowDBNull = false
            Me.columnLastApprovedBy.AllowDBNull = false
            Me.columnLastApprovedBy.MaxLength = 50
            Me.columnLastApprovedDate.AllowDBNull = false
            ' A Boolean column that disallows nulls has no third state, so every row must say True
            ' or False.
            Me.columnEPFIslamic.AllowDBNull = false
            Me.columnEPFIslamicEffectiveDate.AllowDBNull = false
            Me.columnRelatedOrNot.AllowDBNull = false
            Me.columnTContactPerson.AllowDBNull = false
            Me.columnTContactPerson.MaxLength = 100
            Me.columnTICNumber.AllowDBNull = false
            Me.columnTICNumber.MaxLength = 15
            Me.columnTTel.AllowDBNull = false
            ' The T and TSec phone columns allow 64 characters, while Tel and Mobile allow 50.
            ' Copying from the T columns into Tel or Mobile can exceed the limit.
            Me.columnTTel.MaxLength = 64
            Me.columnTDesignation.AllowDBNull = false
            Me.columnTDesignation.MaxLength = 100
            Me.columnTMobile.AllowDBNull = false
            Me.columnTMobile.MaxLength = 64
            Me.columnTEmail.AllowDBNull = false
            ' TEmail and TSecEmail allow only 50 characters while Email allows 256. An Email value
            ' of 51 to 256 characters copied into either of them is rejected.
            Me.columnTEmail.MaxLength = 50
            Me.columnTSecContactPerson.AllowDBNull = false
            Me.columnTSecContactPerson.MaxLength = 100
            Me.columnTSecDesignation.AllowDBNull = false
            Me.columnTSecDesignation.MaxLength = 100
            Me.columnTSecICNumber.AllowDBNull = false
            Me.columnTSecICNumber.MaxLength = 15
            Me.columnTSecTel.AllowDBNull = false
            Me.columnTSecTel.MaxLength = 64
            Me.columnTSecMobile.AllowDBNull = false
            Me.columnTSecMobile.MaxLength = 64
            Me.columnTSecEmail.AllowDBNull = false
            Me.columnTSecEmail.MaxLength = 50
            ' qCompanyID is capped at 5 characters.
            Me.columnqCompanyID.AllowDBNull = false
            Me.columnqCompanyID.MaxLength = 5
        End Sub
        
        ''' <summary>
        ''' Returns a new row whose layout matches this table. The row is detached: it is not in
        ''' Rows and does not affect Count or the unique key until it is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewClientCalsavoRow() As ClientCalsavoRow
            ' NewRow goes through NewRowFromBuilder below, so this cast always gets a
            ' ClientCalsavoRow.
            Return CType(Me.NewRow,ClientCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for every row it creates, including through NewRow. That
            ' guarantees each row in this table is a ClientCalsavoRow and makes the casts in this
            ' class valid.
            Return New ClientCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' DataTable uses this type when it builds row arrays, so those arrays hold
        ''' ClientCalsavoRow rather than plain DataRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ClientCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the untyped RowChanged event see the change
            ' before the typed handlers do.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, and it carries the same
            ' row and action as the base event.
            If (Not (Me.ClientCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent ClientCalsavoRowChanged(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing events fire before the change takes effect. An exception thrown by a
            ' handler propagates to the code that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.ClientCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent ClientCalsavoRowChanging(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time Deleted fires, the row's state is Deleted. A handler that reads its
            ' current values gets DeletedRowInaccessibleException, so it must read the Original
            ' version instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClientCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClientCalsavoRowDeleted(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Deleting fires while the row's values can still be read normally, so checks on the
            ' row's data belong here rather than in the Deleted handler.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClientCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClientCalsavoRowDeleting(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveClientCalsavoRow(ByVal row As ClientCalsavoRow)
            ' Rows.Remove throws if the row does not belong to this table. For a row in the table,
            ' it deletes the row and then accepts the change, so the deleting and deleted events
            ' above both fire. Afterwards the row is gone from the table and no deletion is left
            ' pending for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The complex type describes the table as a sequence with two wildcard parts and two
            ' fixed attributes. It is returned whether or not the DataSet schema has to be added
            ' to the set.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new dsAccount is created only to read its Namespace and its serializable schema.
            ' No rows are involved.
            Dim ds As dsAccount = New dsAccount()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue serves as an unbounded occurrence count, so any number of elements
            ' from the XML Schema namespace, including none, may come first.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one element from the diffgram namespace must follow. It is the minimum of 1
            ' together with the default maximum of 1 that makes the count exact.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute takes the DataSet's own Namespace, so the type is tied
            ' to dsAccount's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ClientCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Decides whether the DataSet schema must be added to xs. If xs already holds schemas
            ' for the same target namespace, each one is compared with this schema byte by byte.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' Serializes this schema once into s1. Each candidate is then written into s2
                    ' and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Empties s2 before each candidate. Without this, bytes from an earlier
                        ' candidate would remain and the lengths would never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length check first skips any candidate that cannot be identical,
                        ' without reading its bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in step and stops at the end of s1
                            ' or at the first pair that differs. Example: with both streams 10
                            ' bytes long and a difference at byte index 4, the loop stops with
                            ' Position at 5, not 10, so the candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The identical
                            ' schema is already in xs, so the method returns without adding it
                            ' again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return above and any exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs has this target namespace or none of them is
            ' byte-identical. In the second case, a schema with the same namespace but different
            ' content stays in xs alongside this one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class v_AccountbyFundHstbyHistoryDateDataTable
        Inherits TypedTableBase(Of v_AccountbyFundHstbyHistoryDateRow)
        
        ''' <summary>
        ''' Each field holds one column object, and the matching Column property below returns it
        ''' unchanged. A field stays Nothing until something assigns it.
        ''' </summary>
        Private columnAccountCode As DataColumn
        
        Private columnAgentCode As DataColumn
        
        Private columnFundCode As DataColumn
        
        Private columnUnits As DataColumn
        
        Private columnCost As DataColumn
        
        Private columnValue As DataColumn
        
        Private columnCloseDate As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "v_AccountbyFundHstbyHistoryDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise this table keeps inheriting them from whichever
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, a table set to en-GB
            ' inside a DataSet set to en-US gets en-GB copied, while a table matching its DataSet
            ' copies nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whatever the DataSet's values are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AccountCodeColumn() As DataColumn
            Get
                Return Me.columnAccountCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AgentCodeColumn() As DataColumn
            Get
                Return Me.columnAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundCodeColumn() As DataColumn
            Get
                Return Me.columnFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnitsColumn() As DataColumn
            Get
                Return Me.columnUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CostColumn() As DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValueColumn() As DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CloseDateColumn() As DataColumn
            Get
                Return Me.columnCloseDate
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until their changes are accepted, so Count can
        ''' be larger than the number of live rows. Browsable(false) hides the property from
        ''' design-time property grids.
        ''' </summary>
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As v_AccountbyFundHstbyHistoryDateRow
            Get
                ' Valid indexes run from 0 to Count - 1, and any other index throws. The cast
                ' assumes that every row in the table is a v_AccountbyFundHstbyHistoryDateRow.
                Return CType(Me.Rows(index),v_AccountbyFundHstbyHistoryDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are the typed counterparts of the base Changing, Changed, Deleting and
        ''' Deleted row events. Each handler has the type
        ''' v_AccountbyFundHstbyHistoryDateRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event v_AccountbyFundHstbyHistoryDateRowChanging As v_AccountbyFundHstbyHistoryDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event v_AccountbyFundHstbyHistoryDateRowChanged As v_AccountbyFundHstbyHistoryDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event v_AccountbyFundHstbyHistoryDateRowDeleting As v_AccountbyFundHstbyHistoryDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event v_AccountbyFundHstbyHistoryDateRowDeleted As v_AccountbyFundHstbyHistoryDateRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
