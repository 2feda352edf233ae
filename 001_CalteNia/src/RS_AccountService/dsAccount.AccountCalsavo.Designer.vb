Option Strict Off
Option Explicit On

Namespace RS_AccountService
Partial Public Class dsAccount
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountCalsavoRow)
        
        Private columnqAccountCode As Global.System.Data.DataColumn
        
        Private columnqClientCode As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnqClientAddressCode As Global.System.Data.DataColumn
        
        Private columnAccountCAT As Global.System.Data.DataColumn
        
        Private columnAccountName As Global.System.Data.DataColumn
        
        Private columnOriAccCode As Global.System.Data.DataColumn
        
        Private columnBankAccountNo As Global.System.Data.DataColumn
        
        Private columnBankAccountNo2 As Global.System.Data.DataColumn
        
        Private columnDistBankAccNo1 As Global.System.Data.DataColumn
        
        Private columnDistBankAccNo2 As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnAccountRegDate As Global.System.Data.DataColumn
        
        Private columnInceptionDate As Global.System.Data.DataColumn
        
        Private columnIndividualInstitutionRank As Global.System.Data.DataColumn
        
        Private columnDistributionChannel As Global.System.Data.DataColumn
        
        Private columnRegularPaymentMode As Global.System.Data.DataColumn
        
        Private columnRegularPaymentDate As Global.System.Data.DataColumn
        
        Private columnRegularPaymentAmount As Global.System.Data.DataColumn
        
        Private columnRegularWDLDate As Global.System.Data.DataColumn
        
        Private columnRegularWDLAmt As Global.System.Data.DataColumn
        
        Private columnRegularWDL As Global.System.Data.DataColumn
        
        Private columnFrequency As Global.System.Data.DataColumn
        
        Private columnSignatoryMethod As Global.System.Data.DataColumn
        
        Private columnWholesaleFlag As Global.System.Data.DataColumn
        
        Private columnJointFlag As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnDormantAlert As Global.System.Data.DataColumn
        
        Private columnEPFInvestmentCode As Global.System.Data.DataColumn
        
        Private columnNetWorthMillion As Global.System.Data.DataColumn
        
        Private columnTimeHorizon As Global.System.Data.DataColumn
        
        Private columnRiskAppetite As Global.System.Data.DataColumn
        
        Private columnCashflow As Global.System.Data.DataColumn
        
        Private columnEPFFlag As Global.System.Data.DataColumn
        
        Private columnLastKeyInBy As Global.System.Data.DataColumn
        
        Private columnLastKeyInDate As Global.System.Data.DataColumn
        
        Private columnLastApprovedBy As Global.System.Data.DataColumn
        
        Private columnLastApprovedDate As Global.System.Data.DataColumn
        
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As AccountCalsavoRow
            Get
                Return CType(Me.Rows(index),AccountCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AccountCalsavoRowChanging As AccountCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AccountCalsavoRowChanged As AccountCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AccountCalsavoRowDeleting As AccountCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AccountCalsavoRowDeleted As AccountCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAccountCalsavoRow(ByVal row As AccountCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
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
            Dim rowAccountCalsavoRow As AccountCalsavoRow = CType(Me.NewRow,AccountCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qAccountCode, Nothing, qAgentCode, Nothing, AccountCAT, AccountName, OriAccCode, BankAccountNo, BankAccountNo2, DistBankAccNo1, DistBankAccNo2, qCompanyID, AccountRegDate, InceptionDate, IndividualInstitutionRank, DistributionChannel, RegularPaymentMode, RegularPaymentDate, RegularPaymentAmount, RegularWDLDate, RegularWDLAmt, RegularWDL, Frequency, SignatoryMethod, WholesaleFlag, JointFlag, Status, DormantAlert, EPFInvestmentCode, NetWorthMillion, TimeHorizon, RiskAppetite, Cashflow, EPFFlag, LastKeyInBy, LastKeyInDate, LastApprovedBy, LastApprovedDate}
            If (Not (parentClientCalsavoRowByFK_AccountCalsavo1_ClientCalsavo) Is Nothing) Then
                columnValuesArray(1) = parentClientCalsavoRowByFK_AccountCalsavo1_ClientCalsavo(0)
            End If
            If (Not (parentClientCalsavoRowByFK_AccountCalsavo1_ClientCalsavo1) Is Nothing) Then
                columnValuesArray(3) = parentClientCalsavoRowByFK_AccountCalsavo1_ClientCalsavo1(0)
            End If
            rowAccountCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAccountCalsavoRow)
            Return rowAccountCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqAccountCode(ByVal qAccountCode As String) As AccountCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qAccountCode}),AccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccountCalsavoDataTable = CType(MyBase.Clone,AccountCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccountCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnqAccountCode = New Global.System.Data.DataColumn("qAccountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnAccountRegDate = New Global.System.Data.DataColumn("AccountRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountRegDate)
            Me.columnInceptionDate = New Global.System.Data.DataColumn("InceptionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInceptionDate)
            Me.columnIndividualInstitutionRank = New Global.System.Data.DataColumn("IndividualInstitutionRank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndividualInstitutionRank)
            Me.columnDistributionChannel = New Global.System.Data.DataColumn("DistributionChannel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionChannel)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqAccountCode}, true))
            Me.columnqAccountCode.AllowDBNull = false
            Me.columnqAccountCode.Unique = true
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
            Me.columnqCompanyID.MaxLength = 5
            Me.columnAccountRegDate.AllowDBNull = false
            Me.columnInceptionDate.AllowDBNull = false
            Me.columnIndividualInstitutionRank.AllowDBNull = false
            Me.columnIndividualInstitutionRank.MaxLength = 25
            Me.columnDistributionChannel.AllowDBNull = false
            Me.columnDistributionChannel.MaxLength = 25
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
            Me.columnLastKeyInBy.MaxLength = 50
            Me.columnLastKeyInDate.AllowDBNull = false
            Me.columnLastApprovedBy.AllowDBNull = false
            Me.columnLastApprovedBy.MaxLength = 50
            Me.columnLastApprovedDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAccountCalsavoRow() As AccountCalsavoRow
            Return CType(Me.NewRow,AccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccountCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AccountCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent AccountCalsavoRowChanged(Me, New AccountCalsavoRowChangeEvent(CType(e.Row,AccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AccountCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent AccountCalsavoRowChanging(Me, New AccountCalsavoRowChangeEvent(CType(e.Row,AccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AccountCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent AccountCalsavoRowDeleted(Me, New AccountCalsavoRowChangeEvent(CType(e.Row,AccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AccountCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent AccountCalsavoRowDeleting(Me, New AccountCalsavoRowChangeEvent(CType(e.Row,AccountCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAccountCalsavoRow(ByVal row As AccountCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
