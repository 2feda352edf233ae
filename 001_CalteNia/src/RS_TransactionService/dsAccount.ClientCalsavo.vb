' Defines part of the typed dsAccount dataset: the ClientCalsavo table, whose schema holds one
' client's personal, address, corporate, contact-person and audit fields, and the fields,
' constructors, accessors and events of the v_AccountbyFundHstbyHistoryDate table, which carries
' account, agent and fund codes with units, cost, value and a close date. InitClass fixes
' ClientCalsavo's columns and rules. Rows are then made through NewClientCalsavoRow, which goes
' through the base NewRow to the NewRowFromBuilder override, so every row in the table is typed.
' The base DataTable routes its change and delete notifications into the On* overrides, and each
' override forwards the notification to a typed event after the base handlers have run.
' GetTypedTableSchema supplies the XML schema type when XML serialization asks for it, and adds
' the dataset schema to the caller's set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Windows.Forms
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_TransactionService
    
    Partial Public Class dsAccount
        Inherits DataSet
        
        Partial Public Class ClientCalsavoDataTable
            Inherits TypedTableBase(Of ClientCalsavoRow)
            
            ''' <summary>
            ''' Builds the ClientCalsavo schema. Columns are added in this order, which fixes their
            ''' ordinals and the element order in the XML exchanged with the service. Every column
            ''' is then made non-nullable, so a row must have every field set before it is added.
            ''' Any field left unset makes Rows.Add throw NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Every column uses MappingType.Element, so its value is written as a child
                ' element of the row element rather than as an attribute. Columns get ordinals in
                ' the order they are added, so qClientCode is ordinal 0.
                Me.columnqClientCode = New DataColumn("qClientCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqClientCode)
                Me.columnqJalraNexype = New DataColumn("qJalraNexype", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqJalraNexype)
                Me.columnSalutation = New DataColumn("Salutation", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalutation)
                Me.columnSurname = New DataColumn("Surname", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSurname)
                Me.columnFirstname = New DataColumn("Firstname", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFirstname)
                Me.columnOtherName = New DataColumn("OtherName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherName)
                Me.columnGender = New DataColumn("Gender", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGender)
                Me.columnMaritalStatus = New DataColumn("MaritalStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaritalStatus)
                Me.columnRace = New DataColumn("Race", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRace)
                Me.columnNationality = New DataColumn("Nationality", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNationality)
                ' DateOfBirth is typed Date. A string assigned to it is converted to that type,
                ' and a string that cannot be converted throws ArgumentException at the
                ' assignment.
                Me.columnDateOfBirth = New DataColumn("DateOfBirth", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDateOfBirth)
                Me.columnReligion = New DataColumn("Religion", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReligion)
                ' AnnualIncome and SourceOfIncome are strings, not numbers. Sorting or filtering
                ' on AnnualIncome therefore compares text, so "900" sorts after "10000" because
                ' "9" is greater than "1".
                Me.columnAnnualIncome = New DataColumn("AnnualIncome", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAnnualIncome)
                Me.columnSourceOfIncome = New DataColumn("SourceOfIncome", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceOfIncome)
                Me.columnICNumber = New DataColumn("ICNumber", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnICNumber)
                Me.columnOccupation = New DataColumn("Occupation", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOccupation)
                Me.columnTel = New DataColumn("Tel", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTel)
                Me.columnMobile = New DataColumn("Mobile", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMobile)
                Me.columnEmail = New DataColumn("Email", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnAddress = New DataColumn("Address", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress)
                Me.columnPostCode = New DataColumn("PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPostCode)
                Me.columnCity = New DataColumn("City", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCity)
                Me.columnState = New DataColumn("State", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnState)
                Me.columnCountry = New DataColumn("Country", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCountry)
                Me.columnMailingAddress = New DataColumn("MailingAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailingAddress)
                Me.columnMPostCode = New DataColumn("MPostCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMPostCode)
                Me.columnMCity = New DataColumn("MCity", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCity)
                Me.columnMState = New DataColumn("MState", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMState)
                Me.columnMCountry = New DataColumn("MCountry", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCountry)
                Me.columnPassword = New DataColumn("Password", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassword)
                ' Signature holds raw bytes. In XML a Byte() column is written as base64 text, so
                ' a 3-byte value becomes a 4-character element.
                Me.columnSignature = New DataColumn("Signature", GetType(Byte()), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSignature)
                Me.columnSecondIdentifierID = New DataColumn("SecondIdentifierID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecondIdentifierID)
                Me.columnSecondIdentifierMaturityDT = New DataColumn("SecondIdentifierMaturityDT", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecondIdentifierMaturityDT)
                Me.columnComRegNo = New DataColumn("ComRegNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnComRegNo)
                Me.columnCorporateName = New DataColumn("CorporateName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCorporateName)
                Me.columnNatureOfBusiness = New DataColumn("NatureOfBusiness", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNatureOfBusiness)
                Me.columnDepartment = New DataColumn("Department", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDepartment)
                Me.columnInceptionDate = New DataColumn("InceptionDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInceptionDate)
                Me.columnCorporateStatus = New DataColumn("CorporateStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCorporateStatus)
                Me.columnCorporateIncomeSource = New DataColumn("CorporateIncomeSource", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCorporateIncomeSource)
                Me.columnIncomeTaxNumber = New DataColumn("IncomeTaxNumber", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncomeTaxNumber)
                Me.columnClientStatus = New DataColumn("ClientStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClientStatus)
                ' AutoEmail is a Short, so it holds values from -32768 to 32767. Assigning 40000
                ' fails the conversion with an exception rather than wrapping around.
                Me.columnAutoEmail = New DataColumn("AutoEmail", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAutoEmail)
                Me.columnqEmailSettingID = New DataColumn("qEmailSettingID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEmailSettingID)
                Me.columnLastKeyInBy = New DataColumn("LastKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New DataColumn("LastKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnLastApprovedBy = New DataColumn("LastApprovedBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedBy)
                Me.columnLastApprovedDate = New DataColumn("LastApprovedDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedDate)
                ' EPFIslamic and RelatedOrNot are Boolean. Because both are also made non-nullable
                ' below, each row must state True or False and cannot leave either one unknown.
                Me.columnEPFIslamic = New DataColumn("EPFIslamic", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFIslamic)
                Me.columnEPFIslamicEffectiveDate = New DataColumn("EPFIslamicEffectiveDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFIslamicEffectiveDate)
                Me.columnRelatedOrNot = New DataColumn("RelatedOrNot", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelatedOrNot)
                Me.columnTContactPerson = New DataColumn("TContactPerson", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTContactPerson)
                Me.columnTICNumber = New DataColumn("TICNumber", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTICNumber)
                Me.columnTTel = New DataColumn("TTel", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTTel)
                Me.columnTDesignation = New DataColumn("TDesignation", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTDesignation)
                Me.columnTMobile = New DataColumn("TMobile", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTMobile)
                Me.columnTEmail = New DataColumn("TEmail", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEmail)
                Me.columnTSecContactPerson = New DataColumn("TSecContactPerson", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTSecContactPerson)
                Me.columnTSecDesignation = New DataColumn("TSecDesignation", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTSecDesignation)
                Me.columnTSecICNumber = New DataColumn("TSecICNumber", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTSecICNumber)
                Me.columnTSecTel = New DataColumn("TSecTel", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTSecTel)
                Me.columnTSecMobile = New DataColumn("TSecMobile", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTSecMobile)
                Me.columnTSecEmail = New DataColumn("TSecEmail", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTSecEmail)
                ' This is the 64th column added, so qCompanyID has ordinal 63 and Columns.Count is
                ' 64 from here on.
                Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                ' The UniqueConstraint is created with isPrimaryKey True, which also makes
                ' qClientCode the table's PrimaryKey. Rows.Find can then look a row up by client
                ' code, and adding a second row with the same code throws ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqClientCode}, true))
                ' AllowDBNull False and Unique True restate what the primary key constraint
                ' already requires of this column, so while that constraint stays in place,
                ' removing these two lines alone would not let duplicates or nulls through.
                Me.columnqClientCode.AllowDBNull = false
                Me.columnqClientCode.Unique = true
                ' MaxLength is checked when a value is assigned. A 16-character client code throws
                ' ArgumentException at the assignment, before the row is added, whereas the null
                ' check waits until Rows.Add.
                Me.columnqClientCode.MaxLength = 15
                Me.columnqJalraNexype.AllowDBNull = false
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
                ' DateOfBirth gets no MaxLength because MaxLength applies only to string columns.
                ' The same holds for the other Date, Byte(), Short and Boolean columns below.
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
                ' Email allows 256 characters, while TEmail and TSecEmail below allow only 50. A
                ' 60-character address that fits here is therefore rejected if it is copied into
                ' either contact-person field.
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
                Me.columnPassword.AllowDBNull = false
                Me.columnPassword.MaxLength = 20
                ' The rule bars DBNull, not short values. A zero-length Byte array is a real value
                ' and so satisfies it.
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
                ' ClientStatus allows at most 2 characters, so status codes must be one or two
                ' characters long, and a three-character value is rejected when it is assigned.
                Me.columnClientStatus.MaxLength = 2
                ' No column is given a DefaultValue, so each one keeps the DBNull default. A new
                ' row therefore starts with DBNull in AutoEmail, in the Date columns and in the
                ' Booleans, not with 0 or False, and each of them must be set explicitly.
                Me.columnAutoEmail.AllowDBNull = false
                Me.columnqEmailSettingID.AllowDBNull = false
                Me.columnqEmailSettingID.MaxLength = 50
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnLastApprovedBy.AllowDBNull = false
                Me.columnLastApprovedBy.MaxLength = 50
                Me.columnLastApprovedDate.AllowDBNull = false
                Me.columnEPFIslamic.AllowDBNull = false
                Me.columnEPFIslamicEffectiveDate.AllowDBNull = false
                Me.columnRelatedOrNot.AllowDBNull = false
                Me.columnTContactPerson.AllowDBNull = false
                Me.columnTContactPerson.MaxLength = 100
                Me.columnTICNumber.AllowDBNull = false
                Me.columnTICNumber.MaxLength = 15
                Me.columnTTel.AllowDBNull = false
                ' The contact-person phone columns allow 64 characters, while the client's own Tel
                ' and Mobile above allow 50, so the limits differ between the two sets of fields.
                Me.columnTTel.MaxLength = 64
                Me.columnTDesignation.AllowDBNull = false
                Me.columnTDesignation.MaxLength = 100
                Me.columnTMobile.AllowDBNull = false
                Me.columnTMobile.MaxLength = 64
                Me.columnTEmail.AllowDBNull = false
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
                Me.columnqCompanyID.AllowDBNull = false
                ' After this last rule, every one of the 64 columns disallows nulls. qCompanyID
                ' takes at most 5 characters, so "ABCDE" fits and "ABCDEF" is rejected when it is
                ' assigned.
                Me.columnqCompanyID.MaxLength = 5
            End Sub
            
            ''' <summary>
            ''' Returns a detached row whose fields all hold DBNull. The row is not in Rows, Count
            ''' does not change and no row event fires until the row is passed to Rows.Add, which is
            ''' where the non-null rules are enforced.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewClientCalsavoRow() As ClientCalsavoRow
                Return CType(Me.NewRow,ClientCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this override to build each row. Without it, the cast in
                ' NewClientCalsavoRow would fail because the table would make plain DataRow objects.
                Return New ClientCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds. The base uses this type when it
            ''' builds row arrays, so the result of a call such as Select can be cast to an array of
            ''' ClientCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(ClientCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been applied, and e.Action says which kind it was, such
            ''' as Add, Change or Commit. Calling the base first makes the plain
            ''' DataTable.RowChanged subscribers run before the ClientCalsavoRowChanged subscribers,
            ''' and swapping the two lines would reverse that order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The cast cannot fail, because every row in this table is built by
                ' NewRowFromBuilder as a ClientCalsavoRow.
                RaiseEvent ClientCalsavoRowChanged(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied. An exception thrown by any handler here stops the
            ''' change and reaches the code that called Rows.Add or EndEdit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent ClientCalsavoRowChanging(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after the deletion. By then the row's current values are gone, so a handler
            ''' that reads a field without asking for DataRowVersion.Original throws
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent ClientCalsavoRowDeleted(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the deletion, while the row's fields can still be read normally. A
            ''' handler that throws here keeps the row from being deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent ClientCalsavoRowDeleting(Me, New ClientCalsavoRowChangeEvent(CType(e.Row,ClientCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the deletion in one step. The row leaves the
            ''' table without ever being in the Deleted state, so GetChanges will not report it,
            ''' whereas row.Delete keeps it as a pending deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveClientCalsavoRow(ByVal row As ClientCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' A shared method that XML serialization calls with the schema set it is building. The
            ''' returned complex type describes the table as any number of XML Schema elements
            ''' followed by one diffgram, so the table is sent as an inline schema plus a diffgram.
            ''' Two fixed attributes carry the dataset namespace and the table type name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new dsAccount is created on every call only to supply the namespace and the
                ' full dataset schema.
                Dim ds As dsAccount = New dsAccount()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' any1 allows zero or more elements from the XML Schema namespace, and Lax
                ' processing validates them only where a definition is available. Setting
                ' MaxOccurs to Decimal.MaxValue is how this object model says unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' any2 requires exactly one diffgram element, since MinOccurs is 1 and MaxOccurs
                ' keeps its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' FixedValue means that a document giving this attribute any value other than the
                ' dataset's namespace fails validation. tableTypeName below is pinned in the same
                ' way.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ClientCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Comparison is only needed when the set already holds schemas with the dataset's
                ' target namespace. Otherwise control falls straight through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written once, before the loop. Each candidate
                        ' schema is written into s2 and compared with it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 drops the bytes of the previous candidate. Without
                            ' this, a shorter candidate would be compared together with leftover
                            ' bytes and its length would never match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized sizes differ cannot be identical, so the
                            ' byte loop runs only when the two lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' AndAlso stops the loop before it reads past the end of s1. Each
                                ' pass reads one byte from each stream, and on a mismatch both
                                ' streams have already moved past the differing byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' For two 1,200-byte schemas that differ at byte 500, the loop
                                ' exits with Position 500, not 1200, and the next candidate is
                                ' tried. If the two are identical, Position reaches 1200, and the
                                ' method returns without adding a duplicate schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when a schema with the
                ' same namespace but different content is present. In that case the set ends up
                ' holding both schemas.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class v_AccountbyFundHstbyHistoryDateDataTable
            Inherits TypedTableBase(Of v_AccountbyFundHstbyHistoryDateRow)
            
            ''' <summary>
            ''' These column fields hold Nothing until the table's initialization code assigns them,
            ''' and until then the matching Column properties below also return Nothing.
            ''' </summary>
            Private columnAccountCode As DataColumn
            
            Private columnAgentCode As DataColumn
            
            Private columnFundCode As DataColumn
            
            Private columnUnits As DataColumn
            
            Private columnCost As DataColumn
            
            Private columnValue As DataColumn
            
            Private columnCloseDate As DataColumn
            
            ''' <summary>
            ''' TableName is set before InitClass, so the name is already in place while the columns
            ''' are built. BeginInit and EndInit bracket the build so the table completes its
            ''' initialization in one step at EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "v_AccountbyFundHstbyHistoryDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps the settings of an existing untyped table and copies neither its columns nor
            ''' its rows. The source table must belong to a DataSet, because otherwise table.DataSet
            ''' is Nothing and the first comparison throws NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the dataset's. Assigning
                ' CaseSensitive, Locale or Namespace explicitly would make this table stop
                ' following later changes to the dataset's value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so "en-US" against "en-GB" counts
                ' as different and the table's locale is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, with no comparison against
                ' the dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is restored by binary serialization. InitVars is called only
            ''' after MyBase.New has filled the table from the stream.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the column objects so callers can use them for typed access, for example in
            ''' row indexers or expressions, without looking them up by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccountCodeColumn() As DataColumn
                Get
                    Return Me.columnAccountCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AgentCodeColumn() As DataColumn
                Get
                    Return Me.columnAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As DataColumn
                Get
                    Return Me.columnFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UnitsColumn() As DataColumn
                Get
                    Return Me.columnUnits
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CostColumn() As DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ValueColumn() As DataColumn
                Get
                    Return Me.columnValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CloseDateColumn() As DataColumn
                Get
                    Return Me.columnCloseDate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the same value as Rows.Count, which includes rows still in the Deleted state
            ''' whose deletion has not been accepted. Browsable(False) hides this property from
            ''' designers and property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Item is the default property, so table(0) returns the first row already cast to the
            ''' row type. The index must lie between 0 and Count - 1, and the Rows indexer throws
            ''' for any other value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_AccountbyFundHstbyHistoryDateRow
                Get
                    Return CType(Me.Rows(index),v_AccountbyFundHstbyHistoryDateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' RowChanging is raised before a row change is applied, so its handlers see the values
            ''' as they were before the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event v_AccountbyFundHstbyHistoryDateRowChanging As v_AccountbyFundHstbyHistoryDateRowChangeEventHandler
            
            ''' <summary>
            ''' RowChanged is raised after a row change has been applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event v_AccountbyFundHstbyHistoryDateRowChanged As v_AccountbyFundHstbyHistoryDateRowChangeEventHandler
            
            ''' <summary>
            ''' RowDeleting is raised before a row is deleted, while its fields can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event v_AccountbyFundHstbyHistoryDateRowDeleting As v_AccountbyFundHstbyHistoryDateRowChangeEventHandler
            
            ''' <summary>
            ''' RowDeleted is raised after a row has been deleted, when only the row's original
            ''' values remain readable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event v_AccountbyFundHstbyHistoryDateRowDeleted As v_AccountbyFundHstbyHistoryDateRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
