' Gives the program typed, synchronous access over WCF to a remote account and fund reporting
' service, all through one ClientBase proxy. Each service operation appears twice. One form
' implements IAccountService: it takes a request message and passes it straight to the shared
' Channel. The other is a convenience overload: it fills a new request from plain arguments, calls
' the first form through the interface and unwraps the typed dsAccount table from the response.
' Get calls return tables, while Update calls send a whole table and return nothing. All calls on
' one instance share one channel that ClientBase opens on first use; once that channel faults, the
' instance must be aborted and replaced.
Option Strict On
Option Explicit On


Namespace RS_ReportingService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class AccountServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_ReportingService.IAccountService)
        Implements CalteNia.RS_ReportingService.IAccountService
        
        ''' <summary>
        ''' Reads the endpoint for IAccountService from the application configuration. ClientBase
        ''' throws if the configuration defines no endpoint for this contract, or defines more than
        ''' one with no name to choose between them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configuration endpoint element whose name matches the argument. Binding,
        ''' behaviours and address all come from that element, and a name with no matching element
        ''' is an error.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration endpoint but sends to the
        ''' given address instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string form, except that an EndpointAddress can also carry an endpoint
        ''' identity and address headers for the service.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' No configuration is read, so the binding must carry every setting, including timeouts
        ''' and message size quotas. The list calls such as GetAccountCalsavoList, GetFundCalsavo and
        ''' Getv_AccountClient return whole tables in one message. These can exceed the default
        ''' 65536-byte receive quota and then fail with a communication exception instead of
        ''' returning partial rows.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' No connection is made here. The channel opens on the first operation call, so a
            ' wrong address or an unsuitable binding only shows up as an exception from that first
            ' call.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Request-message form, hidden from IntelliSense by EditorBrowsable Advanced. It is
        ''' reached under this name or through IAccountService, and it only forwards the request to
        ''' Channel, which opens the connection the first time any method uses it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetAccountbyAccountCode(ByVal request As GetAccountbyAccountCodeRequest) As GetAccountbyAccountCodeResponse Implements CalteNia.RS_ReportingService.IAccountService.GetAccountbyAccountCode
            Return MyBase.Channel.GetAccountbyAccountCode(request)
        End Function
        
        ''' <summary>
        ''' Wraps the account code in a new request, sends it and returns the AccountCalsavo table
        ''' from the response. For example, passing "A100" sends a request whose v_sAccountCode is
        ''' "A100"; no trimming or checking happens on this side.
        ''' </summary>
        Public Function GetAccountbyAccountCode(ByVal v_sAccountCode As String) As dsAccount.AccountCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetAccountbyAccountCodeRequest = New CalteNia.RS_ReportingService.GetAccountbyAccountCodeRequest()
            inValue.v_sAccountCode = v_sAccountCode
            ' The CType to IAccountService selects the interface member, so this line reaches the
            ' forwarding method above whatever public name that method carries.
            Dim retVal As CalteNia.RS_ReportingService.GetAccountbyAccountCodeResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetAccountbyAccountCode(inValue)
            Return retVal.GetAccountbyAccountCodeResult
        End Function
        
        ''' <summary>
        ''' Unlike the prefixed forwarding methods, this one keeps the operation's own name. VB
        ''' tells it apart from the parameterless overload below only by signature: one takes a
        ''' request object, the other takes nothing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccountCalsavoList(ByVal request As GetAccountCalsavoListRequest) As GetAccountCalsavoListResponse Implements CalteNia.RS_ReportingService.IAccountService.GetAccountCalsavoList
            Return MyBase.Channel.GetAccountCalsavoList(request)
        End Function
        
        ''' <summary>
        ''' The operation takes no arguments, so the request is sent with no fields set, and the
        ''' full account table comes back in a single response.
        ''' </summary>
        Public Function GetAccountCalsavoList() As dsAccount.AccountCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetAccountCalsavoListRequest = New CalteNia.RS_ReportingService.GetAccountCalsavoListRequest()
            Dim retVal As CalteNia.RS_ReportingService.GetAccountCalsavoListResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetAccountCalsavoList(inValue)
            Return retVal.GetAccountCalsavoListResult
        End Function
        
        ''' <summary>
        ''' Forwards the ClientView request unchanged and returns the raw response message. Callers
        ''' who want only the table should use the string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetClientViewbyAccountTop1orderbyServiceDate(ByVal request As GetClientViewbyAccountTop1orderbyServiceDateRequest) As GetClientViewbyAccountTop1orderbyServiceDateResponse Implements CalteNia.RS_ReportingService.IAccountService.GetClientViewbyAccountTop1orderbyServiceDate
            Return MyBase.Channel.GetClientViewbyAccountTop1orderbyServiceDate(request)
        End Function
        
        ''' <summary>
        ''' Sends one account code and returns a ClientView table. Nothing on this side limits or
        ''' inspects the rows; how many come back is decided by the service.
        ''' </summary>
        Public Function GetClientViewbyAccountTop1orderbyServiceDate(ByVal v_sAccount As String) As dsAccount.ClientViewDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetClientViewbyAccountTop1orderbyServiceDateRequest = New CalteNia.RS_ReportingService.GetClientViewbyAccountTop1orderbyServiceDateRequest()
            inValue.v_sAccount = v_sAccount
            Dim retVal As CalteNia.RS_ReportingService.GetClientViewbyAccountTop1orderbyServiceDateResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetClientViewbyAccountTop1orderbyServiceDate(inValue)
            ' The result table is handed back exactly as the response carries it. It is the same
            ' ClientViewDataTable type that UpdateClientView accepts.
            Return retVal.GetClientViewbyAccountTop1orderbyServiceDateResult
        End Function
        
        ''' <summary>
        ''' This forwarding method shares its name with the two-string overload below. A call with a
        ''' GetTodayAccountbyFundHoldingRequest binds here, and a call with two strings binds to the
        ''' convenience form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTodayAccountbyFundHolding(ByVal request As GetTodayAccountbyFundHoldingRequest) As GetTodayAccountbyFundHoldingResponse Implements CalteNia.RS_ReportingService.IAccountService.GetTodayAccountbyFundHolding
            Return MyBase.Channel.GetTodayAccountbyFundHolding(request)
        End Function
        
        ''' <summary>
        ''' Argument order matters: the account comes first, then the fund.
        ''' GetTodayAccountbyFundHolding("A1", "F7") sets v_sAccount to "A1" and v_sFund to "F7".
        ''' Swapping them still compiles, since both are String, but asks the service for a
        ''' different pair.
        ''' </summary>
        Public Function GetTodayAccountbyFundHolding(ByVal v_sAccount As String, ByVal v_sFund As String) As dsAccount.sp_AccountbyFundProcessDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetTodayAccountbyFundHoldingRequest = New CalteNia.RS_ReportingService.GetTodayAccountbyFundHoldingRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sFund = v_sFund
            Dim retVal As CalteNia.RS_ReportingService.GetTodayAccountbyFundHoldingResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetTodayAccountbyFundHolding(inValue)
            Return retVal.GetTodayAccountbyFundHoldingResult
        End Function
        
        ''' <summary>
        ''' Forwards the beneficial-account request to Channel. Like the other unprefixed
        ''' forwarders, it is picked by overload resolution on its request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccountBeneficialbyAccountClient(ByVal request As GetAccountBeneficialbyAccountClientRequest) As GetAccountBeneficialbyAccountClientResponse Implements CalteNia.RS_ReportingService.IAccountService.GetAccountBeneficialbyAccountClient
            Return MyBase.Channel.GetAccountBeneficialbyAccountClient(request)
        End Function
        
        ''' <summary>
        ''' Both keys are strings, so their order is not checked by the compiler: the account goes
        ''' into v_sAccount and the client into v_sClient. The returned AccountBeneficialCalsavo
        ''' table is the type UpdateAccountBeneficial accepts.
        ''' </summary>
        Public Function GetAccountBeneficialbyAccountClient(ByVal v_sAccount As String, ByVal v_sClient As String) As dsAccount.AccountBeneficialCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetAccountBeneficialbyAccountClientRequest = New CalteNia.RS_ReportingService.GetAccountBeneficialbyAccountClientRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sClient = v_sClient
            Dim retVal As CalteNia.RS_ReportingService.GetAccountBeneficialbyAccountClientResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetAccountBeneficialbyAccountClient(inValue)
            Return retVal.GetAccountBeneficialbyAccountClientResult
        End Function
        
        ''' <summary>
        ''' Forwards the flag-based beneficial lookup unchanged. Any fault from the service surfaces
        ''' here as an exception from the Channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccountBeneficialbyAccountBeneficialFlag(ByVal request As GetAccountBeneficialbyAccountBeneficialFlagRequest) As GetAccountBeneficialbyAccountBeneficialFlagResponse Implements CalteNia.RS_ReportingService.IAccountService.GetAccountBeneficialbyAccountBeneficialFlag
            Return MyBase.Channel.GetAccountBeneficialbyAccountBeneficialFlag(request)
        End Function
        
        ''' <summary>
        ''' v_bFlag is an Integer, not a Boolean. Any Integer value is accepted and sent as it is;
        ''' this method does not restrict it to 0 or 1, or to any other range.
        ''' </summary>
        Public Function GetAccountBeneficialbyAccountBeneficialFlag(ByVal v_sAccount As String, ByVal v_bFlag As Integer) As dsAccount.AccountBeneficialCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetAccountBeneficialbyAccountBeneficialFlagRequest = New CalteNia.RS_ReportingService.GetAccountBeneficialbyAccountBeneficialFlagRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_bFlag = v_bFlag
            Dim retVal As CalteNia.RS_ReportingService.GetAccountBeneficialbyAccountBeneficialFlagResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetAccountBeneficialbyAccountBeneficialFlag(inValue)
            Return retVal.GetAccountBeneficialbyAccountBeneficialFlagResult
        End Function
        
        ''' <summary>
        ''' Forwarding form for the account category lookup, reached through IAccountService.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetAccountCatbyAccountCat(ByVal request As GetAccountCatbyAccountCatRequest) As GetAccountCatbyAccountCatResponse Implements CalteNia.RS_ReportingService.IAccountService.GetAccountCatbyAccountCat
            Return MyBase.Channel.GetAccountCatbyAccountCat(request)
        End Function
        
        ''' <summary>
        ''' Sends the category code and returns an AccountCATCalsavo table, the same type that
        ''' UpdateAccountCat takes back.
        ''' </summary>
        Public Function GetAccountCatbyAccountCat(ByVal v_sAccCat As String) As dsAccount.AccountCATCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetAccountCatbyAccountCatRequest = New CalteNia.RS_ReportingService.GetAccountCatbyAccountCatRequest()
            inValue.v_sAccCat = v_sAccCat
            Dim retVal As CalteNia.RS_ReportingService.GetAccountCatbyAccountCatResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetAccountCatbyAccountCat(inValue)
            Return retVal.GetAccountCatbyAccountCatResult
        End Function
        
        ''' <summary>
        ''' Forwarding form for the bank account lookup; it adds nothing to the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetBankAccountsdfbyBankAcc(ByVal request As GetBankAccountsdfbyBankAccRequest) As GetBankAccountsdfbyBankAccResponse Implements CalteNia.RS_ReportingService.IAccountService.GetBankAccountsdfbyBankAcc
            Return MyBase.Channel.GetBankAccountsdfbyBankAcc(request)
        End Function
        
        ''' <summary>
        ''' Puts the bank key into v_sBank and returns a BankAccountCalsavo table. That table type
        ''' is what UpdateBankAccountCalsavo sends back.
        ''' </summary>
        Public Function GetBankAccountsdfbyBankAcc(ByVal v_sBank As String) As dsAccount.BankAccountCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetBankAccountsdfbyBankAccRequest = New CalteNia.RS_ReportingService.GetBankAccountsdfbyBankAccRequest()
            inValue.v_sBank = v_sBank
            Dim retVal As CalteNia.RS_ReportingService.GetBankAccountsdfbyBankAccResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetBankAccountsdfbyBankAcc(inValue)
            Return retVal.GetBankAccountsdfbyBankAccResult
        End Function
        
        ''' <summary>
        ''' Forwarding form for the client lookup by code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetClientSdfbyClientCode(ByVal request As GetClientSdfbyClientCodeRequest) As GetClientSdfbyClientCodeResponse Implements CalteNia.RS_ReportingService.IAccountService.GetClientSdfbyClientCode
            Return MyBase.Channel.GetClientSdfbyClientCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a ClientCalsavo table. GetClientbyClientCodeAutoEmail returns the same type, so
        ''' rows from either lookup can be passed to UpdateClientCalsavo.
        ''' </summary>
        Public Function GetClientSdfbyClientCode(ByVal v_sCode As String) As dsAccount.ClientCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetClientSdfbyClientCodeRequest = New CalteNia.RS_ReportingService.GetClientSdfbyClientCodeRequest()
            inValue.v_sCode = v_sCode
            Dim retVal As CalteNia.RS_ReportingService.GetClientSdfbyClientCodeResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetClientSdfbyClientCode(inValue)
            Return retVal.GetClientSdfbyClientCodeResult
        End Function
        
        ''' <summary>
        ''' Forwarding form for the JalraNexype lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetJalraNexypebyJalraNexype(ByVal request As GetJalraNexypebyJalraNexypeRequest) As GetJalraNexypebyJalraNexypeResponse Implements CalteNia.RS_ReportingService.IAccountService.GetJalraNexypebyJalraNexype
            Return MyBase.Channel.GetJalraNexypebyJalraNexype(request)
        End Function
        
        ''' <summary>
        ''' Sends one JalraNexype key and returns the matching JalraNexype table, which pairs with
        ''' UpdateJalraNexype.
        ''' </summary>
        Public Function GetJalraNexypebyJalraNexype(ByVal v_sJalraNexype As String) As dsAccount.JalraNexypeDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetJalraNexypebyJalraNexypeRequest = New CalteNia.RS_ReportingService.GetJalraNexypebyJalraNexypeRequest()
            inValue.v_sJalraNexype = v_sJalraNexype
            Dim retVal As CalteNia.RS_ReportingService.GetJalraNexypebyJalraNexypeResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetJalraNexypebyJalraNexype(inValue)
            Return retVal.GetJalraNexypebyJalraNexypeResult
        End Function
        
        ''' <summary>
        ''' Forwarding form for the single-fund lookup; the request passes through untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetFundSdfbyFundCode(ByVal request As GetFundSdfbyFundCodeRequest) As GetFundSdfbyFundCodeResponse Implements CalteNia.RS_ReportingService.IAccountService.GetFundSdfbyFundCode
            Return MyBase.Channel.GetFundSdfbyFundCode(request)
        End Function
        
        ''' <summary>
        ''' The fund code is sent unchanged. For every fund in one call, use GetFundCalsavo.
        ''' </summary>
        Public Function GetFundSdfbyFundCode(ByVal v_sFund As String) As dsAccount.FundCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetFundSdfbyFundCodeRequest = New CalteNia.RS_ReportingService.GetFundSdfbyFundCodeRequest()
            inValue.v_sFund = v_sFund
            ' The response holds the same FundCalsavoDataTable type as GetFundCalsavo, so either
            ' result can be edited and sent back through UpdateFundCalsavo.
            Dim retVal As CalteNia.RS_ReportingService.GetFundSdfbyFundCodeResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetFundSdfbyFundCode(inValue)
            Return retVal.GetFundSdfbyFundCodeResult
        End Function
        
        ''' <summary>
        ''' Unprefixed forwarding form. Its only overload below takes no parameters, so VB chooses
        ''' by whether a request object is supplied.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundCalsavo(ByVal request As GetFundCalsavoRequest) As GetFundCalsavoResponse Implements CalteNia.RS_ReportingService.IAccountService.GetFundCalsavo
            Return MyBase.Channel.GetFundCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends a request with no fields set and returns every fund in one FundCalsavo table.
        ''' </summary>
        Public Function GetFundCalsavo() As dsAccount.FundCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetFundCalsavoRequest = New CalteNia.RS_ReportingService.GetFundCalsavoRequest()
            Dim retVal As CalteNia.RS_ReportingService.GetFundCalsavoResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetFundCalsavo(inValue)
            Return retVal.GetFundCalsavoResult
        End Function
        
        ''' <summary>
        ''' Forwarding form for the fund class lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetFundClassSdfbyFundClass(ByVal request As GetFundClassSdfbyFundClassRequest) As GetFundClassSdfbyFundClassResponse Implements CalteNia.RS_ReportingService.IAccountService.GetFundClassSdfbyFundClass
            Return MyBase.Channel.GetFundClassSdfbyFundClass(request)
        End Function
        
        ''' <summary>
        ''' Sends the fund class key in v_sFundClass and returns a FundClassCalsavo table for use
        ''' with UpdateFundClass.
        ''' </summary>
        Public Function GetFundClassSdfbyFundClass(ByVal v_sFundClass As String) As dsAccount.FundClassCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetFundClassSdfbyFundClassRequest = New CalteNia.RS_ReportingService.GetFundClassSdfbyFundClassRequest()
            inValue.v_sFundClass = v_sFundClass
            Dim retVal As CalteNia.RS_ReportingService.GetFundClassSdfbyFundClassResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetFundClassSdfbyFundClass(inValue)
            Return retVal.GetFundClassSdfbyFundClassResult
        End Function
        
        ''' <summary>
        ''' Forwarding form for the fund structure lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetFundStructurebyFundStructure(ByVal request As GetFundStructurebyFundStructureRequest) As GetFundStructurebyFundStructureResponse Implements CalteNia.RS_ReportingService.IAccountService.GetFundStructurebyFundStructure
            Return MyBase.Channel.GetFundStructurebyFundStructure(request)
        End Function
        
        ''' <summary>
        ''' Sends the fund structure key in v_sFundStructure; the returned FundStructureCalsavo
        ''' table pairs with UpdateFundStructure.
        ''' </summary>
        Public Function GetFundStructurebyFundStructure(ByVal v_sFundStructure As String) As dsAccount.FundStructureCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetFundStructurebyFundStructureRequest = New CalteNia.RS_ReportingService.GetFundStructurebyFundStructureRequest()
            inValue.v_sFundStructure = v_sFundStructure
            Dim retVal As CalteNia.RS_ReportingService.GetFundStructurebyFundStructureResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetFundStructurebyFundStructure(inValue)
            Return retVal.GetFundStructurebyFundStructureResult
        End Function
        
        ''' <summary>
        ''' Forwarding form for the fund type lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetFundTypebyFundType(ByVal request As GetFundTypebyFundTypeRequest) As GetFundTypebyFundTypeResponse Implements CalteNia.RS_ReportingService.IAccountService.GetFundTypebyFundType
            Return MyBase.Channel.GetFundTypebyFundType(request)
        End Function
        
        ''' <summary>
        ''' Sends the fund type key in v_sFundType and returns a FundTypeCalsavo table, the type
        ''' UpdateFundType takes.
        ''' </summary>
        Public Function GetFundTypebyFundType(ByVal v_sFundType As String) As dsAccount.FundTypeCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetFundTypebyFundTypeRequest = New CalteNia.RS_ReportingService.GetFundTypebyFundTypeRequest()
            inValue.v_sFundType = v_sFundType
            Dim retVal As CalteNia.RS_ReportingService.GetFundTypebyFundTypeResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetFundTypebyFundType(inValue)
            Return retVal.GetFundTypebyFundTypeResult
        End Function
        
        ''' <summary>
        ''' Forwarding form for the fund commission category lookup. The operation name spells
        ''' "Comm" and the parameter "Com"; both must be kept as they are to match the contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetFundCommCatbyFundComCat(ByVal request As GetFundCommCatbyFundComCatRequest) As GetFundCommCatbyFundComCatResponse Implements CalteNia.RS_ReportingService.IAccountService.GetFundCommCatbyFundComCat
            Return MyBase.Channel.GetFundCommCatbyFundComCat(request)
        End Function
        
        ''' <summary>
        ''' Returns a FundComCategoryCalsavo table, which is the type UpdateFundComCategory sends
        ''' back.
        ''' </summary>
        Public Function GetFundCommCatbyFundComCat(ByVal v_sFundComCat As String) As dsAccount.FundComCategoryCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetFundCommCatbyFundComCatRequest = New CalteNia.RS_ReportingService.GetFundCommCatbyFundComCatRequest()
            inValue.v_sFundComCat = v_sFundComCat
            Dim retVal As CalteNia.RS_ReportingService.GetFundCommCatbyFundComCatResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetFundCommCatbyFundComCat(inValue)
            Return retVal.GetFundCommCatbyFundComCatResult
        End Function
        
        ''' <summary>
        ''' Forwarding form for the trailer commission type lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_GetTrailerComTypebyType(ByVal request As GetTrailerComTypebyTypeRequest) As GetTrailerComTypebyTypeResponse Implements CalteNia.RS_ReportingService.IAccountService.GetTrailerComTypebyType
            Return MyBase.Channel.GetTrailerComTypebyType(request)
        End Function
        
        ''' <summary>
        ''' Sends the type key in v_sTrailerComType and returns a TrailerComTypeCalsavo table for
        ''' UpdateTrailerComType.
        ''' </summary>
        Public Function GetTrailerComTypebyType(ByVal v_sTrailerComType As String) As dsAccount.TrailerComTypeCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetTrailerComTypebyTypeRequest = New CalteNia.RS_ReportingService.GetTrailerComTypebyTypeRequest()
            inValue.v_sTrailerComType = v_sTrailerComType
            Dim retVal As CalteNia.RS_ReportingService.GetTrailerComTypebyTypeResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetTrailerComTypebyType(inValue)
            Return retVal.GetTrailerComTypebyTypeResult
        End Function
        
        ''' <summary>
        ''' Unprefixed forwarding form for the history query. It is chosen over the two-Date
        ''' overload when a request object is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Getv_AccountbyFundHstbyHistoryDate(ByVal request As Getv_AccountbyFundHstbyHistoryDateRequest) As Getv_AccountbyFundHstbyHistoryDateResponse Implements CalteNia.RS_ReportingService.IAccountService.Getv_AccountbyFundHstbyHistoryDate
            Return MyBase.Channel.Getv_AccountbyFundHstbyHistoryDate(request)
        End Function
        
        ''' <summary>
        ''' Both dates are sent as given. Date is a value type, so neither can be Nothing, and no
        ''' check that the start precedes the end happens here, so a reversed range reaches the
        ''' service unchanged. A wider range can return a larger table in a single response.
        ''' </summary>
        Public Function Getv_AccountbyFundHstbyHistoryDate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsAccount.v_AccountbyFundHstbyHistoryDateDataTable
            Dim inValue As CalteNia.RS_ReportingService.Getv_AccountbyFundHstbyHistoryDateRequest = New CalteNia.RS_ReportingService.Getv_AccountbyFundHstbyHistoryDateRequest()
            inValue.v_dtStartDate = v_dtStartDate
            ' Each Date keeps its Kind when serialized, so a Local value and a Utc value with the
            ' same clock reading may be read by the service as different instants.
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As CalteNia.RS_ReportingService.Getv_AccountbyFundHstbyHistoryDateResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).Getv_AccountbyFundHstbyHistoryDate(inValue)
            Return retVal.Getv_AccountbyFundHstbyHistoryDateResult
        End Function
        
        ''' <summary>
        ''' Unprefixed forwarding form for the parameterless view query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Getv_AccountClient(ByVal request As Getv_AccountClientRequest) As Getv_AccountClientResponse Implements CalteNia.RS_ReportingService.IAccountService.Getv_AccountClient
            Return MyBase.Channel.Getv_AccountClient(request)
        End Function
        
        ''' <summary>
        ''' Sends a request with no fields set and returns the whole v_AccountClient table. No
        ''' Update method in this class takes this table type.
        ''' </summary>
        Public Function Getv_AccountClient() As dsAccount.v_AccountClientDataTable
            Dim inValue As CalteNia.RS_ReportingService.Getv_AccountClientRequest = New CalteNia.RS_ReportingService.Getv_AccountClientRequest()
            Dim retVal As CalteNia.RS_ReportingService.Getv_AccountClientResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).Getv_AccountClient(inValue)
            Return retVal.Getv_AccountClientResult
        End Function
        
        ''' <summary>
        ''' Unprefixed forwarding form. It shares its name with the string-and-integer overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientbyClientCodeAutoEmail(ByVal request As GetClientbyClientCodeAutoEmailRequest) As GetClientbyClientCodeAutoEmailResponse Implements CalteNia.RS_ReportingService.IAccountService.GetClientbyClientCodeAutoEmail
            Return MyBase.Channel.GetClientbyClientCodeAutoEmail(request)
        End Function
        
        ''' <summary>
        ''' v_iAutoEmail is an Integer and is sent without range checks. For example, ("C9", 1) sets
        ''' v_sClientCode to "C9" and v_iAutoEmail to 1.
        ''' </summary>
        Public Function GetClientbyClientCodeAutoEmail(ByVal v_sClientCode As String, ByVal v_iAutoEmail As Integer) As dsAccount.ClientCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetClientbyClientCodeAutoEmailRequest = New CalteNia.RS_ReportingService.GetClientbyClientCodeAutoEmailRequest()
            inValue.v_sClientCode = v_sClientCode
            inValue.v_iAutoEmail = v_iAutoEmail
            Dim retVal As CalteNia.RS_ReportingService.GetClientbyClientCodeAutoEmailResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).GetClientbyClientCodeAutoEmail(inValue)
            Return retVal.GetClientbyClientCodeAutoEmailResult
        End Function
        
        ''' <summary>
        ''' Forwarding form for the ClientView update. It still returns the response message to
        ''' callers that go through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateClientView(ByVal request As UpdateClientViewRequest) As UpdateClientViewResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateClientView
            Return MyBase.Channel.UpdateClientView(request)
        End Function
        
        ''' <summary>
        ''' Puts the caller's table into the request and sends it. The Sub returns nothing, so
        ''' success is known only by the absence of an exception: a FaultException for a service
        ''' fault, or a CommunicationException or TimeoutException for transport trouble.
        ''' </summary>
        Public Sub UpdateClientView(ByVal v_DT As dsAccount.ClientViewDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateClientViewRequest = New CalteNia.RS_ReportingService.UpdateClientViewRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateClientViewResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateClientView(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the account update; the table travels inside the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateAccountCalsavo(ByVal request As UpdateAccountCalsavoRequest) As UpdateAccountCalsavoResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateAccountCalsavo
            Return MyBase.Channel.UpdateAccountCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes the same AccountCalsavoDataTable type that GetAccountbyAccountCode and
        ''' GetAccountCalsavoList return. No rows are filtered here; the table is set on the request
        ''' as passed.
        ''' </summary>
        Public Sub UpdateAccountCalsavo(ByVal v_DT As dsAccount.AccountCalsavoDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateAccountCalsavoRequest = New CalteNia.RS_ReportingService.UpdateAccountCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateAccountCalsavoResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateAccountCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the beneficial-account update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateAccountBeneficial(ByVal request As UpdateAccountBeneficialRequest) As UpdateAccountBeneficialResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateAccountBeneficial
            Return MyBase.Channel.UpdateAccountBeneficial(request)
        End Function
        
        ''' <summary>
        ''' Accepts the AccountBeneficialCalsavo table type that both beneficial lookups return, and
        ''' sends it as passed.
        ''' </summary>
        Public Sub UpdateAccountBeneficial(ByVal v_DT As dsAccount.AccountBeneficialCalsavoDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateAccountBeneficialRequest = New CalteNia.RS_ReportingService.UpdateAccountBeneficialRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateAccountBeneficialResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateAccountBeneficial(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the account category update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateAccountCat(ByVal request As UpdateAccountCatRequest) As UpdateAccountCatResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateAccountCat
            Return MyBase.Channel.UpdateAccountCat(request)
        End Function
        
        ''' <summary>
        ''' Pairs with GetAccountCatbyAccountCat through the shared AccountCATCalsavoDataTable type.
        ''' An exception from the channel propagates to the caller.
        ''' </summary>
        Public Sub UpdateAccountCat(ByVal v_DT As dsAccount.AccountCATCalsavoDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateAccountCatRequest = New CalteNia.RS_ReportingService.UpdateAccountCatRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateAccountCatResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateAccountCat(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the bank account update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateBankAccountCalsavo(ByVal request As UpdateBankAccountCalsavoRequest) As UpdateBankAccountCalsavoResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateBankAccountCalsavo
            Return MyBase.Channel.UpdateBankAccountCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends a BankAccountCalsavo table, the type returned by GetBankAccountsdfbyBankAcc. The
        ''' caller gets nothing back on success.
        ''' </summary>
        Public Sub UpdateBankAccountCalsavo(ByVal v_DT As dsAccount.BankAccountCalsavoDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateBankAccountCalsavoRequest = New CalteNia.RS_ReportingService.UpdateBankAccountCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateBankAccountCalsavoResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateBankAccountCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the client update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateClientCalsavo(ByVal request As UpdateClientCalsavoRequest) As UpdateClientCalsavoResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateClientCalsavo
            Return MyBase.Channel.UpdateClientCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts the ClientCalsavo table returned by GetClientSdfbyClientCode or
        ''' GetClientbyClientCodeAutoEmail, and sends it in one request.
        ''' </summary>
        Public Sub UpdateClientCalsavo(ByVal v_DT As dsAccount.ClientCalsavoDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateClientCalsavoRequest = New CalteNia.RS_ReportingService.UpdateClientCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateClientCalsavoResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateClientCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the JalraNexype update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateJalraNexype(ByVal request As UpdateJalraNexypeRequest) As UpdateJalraNexypeResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateJalraNexype
            Return MyBase.Channel.UpdateJalraNexype(request)
        End Function
        
        ''' <summary>
        ''' Sends a JalraNexype table of the type GetJalraNexypebyJalraNexype returns. No response
        ''' data reaches the caller.
        ''' </summary>
        Public Sub UpdateJalraNexype(ByVal v_DT As dsAccount.JalraNexypeDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateJalraNexypeRequest = New CalteNia.RS_ReportingService.UpdateJalraNexypeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateJalraNexypeResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateJalraNexype(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the fund update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateFundCalsavo(ByVal request As UpdateFundCalsavoRequest) As UpdateFundCalsavoResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateFundCalsavo
            Return MyBase.Channel.UpdateFundCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends a FundCalsavo table, as returned by GetFundSdfbyFundCode or GetFundCalsavo. The
        ''' whole table goes in one message, so a full fund list makes a request as large as the
        ''' list call's response.
        ''' </summary>
        Public Sub UpdateFundCalsavo(ByVal v_DT As dsAccount.FundCalsavoDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateFundCalsavoRequest = New CalteNia.RS_ReportingService.UpdateFundCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateFundCalsavoResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateFundCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the fund type update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateFundType(ByVal request As UpdateFundTypeRequest) As UpdateFundTypeResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateFundType
            Return MyBase.Channel.UpdateFundType(request)
        End Function
        
        ''' <summary>
        ''' Sends a FundTypeCalsavo table, the type returned by GetFundTypebyFundType.
        ''' </summary>
        Public Sub UpdateFundType(ByVal v_DT As dsAccount.FundTypeCalsavoDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateFundTypeRequest = New CalteNia.RS_ReportingService.UpdateFundTypeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateFundTypeResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateFundType(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the fund class update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateFundClass(ByVal request As UpdateFundClassRequest) As UpdateFundClassResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateFundClass
            Return MyBase.Channel.UpdateFundClass(request)
        End Function
        
        ''' <summary>
        ''' Sends a FundClassCalsavo table, the type returned by GetFundClassSdfbyFundClass.
        ''' </summary>
        Public Sub UpdateFundClass(ByVal v_DT As dsAccount.FundClassCalsavoDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateFundClassRequest = New CalteNia.RS_ReportingService.UpdateFundClassRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateFundClassResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateFundClass(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the fund commission category update. Unlike its lookup, this
        ''' operation's name spells out ComCategory.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateFundComCategory(ByVal request As UpdateFundComCategoryRequest) As UpdateFundComCategoryResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateFundComCategory
            Return MyBase.Channel.UpdateFundComCategory(request)
        End Function
        
        ''' <summary>
        ''' Sends a FundComCategoryCalsavo table, as returned by GetFundCommCatbyFundComCat.
        ''' </summary>
        Public Sub UpdateFundComCategory(ByVal v_DT As dsAccount.FundComCategoryCalsavoDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateFundComCategoryRequest = New CalteNia.RS_ReportingService.UpdateFundComCategoryRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateFundComCategoryResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateFundComCategory(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the fund structure update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateFundStructure(ByVal request As UpdateFundStructureRequest) As UpdateFundStructureResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateFundStructure
            Return MyBase.Channel.UpdateFundStructure(request)
        End Function
        
        ''' <summary>
        ''' Sends a FundStructureCalsavo table, the type returned by
        ''' GetFundStructurebyFundStructure.
        ''' </summary>
        Public Sub UpdateFundStructure(ByVal v_DT As dsAccount.FundStructureCalsavoDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateFundStructureRequest = New CalteNia.RS_ReportingService.UpdateFundStructureRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateFundStructureResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateFundStructure(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwarding form for the trailer commission type update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAccountService_UpdateTrailerComType(ByVal request As UpdateTrailerComTypeRequest) As UpdateTrailerComTypeResponse Implements CalteNia.RS_ReportingService.IAccountService.UpdateTrailerComType
            Return MyBase.Channel.UpdateTrailerComType(request)
        End Function
        
        ''' <summary>
        ''' Sends a TrailerComTypeCalsavo table, as returned by GetTrailerComTypebyType. Like every
        ''' Update Sub here, it succeeds silently or throws.
        ''' </summary>
        Public Sub UpdateTrailerComType(ByVal v_DT As dsAccount.TrailerComTypeCalsavoDataTable)
            Dim inValue As CalteNia.RS_ReportingService.UpdateTrailerComTypeRequest = New CalteNia.RS_ReportingService.UpdateTrailerComTypeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_ReportingService.UpdateTrailerComTypeResponse = CType(Me,CalteNia.RS_ReportingService.IAccountService).UpdateTrailerComType(inValue)
        End Sub
        
    End Class
    
End Namespace
