' Defines part of a typed table for client records inside the dsAccount DataSet, holding its 64
' columns as cached DataColumn fields. InitVars fills those fields by looking each column up by
' name in the base Columns collection, so it must run once the columns exist and again on every
' copy, which Clone does. Rows enter either as a ready ClientCalsavoRow or through the long
' AddClientCalsavoRow overload, which builds a row with NewRow, loads every value by position
' through ItemArray and then attaches it. FindByqClientCode reads rows back by primary-key lookup,
' and the default indexer reads them by position.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_AccountService
    
    Partial Public Class dsAccount
        Inherits DataSet
        
        Partial Public Class ClientCalsavoDataTable
            Inherits TypedTableBase(Of ClientCalsavoRow)
            
            ''' <summary>
            ''' Each column field caches a DataColumn from the base Columns collection and stays
            ''' Nothing until InitVars runs. If a name is missing from the schema, the lookup yields
            ''' Nothing and the field stays Nothing too. qClientCode sits at index 0 of the
            ''' AddClientCalsavoRow value array, and a value of this kind is the single key
            ''' FindByqClientCode passes to Rows.Find.
            ''' </summary>
            Private columnqClientCode As DataColumn
            
            ''' <summary>
            ''' Index 1 in the value array. AddClientCalsavoRow never takes this value as an
            ''' argument; it copies it from column 0 of the JalraNexypeRow passed as parent, so
            ''' reordering the parent table's columns would change what lands here.
            ''' </summary>
            Private columnqJalraNexype As DataColumn
            
            Private columnSalutation As DataColumn
            
            Private columnSurname As DataColumn
            
            Private columnFirstname As DataColumn
            
            Private columnOtherName As DataColumn
            
            Private columnGender As DataColumn
            
            Private columnMaritalStatus As DataColumn
            
            Private columnRace As DataColumn
            
            Private columnNationality As DataColumn
            
            ''' <summary>
            ''' DateOfBirth and the other Date columns are filled from non-nullable Date parameters,
            ''' so a caller passing Nothing stores Date.MinValue (1 January 0001) rather than
            ''' DBNull. For example, DateOfBirth = Nothing reaches index 10 as that minimum date.
            ''' </summary>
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
            
            ''' <summary>
            ''' AutoEmail arrives as a Short at index 42. Like the Boolean columns EPFIslamic and
            ''' RelatedOrNot at indexes 48 and 50, a value-type argument left as Nothing still
            ''' writes 0 or False, never DBNull.
            ''' </summary>
            Private columnAutoEmail As DataColumn
            
            Private columnqEmailSettingID As DataColumn
            
            Private columnLastKeyInBy As DataColumn
            
            Private columnLastKeyInDate As DataColumn
            
            Private columnLastApprovedBy As DataColumn
            
            Private columnLastApprovedDate As DataColumn
            
            Private columnEPFIslamic As DataColumn
            
            Private columnEPFIslamicEffectiveDate As DataColumn
            
            Private columnRelatedOrNot As DataColumn
            
            ''' <summary>
            ''' The T-prefixed columns fill indexes 51 to 56 and the TSec-prefixed ones fill 57 to
            ''' 62. The two groups are not in the same internal order: Designation comes fourth in
            ''' the first group but second in the TSec group, so match the value array carefully
            ''' when editing either.
            ''' </summary>
            Private columnTContactPerson As DataColumn
            
            Private columnTICNumber As DataColumn
            
            Private columnTTel As DataColumn
            
            Private columnTDesignation As DataColumn
            
            Private columnTMobile As DataColumn
            
            Private columnTEmail As DataColumn
            
            Private columnTSecContactPerson As DataColumn
            
            Private columnTSecDesignation As DataColumn
            
            Private columnTSecICNumber As DataColumn
            
            Private columnTSecTel As DataColumn
            
            Private columnTSecMobile As DataColumn
            
            Private columnTSecEmail As DataColumn
            
            ''' <summary>
            ''' The last column, index 63 of the value array. The array's length of 64 has to match
            ''' the column count, because ItemArray throws when it is given more values than the
            ''' table has columns.
            ''' </summary>
            Private columnqCompanyID As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ClientCalsavoRow
                Get
                    ' An index outside 0 to Rows.Count - 1 throws. The cast holds because NewRow
                    ' on this table produces ClientCalsavoRow instances.
                    Return CType(Me.Rows(index),ClientCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events share the ClientCalsavoRowChangeEventHandler delegate, so one
            ''' handler method signature can subscribe to any of them.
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
                ' Rows.Add attaches the row as given. It throws if the row already belongs to this
                ' or another table, or if its values break a constraint such as a repeated primary
                ' key, and in that case the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Takes one argument per column except qJalraNexype, which comes from the parent row.
            ''' A String argument of Nothing leaves its column at the default NewRow gave it, while
            ''' an empty string is stored as an empty string.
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
                ' NewRow gives a detached row built from the current schema and column defaults.
                ' It joins the table only at Rows.Add below, so an exception before then leaves
                ' the table's rows unchanged.
                Dim rowClientCalsavoRow As ClientCalsavoRow = CType(Me.NewRow,ClientCalsavoRow)
                ' Values are placed by position, so this array must follow the table's column
                ' order exactly: 64 entries from qClientCode through qCompanyID. A new parameter
                ' or column must go in at the same index in both places, or values land in the
                ' wrong columns. Slot 1 (qJalraNexype) starts as Nothing and is filled only from
                ' the parent row below.
                Dim columnValuesArray() As Object = New Object() {qClientCode, Nothing, Salutation, Surname, Firstname, OtherName, Gender, MaritalStatus, Race, Nationality, DateOfBirth, Religion, AnnualIncome, SourceOfIncome, ICNumber, Occupation, Tel, Mobile, Email, Address, PostCode, City, State, Country, MailingAddress, MPostCode, MCity, MState, MCountry, Password, Signature, SecondIdentifierID, SecondIdentifierMaturityDT, ComRegNo, CorporateName, NatureOfBusiness, Department, InceptionDate, CorporateStatus, CorporateIncomeSource, IncomeTaxNumber, ClientStatus, AutoEmail, qEmailSettingID, LastKeyInBy, LastKeyInDate, LastApprovedBy, LastApprovedDate, EPFIslamic, EPFIslamicEffectiveDate, RelatedOrNot, TContactPerson, TICNumber, TTel, TDesignation, TMobile, TEmail, TSecContactPerson, TSecDesignation, TSecICNumber, TSecTel, TSecMobile, TSecEmail, qCompanyID}
                ' Only a supplied parent row sets the client-type link. A caller that passes
                ' Nothing must set qJalraNexype separately if it is needed.
                If (Not (parentJalraNexypeRowByFK_ClientCalsavo_JalraNexype) Is Nothing) Then
                    ' The key is read as the parent row's first column. If the parent is Nothing,
                    ' slot 1 stays Nothing, and ItemArray then leaves qJalraNexype at the default
                    ' NewRow gave it.
                    columnValuesArray(1) = parentJalraNexypeRowByFK_ClientCalsavo_JalraNexype(0)
                End If
                ' ItemArray converts each value to its column's type and writes the values in
                ' index order. A value that a column cannot accept throws here, before the row is
                ' added.
                rowClientCalsavoRow.ItemArray = columnValuesArray
                ' Constraint checks run here. A violation such as a repeated key value throws, and
                ' the row stays detached.
                Me.Rows.Add(rowClientCalsavoRow)
                ' The caller gets the same instance, now attached, with RowState Added until
                ' AcceptChanges is called.
                Return rowClientCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqClientCode(ByVal qClientCode As String) As ClientCalsavoRow
                ' Rows.Find needs the table to have a primary key of exactly one column, because
                ' the key array holds one value. With no primary key it throws
                ' MissingPrimaryKeyException, and with no matching row the result is Nothing
                ' rather than an exception.
                Return CType(Me.Rows.Find(New Object() {qClientCode}),ClientCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but no rows, and it builds the new table
                ' through CreateInstance, which is why the cast to ClientCalsavoDataTable holds.
                Dim cln As ClientCalsavoDataTable = CType(MyBase.Clone,ClientCalsavoDataTable)
                ' Re-points the clone's column fields at the clone's own columns. Without this
                ' step, those fields on the clone would not refer to the columns it actually
                ' holds.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a fresh table of the same kind.
                ' Returning the typed class here keeps clones and copies as ClientCalsavoDataTable
                ' instead of a plain DataTable.
                Return New ClientCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are found by name, not by position, so renaming a column in the schema
                ' also means changing its string here. Friend access lets code elsewhere in the
                ' assembly, not only Clone, refresh these fields.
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
                ' Signature is the only byte-array column, and it is stored as given in
                ' AddClientCalsavoRow.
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
                ' The final lookup. InitVars assigns the fields in the same order as the value
                ' array in AddClientCalsavoRow, so comparing the two lists side by side shows a
                ' column added to one and not the other.
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
