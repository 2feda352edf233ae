' Holds account records as a typed table inside the dsAccount DataSet, with one private DataColumn
' field per column and one AccountCalsavoRow per record. InitClass creates the 38 columns with
' their types, non-null rules, length limits and a unique primary key on qAccountCode. InitVars
' re-binds the same fields by column name to a column set that already exists, and Clone depends
' on that step. Rows go in through AddAccountCalsavoRow, which fills an object array in column
' order and takes two of its values from client rows, and FindByqAccountCode looks them up by key.
' Each row-event override runs the base DataTable handler first and then raises a typed event
' carrying the row as an AccountCalsavoRow.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_TransactionService
Partial Public Class dsAccount
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountCalsavoRow)
        
        ''' <summary>
        ''' Key column: it must be non-null and unique and may hold at most 15 characters.
        ''' FindByqAccountCode searches this column alone.
        ''' </summary>
        Private columnqAccountCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' No string argument fills this column in AddAccountCalsavoRow. Its value is the first
        ''' column of the first ClientCalsavoRow argument. It is non-null, with a limit of 15
        ''' characters.
        ''' </summary>
        Private columnqClientCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Taken directly from the qAgentCode argument of AddAccountCalsavoRow. It is non-null,
        ''' with a limit of 15 characters.
        ''' </summary>
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Like qClientCode, this value comes from a ClientCalsavoRow argument, here the second
        ''' one, read from its first column. It is non-null, with a limit of 15 characters.
        ''' </summary>
        Private columnqClientAddressCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A string of at most 8 characters that may not be null.
        ''' </summary>
        Private columnAccountCAT As Global.System.Data.DataColumn
        
        Private columnAccountName As Global.System.Data.DataColumn
        
        Private columnOriAccCode As Global.System.Data.DataColumn
        
        Private columnBankAccountNo As Global.System.Data.DataColumn
        
        Private columnBankAccountNo2 As Global.System.Data.DataColumn
        
        Private columnDistBankAccNo1 As Global.System.Data.DataColumn
        
        Private columnDistBankAccNo2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Limited to 5 characters, the shortest string limit in the table apart from Status and
        ''' DormantAlert.
        ''' </summary>
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnAccountRegDate As Global.System.Data.DataColumn
        
        Private columnInceptionDate As Global.System.Data.DataColumn
        
        Private columnIndividualInstitutionRank As Global.System.Data.DataColumn
        
        Private columnDistributionChannel As Global.System.Data.DataColumn
        
        Private columnRegularPaymentMode As Global.System.Data.DataColumn
        
        Private columnRegularPaymentDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Stored as Decimal, so amounts keep their exact decimal digits.
        ''' </summary>
        Private columnRegularPaymentAmount As Global.System.Data.DataColumn
        
        Private columnRegularWDLDate As Global.System.Data.DataColumn
        
        Private columnRegularWDLAmt As Global.System.Data.DataColumn
        
        Private columnRegularWDL As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Typed as Short. A value outside -32768 to 32767 fails when it is converted into the row.
        ''' </summary>
        Private columnFrequency As Global.System.Data.DataColumn
        
        Private columnSignatoryMethod As Global.System.Data.DataColumn
        
        Private columnWholesaleFlag As Global.System.Data.DataColumn
        
        Private columnJointFlag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Limited to 2 characters, so a three-character status is rejected when the value is set.
        ''' </summary>
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnDormantAlert As Global.System.Data.DataColumn
        
        Private columnEPFInvestmentCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Despite the name, this column holds a string of up to 15 characters and not a number. No
        ''' arithmetic is done on it here.
        ''' </summary>
        Private columnNetWorthMillion As Global.System.Data.DataColumn
        
        Private columnTimeHorizon As Global.System.Data.DataColumn
        
        Private columnRiskAppetite As Global.System.Data.DataColumn
        
        Private columnCashflow As Global.System.Data.DataColumn
        
        Private columnEPFFlag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Audit columns: the two "By" columns hold strings of up to 50 characters and the two date
        ''' columns hold Date values. All four are non-null, so every added row must carry them.
        ''' </summary>
        Private columnLastKeyInBy As Global.System.Data.DataColumn
        
        Private columnLastKeyInDate As Global.System.Data.DataColumn
        
        Private columnLastApprovedBy As Global.System.Data.DataColumn
        
        Private columnLastApprovedDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Raised from OnRowChanging, after the base handler and before the change is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AccountCalsavoRowChanging As AccountCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged, after the base handler and once the change has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AccountCalsavoRowChanged As AccountCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row's values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AccountCalsavoRowDeleting As AccountCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, when the row has already been marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AccountCalsavoRowDeleted As AccountCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Column accessors like this one return the cached field without a name lookup, for use in
        ''' expressions, sorting or DataRow indexers. The field stays Nothing until InitClass or
        ''' InitVars assigns it.
        ''' </summary>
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
                ' DataRowCollection.Count includes rows marked Deleted that have not yet been
                ' accepted. This count therefore can be higher than the number of live records.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccountCalsavoRow
            Get
                ' An index outside 0 to Count-1 makes Rows(index) throw. The cast cannot fail,
                ' because NewRowFromBuilder makes every row an AccountCalsavoRow.
                Return CType(Me.Rows(index),AccountCalsavoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAccountCalsavoRow(ByVal row As AccountCalsavoRow)
            ' The row must come from this table's NewAccountCalsavoRow and must not already belong to
            ' a table. It is subject to the same key, null and length checks as the other
            ' overload.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a complete row in one call. Every non-null column must receive a real
        ''' value, because this method applies no defaults of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAccountCalsavoRow( _
                    ByVal qAccountCode As String,  _
                    ByVal parentClientCalsavoRowByFK_AccountCalsavo1_ClientCalsavo As ClientCalsavoRow,  _
                    ByVal qAgentCode As String,  _
                    ByVal parentClientCalsavoRowByFK_AccountCalsavo1_ClientCalsavo1 As ClientCalsavoRow,  _
                    ByVal AccountCAT As String,  _
                    ByVal AccountName As String,  _
                    ByVal OriAccCode As String,  _
                    ByVal BankAccountNo As String,  _
                    ByVal BankAccountNo2 As String,  _
                    ByVal DistBankAccNo1 As String,  _
                    ByVal DistBankAccNo2 As String,  _
                    ByVal qCompanyID As String,  _
                    ByVal AccountRegDate As Date,  _
                    ByVal InceptionDate As Date,  _
                    ByVal IndividualInstitutionRank As String,  _
                    ByVal DistributionChannel As String,  _
                    ByVal RegularPaymentMode As Integer,  _
                    ByVal RegularPaymentDate As Date,  _
                    ByVal RegularPaymentAmount As Decimal,  _
                    ByVal RegularWDLDate As Date,  _
                    ByVal RegularWDLAmt As Decimal,  _
                    ByVal RegularWDL As Integer,  _
                    ByVal Frequency As Short,  _
                    ByVal SignatoryMethod As String,  _
                    ByVal WholesaleFlag As Boolean,  _
                    ByVal JointFlag As Boolean,  _
                    ByVal Status As String,  _
                    ByVal DormantAlert As String,  _
                    ByVal EPFInvestmentCode As String,  _
                    ByVal NetWorthMillion As String,  _
                    ByVal TimeHorizon As String,  _
                    ByVal RiskAppetite As String,  _
                    ByVal Cashflow As String,  _
                    ByVal EPFFlag As Boolean,  _
                    ByVal LastKeyInBy As String,  _
                    ByVal LastKeyInDate As Date,  _
                    ByVal LastApprovedBy As String,  _
                    ByVal LastApprovedDate As Date) As AccountCalsavoRow
            ' NewRow gives a detached row that has this table's schema. It is not part of Rows
            ' until the Add below.
            Dim rowAccountCalsavoRow As AccountCalsavoRow = CType(Me.NewRow,AccountCalsavoRow)
            ' Each position in this array must match the column order set by InitClass. For
            ' example, index 12 is AccountRegDate and index 37 is LastApprovedDate. Positions 1
            ' and 3 are left as Nothing because qClientCode and qClientAddressCode come from the
            ' client-row arguments below.
            Dim columnValuesArray() As Object = New Object() {qAccountCode, Nothing, qAgentCode, Nothing, AccountCAT, AccountName, OriAccCode, BankAccountNo, BankAccountNo2, DistBankAccNo1, DistBankAccNo2, qCompanyID, AccountRegDate, InceptionDate, IndividualInstitutionRank, DistributionChannel, RegularPaymentMode, RegularPaymentDate, RegularPaymentAmount, RegularWDLDate, RegularWDLAmt, RegularWDL, Frequency, SignatoryMethod, WholesaleFlag, JointFlag, Status, DormantAlert, EPFInvestmentCode, NetWorthMillion, TimeHorizon, RiskAppetite, Cashflow, EPFFlag, LastKeyInBy, LastKeyInDate, LastApprovedBy, LastApprovedDate}
            ' When a client-row argument is Nothing, its slot stays Nothing. ItemArray then leaves
            ' that column at its default of DBNull, and because the column is non-null the add is
            ' rejected.
            If (Not (parentClientCalsavoRowByFK_AccountCalsavo1_ClientCalsavo) Is Nothing) Then
                ' Reads the parent row by position 0 and not by column name. The value therefore
                ' depends on the column order of ClientCalsavoRow's table, and it must also fit
                ' the 15-character limit of qClientCode.
                columnValuesArray(1) = parentClientCalsavoRowByFK_AccountCalsavo1_ClientCalsavo(0)
            End If
            ' The same rule applies to the second client row, which supplies qClientAddressCode at
            ' position 3.
            If (Not (parentClientCalsavoRowByFK_AccountCalsavo1_ClientCalsavo1) Is Nothing) Then
                columnValuesArray(3) = parentClientCalsavoRowByFK_AccountCalsavo1_ClientCalsavo1(0)
            End If
            ' ItemArray converts each value to its column's type and checks MaxLength as it goes.
            ' For example, a 201-character AccountName or a 3-character Status throws at this
            ' point, before the row joins the table.
            rowAccountCalsavoRow.ItemArray = columnValuesArray
            ' The add is where the unique key is checked. A second row with an existing
            ' qAccountCode raises a constraint exception, and the row is not added. A row that is
            ' added takes the Added state.
            Me.Rows.Add(rowAccountCalsavoRow)
            ' Returns the same row instance that is now in the table, so changes made through it
            ' affect the table's data.
            Return rowAccountCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqAccountCode(ByVal qAccountCode As String) As AccountCalsavoRow
            ' Rows.Find needs a primary key. The UniqueConstraint that InitClass creates with its
            ' primary-key flag set to true supplies one. The method returns Nothing when no row
            ' matches, and string matching follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qAccountCode}),AccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema and constraints but no rows. It creates the new
            ' table through CreateInstance, so the result can be cast to this type.
            Dim cln As AccountCalsavoDataTable = CType(MyBase.Clone,AccountCalsavoDataTable)
            ' Re-points the copy's column fields at the copy's own columns. Without this, its
            ' accessors would return Nothing or this table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable copies tables through this method, so copies are instances of
            ' this type and not plain DataTables.
            Return New AccountCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name. If a name is missing from the column
            ' collection, the indexer returns Nothing and the field stays Nothing, so renaming a
            ' column here or in InitClass must be done in both places.
            Me.columnqAccountCode = MyBase.Columns("qAccountCode")
            Me.columnqClientCode = MyBase.Columns("qClientCode")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnqClientAddressCode = MyBase.Columns("qClientAddressCode")
            Me.columnAccountCAT = MyBase.Columns("AccountCAT")
            Me.columnAccountName = MyBase.Columns("AccountName")
            Me.columnOriAccCode = MyBase.Columns("OriAccCode")
            Me.columnBankAccountNo = MyBase.Columns("BankAccountNo")
            Me.columnBankAccountNo2 = MyBase.Columns("BankAccountNo2")
            Me.columnDistBankAccNo1 = MyBase.Columns("DistBankAccNo1")
            Me.columnDistBankAccNo2 = MyBase.Columns("DistBankAccNo2")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnAccountRegDate = MyBase.Columns("AccountRegDate")
            Me.columnInceptionDate = MyBase.Columns("InceptionDate")
            Me.columnIndividualInstitutionRank = MyBase.Columns("IndividualInstitutionRank")
            Me.columnDistributionChannel = MyBase.Columns("DistributionChannel")
            Me.columnRegularPaymentMode = MyBase.Columns("RegularPaymentMode")
            Me.columnRegularPaymentDate = MyBase.Columns("RegularPaymentDate")
            Me.columnRegularPaymentAmount = MyBase.Columns("RegularPaymentAmount")
            Me.columnRegularWDLDate = MyBase.Columns("RegularWDLDate")
            Me.columnRegularWDLAmt = MyBase.Columns("RegularWDLAmt")
            Me.columnRegularWDL = MyBase.Columns("RegularWDL")
            Me.columnFrequency = MyBase.Columns("Frequency")
            Me.columnSignatoryMethod = MyBase.Columns("SignatoryMethod")
            Me.columnWholesaleFlag = MyBase.Columns("WholesaleFlag")
            Me.columnJointFlag = MyBase.Columns("JointFlag")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnDormantAlert = MyBase.Columns("DormantAlert")
            Me.columnEPFInvestmentCode = MyBase.Columns("EPFInvestmentCode")
            Me.columnNetWorthMillion = MyBase.Columns("NetWorthMillion")
            Me.columnTimeHorizon = MyBase.Columns("TimeHorizon")
            Me.columnRiskAppetite = MyBase.Columns("RiskAppetite")
            Me.columnCashflow = MyBase.Columns("Cashflow")
            Me.columnEPFFlag = MyBase.Columns("EPFFlag")
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
            Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
            Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Columns.Add calls sets each column's position. The positional
            ' array in AddAccountCalsavoRow depends on this order.
            Me.columnqAccountCode = New Global.System.Data.DataColumn("qAccountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Each column is created and then added at once, so its index is its place in this
            ' sequence. qAccountCode is at index 0.
            MyBase.Columns.Add(Me.columnqAccountCode)
            Me.columnqClientCode = New Global.System.Data.DataColumn("qClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqClientCode)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqClientAddressCode = New Global.System.Data.DataColumn("qClientAddressCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqClientAddressCode)
            Me.columnAccountCAT = New Global.System.Data.DataColumn("AccountCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCAT)
            Me.columnAccountName = New Global.System.Data.DataColumn("AccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountName)
            Me.columnOriAccCode = New Global.System.Data.DataColumn("OriAccCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriAccCode)
            Me.columnBankAccountNo = New Global.System.Data.DataColumn("BankAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccountNo)
            Me.columnBankAccountNo2 = New Global.System.Data.DataColumn("BankAccountNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccountNo2)
            Me.columnDistBankAccNo1 = New Global.System.Data.DataColumn("DistBankAccNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistBankAccNo1)
            Me.columnDistBankAccNo2 = New Global.System.Data.DataColumn("DistBankAccNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistBankAccNo2)
            Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            ' Date columns have no MaxLength. Their only rule here is that they are non-null.
            Me.columnAccountRegDate = New Global.System.Data.DataColumn("AccountRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountRegDate)
            Me.columnInceptionDate = New Global.System.Data.DataColumn("InceptionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInceptionDate)
            Me.columnIndividualInstitutionRank = New Global.System.Data.DataColumn("IndividualInstitutionRank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndividualInstitutionRank)
            Me.columnDistributionChannel = New Global.System.Data.DataColumn("DistributionChannel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionChannel)
            ' RegularPaymentMode and RegularWDL are Integer, while Frequency further down is
            ' Short. Values are converted to these types when they are assigned.
            Me.columnRegularPaymentMode = New Global.System.Data.DataColumn("RegularPaymentMode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularPaymentMode)
            Me.columnRegularPaymentDate = New Global.System.Data.DataColumn("RegularPaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularPaymentDate)
            Me.columnRegularPaymentAmount = New Global.System.Data.DataColumn("RegularPaymentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularPaymentAmount)
            Me.columnRegularWDLDate = New Global.System.Data.DataColumn("RegularWDLDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularWDLDate)
            Me.columnRegularWDLAmt = New Global.System.Data.DataColumn("RegularWDLAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularWDLAmt)
            Me.columnRegularWDL = New Global.System.Data.DataColumn("RegularWDL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularWDL)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnSignatoryMethod = New Global.System.Data.DataColumn("SignatoryMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignatoryMethod)
            Me.columnWholesaleFlag = New Global.System.Data.DataColumn("WholesaleFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWholesaleFlag)
            Me.columnJointFlag = New Global.System.Data.DataColumn("JointFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJointFlag)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnDormantAlert = New Global.System.Data.DataColumn("DormantAlert", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDormantAlert)
            Me.columnEPFInvestmentCode = New Global.System.Data.DataColumn("EPFInvestmentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFInvestmentCode)
            Me.columnNetWorthMillion = New Global.System.Data.DataColumn("NetWorthMillion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetWorthMillion)
            Me.columnTimeHorizon = New Global.System.Data.DataColumn("TimeHorizon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeHorizon)
            Me.columnRiskAppetite = New Global.System.Data.DataColumn("RiskAppetite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskAppetite)
            Me.columnCashflow = New Global.System.Data.DataColumn("Cashflow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashflow)
            Me.columnEPFFlag = New Global.System.Data.DataColumn("EPFFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFFlag)
            Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
            Me.columnLastApprovedBy = New Global.System.Data.DataColumn("LastApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastApprovedBy)
            Me.columnLastApprovedDate = New Global.System.Data.DataColumn("LastApprovedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastApprovedDate)
            ' The final true argument makes this constraint the table's primary key on
            ' qAccountCode. FindByqAccountCode depends on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqAccountCode}, true))
            ' None of the columns sets a DefaultValue. Together with AllowDBNull = false on every
            ' column, this means each row must supply all 38 values before it is added.
            Me.columnqAccountCode.AllowDBNull = false
            Me.columnqAccountCode.Unique = true
            ' A 16-character account code is rejected when it is assigned. This limit applies
            ' everywhere the key is set, including AddAccountCalsavoRow.
            Me.columnqAccountCode.MaxLength = 15
            Me.columnqClientCode.AllowDBNull = false
            Me.columnqClientCode.MaxLength = 15
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnqClientAddressCode.AllowDBNull = false
            Me.columnqClientAddressCode.MaxLength = 15
            Me.columnAccountCAT.AllowDBNull = false
            Me.columnAccountCAT.MaxLength = 8
            Me.columnAccountName.AllowDBNull = false
            ' AccountName has the largest limit in the table, 200 characters.
            Me.columnAccountName.MaxLength = 200
            Me.columnOriAccCode.AllowDBNull = false
            Me.columnOriAccCode.MaxLength = 20
            Me.columnBankAccountNo.AllowDBNull = false
            Me.columnBankAccountNo.MaxLength = 20
            Me.columnBankAccountNo2.AllowDBNull = false
            Me.columnBankAccountNo2.MaxLength = 20
            Me.columnDistBankAccNo1.AllowDBNull = false
            Me.columnDistBankAccNo1.MaxLength = 20
            Me.columnDistBankAccNo2.AllowDBNull = false
            Me.columnDistBankAccNo2.MaxLength = 20
            Me.columnqCompanyID.AllowDBNull = false
            ' qCompanyID takes at most 5 characters. For example, "ABCDEF" fails when it is
            ' assigned.
            Me.columnqCompanyID.MaxLength = 5
            Me.columnAccountRegDate.AllowDBNull = false
            Me.columnInceptionDate.AllowDBNull = false
            Me.columnIndividualInstitutionRank.AllowDBNull = false
            Me.columnIndividualInstitutionRank.MaxLength = 25
            Me.columnDistributionChannel.AllowDBNull = false
            Me.columnDistributionChannel.MaxLength = 25
            ' The numeric and Boolean columns below get only a non-null rule, because MaxLength
            ' applies to string columns alone.
            Me.columnRegularPaymentMode.AllowDBNull = false
            Me.columnRegularPaymentDate.AllowDBNull = false
            Me.columnRegularPaymentAmount.AllowDBNull = false
            Me.columnRegularWDLDate.AllowDBNull = false
            Me.columnRegularWDLAmt.AllowDBNull = false
            Me.columnRegularWDL.AllowDBNull = false
            Me.columnFrequency.AllowDBNull = false
            Me.columnSignatoryMethod.AllowDBNull = false
            Me.columnSignatoryMethod.MaxLength = 25
            Me.columnWholesaleFlag.AllowDBNull = false
            Me.columnJointFlag.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            ' Status and DormantAlert are each capped at 2 characters.
            Me.columnStatus.MaxLength = 2
            Me.columnDormantAlert.AllowDBNull = false
            Me.columnDormantAlert.MaxLength = 2
            Me.columnEPFInvestmentCode.AllowDBNull = false
            Me.columnEPFInvestmentCode.MaxLength = 15
            Me.columnNetWorthMillion.AllowDBNull = false
            Me.columnNetWorthMillion.MaxLength = 15
            Me.columnTimeHorizon.AllowDBNull = false
            Me.columnTimeHorizon.MaxLength = 30
            Me.columnRiskAppetite.AllowDBNull = false
            Me.columnRiskAppetite.MaxLength = 15
            Me.columnCashflow.AllowDBNull = false
            Me.columnCashflow.MaxLength = 25
            Me.columnEPFFlag.AllowDBNull = false
            Me.columnLastKeyInBy.AllowDBNull = false
            ' LastKeyInBy and LastApprovedBy both allow up to 50 characters, and their matching
            ' date columns are required.
            Me.columnLastKeyInBy.MaxLength = 50
            Me.columnLastKeyInDate.AllowDBNull = false
            Me.columnLastApprovedBy.AllowDBNull = false
            Me.columnLastApprovedBy.MaxLength = 50
            Me.columnLastApprovedDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAccountCalsavoRow() As AccountCalsavoRow
            ' The new row is detached and every column is still DBNull. All non-null columns must
            ' be set before it is passed to the one-argument AddAccountCalsavoRow.
            Return CType(Me.NewRow,AccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates comes through here. That guarantees each row is an
            ' AccountCalsavoRow, which the casts in Item, NewAccountCalsavoRow and the event overrides
            ' rely on.
            Return New AccountCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class to use when it creates typed row arrays.
            Return GetType(AccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler raises the untyped RowChanged event, so those listeners run before
            ' the typed event's handlers.
            MyBase.OnRowChanged(e)
            ' Checks the event's backing delegate, so no event-argument object is built when
            ' nothing is subscribed.
            If (Not (Me.AccountCalsavoRowChangedEvent) Is Nothing) Then
                ' e.Action reports which kind of change took place, for example Add, Change or
                ' Commit, and handlers can branch on it.
                RaiseEvent AccountCalsavoRowChanged(Me, New AccountCalsavoRowChangeEvent(CType(e.Row,AccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied. The untyped RowChanging listeners again run
            ' first.
            MyBase.OnRowChanging(e)
            If (Not (Me.AccountCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent AccountCalsavoRowChanging(Me, New AccountCalsavoRowChangeEvent(CType(e.Row,AccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is marked Deleted, so handlers that read its current values
            ' get an exception. Only its original version can still be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AccountCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent AccountCalsavoRowDeleted(Me, New AccountCalsavoRowChangeEvent(CType(e.Row,AccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row has not yet been marked deleted, so handlers can still read its current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AccountCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent AccountCalsavoRowDeleting(Me, New AccountCalsavoRowChangeEvent(CType(e.Row,AccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAccountCalsavoRow(ByVal row As AccountCalsavoRow)
            ' Rows.Remove deletes the row and accepts that change in one step. The row then
            ' disappears without a Deleted state, so a later database update does not see it as a
            ' delete.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
