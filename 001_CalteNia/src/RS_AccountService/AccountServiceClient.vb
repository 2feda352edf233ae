' Acts as a client proxy for a remote account service. Each public wrapper puts its arguments into
' a new request message object, sends it through the interface-typed view of the same object, and
' unwraps the single result field from the response. Lookup wrappers return typed tables from the
' dsAccount dataset. Update wrappers send such a table back and return nothing. The interface
' members pass each request unchanged to the channel that ClientBase builds from the endpoint
' chosen by the constructor, and the class declares no fields, so every call on one instance goes
' through that one ClientBase channel and blocks until the reply arrives.
Option Strict On
Option Explicit On


Namespace RS_AccountService
    
    ''' <summary>
    ''' The attributes mark the class as tool-generated and make the debugger step over its members.
    ''' Each contract operation is implemented by a member with a different name or a different
    ''' parameter list, so the friendly wrappers can reuse the operation names with plain
    ''' parameters. The implementing members have no access modifier, which in Visual Basic means
    ''' Public. EditorBrowsable Advanced only hides them from IntelliSense, so outside code can
    ''' still call them directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AccountServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_AccountService.IAccountService)
        Implements CalteNia.RS_AccountService.IAccountService
        
        ''' <summary>
        ''' Uses the client endpoint configured for the IAccountService contract in the application
        ''' configuration. ClientBase fails at construction when it finds no such endpoint or cannot
        ''' choose one, so with several configured endpoints the caller must use the overload that
        ''' names one.
        ''' </summary>
        Public Sub New()
            ' Nothing is opened here. ClientBase opens the channel on the first operation call, or
            ' earlier if the caller calls Open.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the client endpoint element whose name attribute matches
        ''' endpointConfigurationName. Binding, address and behaviors all come from that element,
        ''' and an unknown name makes construction fail.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviors but sends to remoteAddress instead of
        ''' the configured address. The string is turned into an EndpointAddress, so it must be a
        ''' valid absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry an identity and
        ''' headers for the target service.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from the given binding and address without reading a configuration
        ''' endpoint element. Message size limits, timeouts and security therefore come only from
        ''' the binding object passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface member reached through an IAccountService reference, because its name differs
        ''' from the contract operation. It hands the request to MyBase.Channel untouched, and any
        ''' communication error or service fault surfaces here as an exception. If the channel ends
        ''' up faulted, later calls on this instance fail, so the caller must abort it and create a
        ''' new client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetAccountbyAccountCode(ByVal request As CalteNia.RS_AccountService.GetAccountbyAccountCodeRequest) As CalteNia.RS_AccountService.GetAccountbyAccountCodeResponse Implements CalteNia.RS_AccountService.IAccountService.GetAccountbyAccountCode
            Return MyBase.Channel.GetAccountbyAccountCode(request)
        End Function
        
        Public Function GetAccountbyAccountCode(ByVal v_sAccountCode As String) As CalteNia.RS_AccountService.dsAccount.AccountCalsavoDataTable
            ' Pattern shared by every lookup wrapper below: build a fresh request, copy each
            ' argument into the matching field, call through the interface cast so the member
            ' above runs, then return the one result field. A Nothing or empty code is copied as
            ' given, because no check runs before the message is sent.
            Dim inValue As CalteNia.RS_AccountService.GetAccountbyAccountCodeRequest = New CalteNia.RS_AccountService.GetAccountbyAccountCodeRequest()
            inValue.v_sAccountCode = v_sAccountCode
            ' The cast is needed because the implementing member is not named
            ' GetAccountbyAccountCode. The only member with that name takes a String, so under
            ' Option Strict a direct call with inValue would not compile.
            Dim retVal As CalteNia.RS_AccountService.GetAccountbyAccountCodeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetAccountbyAccountCode(inValue)
            ' The table is built from the response message, so editing it changes nothing remotely
            ' until it is passed to UpdateAccountCalsavo, which takes this same
            ' AccountCalsavoDataTable type.
            Return retVal.GetAccountbyAccountCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetAccountbyOriAccountCode(ByVal request As CalteNia.RS_AccountService.GetAccountbyOriAccountCodeRequest) As CalteNia.RS_AccountService.GetAccountbyOriAccountCodeResponse Implements CalteNia.RS_AccountService.IAccountService.GetAccountbyOriAccountCode
            ' Same forwarding as the other prefixed members. Only the request and response types
            ' differ, and nothing about the request is checked on this side.
            Return MyBase.Channel.GetAccountbyOriAccountCode(request)
        End Function
        
        Public Function GetAccountbyOriAccountCode(ByVal v_sOriAccountCode As String) As CalteNia.RS_AccountService.dsAccount.AccountCalsavoDataTable
            ' Returns the same AccountCalsavoDataTable type as GetAccountbyAccountCode, so either
            ' lookup can feed UpdateAccountCalsavo. The two differ only in which request field
            ' carries the code.
            Dim inValue As CalteNia.RS_AccountService.GetAccountbyOriAccountCodeRequest = New CalteNia.RS_AccountService.GetAccountbyOriAccountCodeRequest()
            inValue.v_sOriAccountCode = v_sOriAccountCode
            Dim retVal As CalteNia.RS_AccountService.GetAccountbyOriAccountCodeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetAccountbyOriAccountCode(inValue)
            Return retVal.GetAccountbyOriAccountCodeResult
        End Function
        
        ''' <summary>
        ''' This hidden member shares its name with the public wrapper below and overloads it by
        ''' parameter type. Passing a GetAccountCalsavoListRequest picks this member, and calling with
        ''' no arguments picks the wrapper. The same pairing holds for the other unprefixed hidden
        ''' members in this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAccountCalsavoList(ByVal request As CalteNia.RS_AccountService.GetAccountCalsavoListRequest) As CalteNia.RS_AccountService.GetAccountCalsavoListResponse Implements CalteNia.RS_AccountService.IAccountService.GetAccountCalsavoList
            ' Because this member carries the operation's own name, callers that pass a request
            ' object skip the wrapper entirely. Since the request has no fields to fill, the
            ' outcome is the same either way.
            Return MyBase.Channel.GetAccountCalsavoList(request)
        End Function
        
        Public Function GetAccountCalsavoList() As CalteNia.RS_AccountService.dsAccount.AccountCalsavoDataTable
            ' No field is set on the request before sending, so this wrapper gives the service no
            ' filter. The result is whatever the service returns for an empty request.
            Dim inValue As CalteNia.RS_AccountService.GetAccountCalsavoListRequest = New CalteNia.RS_AccountService.GetAccountCalsavoListRequest()
            Dim retVal As CalteNia.RS_AccountService.GetAccountCalsavoListResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetAccountCalsavoList(inValue)
            ' The list comes back in the same table type as the single-account lookups, so rows
            ' from it can also go back through UpdateAccountCalsavo.
            Return retVal.GetAccountCalsavoListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetClientViewbyAccountTop1orderbyServiceDate(ByVal request As CalteNia.RS_AccountService.GetClientViewbyAccountTop1orderbyServiceDateRequest) As CalteNia.RS_AccountService.GetClientViewbyAccountTop1orderbyServiceDateResponse Implements CalteNia.RS_AccountService.IAccountService.GetClientViewbyAccountTop1orderbyServiceDate
            ' Forwards unchanged. Each call reaches the service anew, and nothing on the client
            ' side caches earlier results for the same account.
            Return MyBase.Channel.GetClientViewbyAccountTop1orderbyServiceDate(request)
        End Function
        
        Public Function GetClientViewbyAccountTop1orderbyServiceDate(ByVal v_sAccount As String) As CalteNia.RS_AccountService.dsAccount.ClientViewDataTable
            ' The result is a ClientViewDataTable. This is the only method in the class that
            ' returns that type, and UpdateClientView is the only one that accepts it, so the two
            ' form a fetch-edit-save pair.
            Dim inValue As CalteNia.RS_AccountService.GetClientViewbyAccountTop1orderbyServiceDateRequest = New CalteNia.RS_AccountService.GetClientViewbyAccountTop1orderbyServiceDateRequest()
            inValue.v_sAccount = v_sAccount
            Dim retVal As CalteNia.RS_AccountService.GetClientViewbyAccountTop1orderbyServiceDateResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetClientViewbyAccountTop1orderbyServiceDate(inValue)
            Return retVal.GetClientViewbyAccountTop1orderbyServiceDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTodayAccountbyFundHolding(ByVal request As CalteNia.RS_AccountService.GetTodayAccountbyFundHoldingRequest) As CalteNia.RS_AccountService.GetTodayAccountbyFundHoldingResponse Implements CalteNia.RS_AccountService.IAccountService.GetTodayAccountbyFundHolding
            ' Reached directly by passing a request object. A caller doing that must fill
            ' v_sAccount, v_sFund and v_sAgent itself, because only the wrapper below copies them
            ' in.
            Return MyBase.Channel.GetTodayAccountbyFundHolding(request)
        End Function
        
        Public Function GetTodayAccountbyFundHolding(ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_sAgent As String) As CalteNia.RS_AccountService.dsAccount.sp_AccountbyFundProcessDataTable
            ' All three strings are copied as given, with none required to be non-empty. The
            ' result type, sp_AccountbyFundProcessDataTable, is returned by no other method and
            ' accepted by no update method here, so this client can only read these rows.
            Dim inValue As CalteNia.RS_AccountService.GetTodayAccountbyFundHoldingRequest = New CalteNia.RS_AccountService.GetTodayAccountbyFundHoldingRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sFund = v_sFund
            inValue.v_sAgent = v_sAgent
            Dim retVal As CalteNia.RS_AccountService.GetTodayAccountbyFundHoldingResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetTodayAccountbyFundHolding(inValue)
            Return retVal.GetTodayAccountbyFundHoldingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAccountBeneficialbyAccountClient(ByVal request As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientRequest) As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientResponse Implements CalteNia.RS_AccountService.IAccountService.GetAccountBeneficialbyAccountClient
            ' Called with a request object, this member sends whatever v_sAccount and v_sClient
            ' hold. Fields left unset stay Nothing in the message.
            Return MyBase.Channel.GetAccountBeneficialbyAccountClient(request)
        End Function
        
        Public Function GetAccountBeneficialbyAccountClient(ByVal v_sAccount As String, ByVal v_sClient As String) As CalteNia.RS_AccountService.dsAccount.AccountBeneficialCalsavoDataTable
            ' First of three beneficial lookups that return AccountBeneficialCalsavoDataTable, the
            ' type UpdateAccountBeneficial accepts. This one filters by account and client only,
            ' with no flag.
            Dim inValue As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientRequest = New CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sClient = v_sClient
            Dim retVal As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetAccountBeneficialbyAccountClient(inValue)
            Return retVal.GetAccountBeneficialbyAccountClientResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAccountBeneficialbyAccountBeneficialFlag(ByVal request As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountBeneficialFlagRequest) As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountBeneficialFlagResponse Implements CalteNia.RS_AccountService.IAccountService.GetAccountBeneficialbyAccountBeneficialFlag
            ' Forwards unchanged. The flag field in the request is an Integer, so whatever number
            ' it holds goes out as is.
            Return MyBase.Channel.GetAccountBeneficialbyAccountBeneficialFlag(request)
        End Function
        
        Public Function GetAccountBeneficialbyAccountBeneficialFlag(ByVal v_sAccount As String, ByVal v_bFlag As Integer) As CalteNia.RS_AccountService.dsAccount.AccountBeneficialCalsavoDataTable
            ' v_bFlag is declared Integer and copied unchanged, so 0, 1 or any other number
            ' reaches the service. This lookup narrows by account and flag, without a client.
            Dim inValue As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountBeneficialFlagRequest = New CalteNia.RS_AccountService.GetAccountBeneficialbyAccountBeneficialFlagRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_bFlag = v_bFlag
            Dim retVal As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountBeneficialFlagResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetAccountBeneficialbyAccountBeneficialFlag(inValue)
            Return retVal.GetAccountBeneficialbyAccountBeneficialFlagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAccountBeneficialbyAccountClientBeneficialFlag(ByVal request As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientBeneficialFlagRequest) As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientBeneficialFlagResponse Implements CalteNia.RS_AccountService.IAccountService.GetAccountBeneficialbyAccountClientBeneficialFlag
            ' Same pass-through as the other beneficial lookups. Only the request type differs,
            ' which here carries all three filter fields.
            Return MyBase.Channel.GetAccountBeneficialbyAccountClientBeneficialFlag(request)
        End Function
        
        Public Function GetAccountBeneficialbyAccountClientBeneficialFlag(ByVal v_sAccount As String, ByVal v_sClient As String, ByVal v_bFlag As Integer) As CalteNia.RS_AccountService.dsAccount.AccountBeneficialCalsavoDataTable
            ' Combines the filters of the two previous lookups. Every argument is copied as given,
            ' and a Nothing string stays Nothing in the request.
            Dim inValue As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientBeneficialFlagRequest = New CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientBeneficialFlagRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sClient = v_sClient
            inValue.v_bFlag = v_bFlag
            Dim retVal As CalteNia.RS_AccountService.GetAccountBeneficialbyAccountClientBeneficialFlagResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetAccountBeneficialbyAccountClientBeneficialFlag(inValue)
            Return retVal.GetAccountBeneficialbyAccountClientBeneficialFlagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetAccountCatbyAccountCat(ByVal request As CalteNia.RS_AccountService.GetAccountCatbyAccountCatRequest) As CalteNia.RS_AccountService.GetAccountCatbyAccountCatResponse Implements CalteNia.RS_AccountService.IAccountService.GetAccountCatbyAccountCat
            ' Forwards the category request unchanged, so a repeated call with the same category
            ' makes a new round trip each time.
            Return MyBase.Channel.GetAccountCatbyAccountCat(request)
        End Function
        
        Public Function GetAccountCatbyAccountCat(ByVal v_sAccCat As String) As CalteNia.RS_AccountService.dsAccount.AccountCATCalsavoDataTable
            ' Returns AccountCATCalsavoDataTable, the type UpdateAccountCat accepts, so a fetched
            ' category table can be edited and sent back through that call.
            Dim inValue As CalteNia.RS_AccountService.GetAccountCatbyAccountCatRequest = New CalteNia.RS_AccountService.GetAccountCatbyAccountCatRequest()
            inValue.v_sAccCat = v_sAccCat
            Dim retVal As CalteNia.RS_AccountService.GetAccountCatbyAccountCatResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetAccountCatbyAccountCat(inValue)
            Return retVal.GetAccountCatbyAccountCatResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetBankAccountsdfbyBankAcc(ByVal request As CalteNia.RS_AccountService.GetBankAccountsdfbyBankAccRequest) As CalteNia.RS_AccountService.GetBankAccountsdfbyBankAccResponse Implements CalteNia.RS_AccountService.IAccountService.GetBankAccountsdfbyBankAcc
            ' Forwards unchanged. The request carries the single v_sBank field set by the wrapper
            ' below.
            Return MyBase.Channel.GetBankAccountsdfbyBankAcc(request)
        End Function
        
        ''' <summary>
        ''' Keyed by v_sBank. The result type is the one UpdateBankAccountCalsavo accepts.
        ''' </summary>
        Public Function GetBankAccountsdfbyBankAcc(ByVal v_sBank As String) As CalteNia.RS_AccountService.dsAccount.BankAccountCalsavoDataTable
            Dim inValue As CalteNia.RS_AccountService.GetBankAccountsdfbyBankAccRequest = New CalteNia.RS_AccountService.GetBankAccountsdfbyBankAccRequest()
            inValue.v_sBank = v_sBank
            Dim retVal As CalteNia.RS_AccountService.GetBankAccountsdfbyBankAccResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetBankAccountsdfbyBankAcc(inValue)
            Return retVal.GetBankAccountsdfbyBankAccResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetClientSdfbyICNo(ByVal request As CalteNia.RS_AccountService.GetClientSdfbyICNoRequest) As CalteNia.RS_AccountService.GetClientSdfbyICNoResponse Implements CalteNia.RS_AccountService.IAccountService.GetClientSdfbyICNo
            ' Nothing is cached on the client, so each lookup goes to the service again, even for
            ' an IC number already fetched.
            Return MyBase.Channel.GetClientSdfbyICNo(request)
        End Function
        
        ''' <summary>
        ''' One of three client lookups that return the same ClientCalsavoDataTable type. The others are
        ''' by name and by code.
        ''' </summary>
        Public Function GetClientSdfbyICNo(ByVal v_sICNo As String) As CalteNia.RS_AccountService.dsAccount.ClientCalsavoDataTable
            Dim inValue As CalteNia.RS_AccountService.GetClientSdfbyICNoRequest = New CalteNia.RS_AccountService.GetClientSdfbyICNoRequest()
            inValue.v_sICNo = v_sICNo
            Dim retVal As CalteNia.RS_AccountService.GetClientSdfbyICNoResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetClientSdfbyICNo(inValue)
            Return retVal.GetClientSdfbyICNoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetClientSdfbyClientName(ByVal request As CalteNia.RS_AccountService.GetClientSdfbyClientNameRequest) As CalteNia.RS_AccountService.GetClientSdfbyClientNameResponse Implements CalteNia.RS_AccountService.IAccountService.GetClientSdfbyClientName
            ' Same pass-through. Called directly, the request's v_sName must be filled by the
            ' caller.
            Return MyBase.Channel.GetClientSdfbyClientName(request)
        End Function
        
        Public Function GetClientSdfbyClientName(ByVal v_sName As String) As CalteNia.RS_AccountService.dsAccount.ClientCalsavoDataTable
            ' The name is sent exactly as given, with no trimming or case change, so any matching
            ' rules are the service's.
            Dim inValue As CalteNia.RS_AccountService.GetClientSdfbyClientNameRequest = New CalteNia.RS_AccountService.GetClientSdfbyClientNameRequest()
            inValue.v_sName = v_sName
            Dim retVal As CalteNia.RS_AccountService.GetClientSdfbyClientNameResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetClientSdfbyClientName(inValue)
            Return retVal.GetClientSdfbyClientNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetClientSdfbyClientCode(ByVal request As CalteNia.RS_AccountService.GetClientSdfbyClientCodeRequest) As CalteNia.RS_AccountService.GetClientSdfbyClientCodeResponse Implements CalteNia.RS_AccountService.IAccountService.GetClientSdfbyClientCode
            ' Forwards the code request unchanged over the shared channel.
            Return MyBase.Channel.GetClientSdfbyClientCode(request)
        End Function
        
        ''' <summary>
        ''' Same result type as GetClientSdfbyICNo and GetClientbyClientCodeAutoEmail, so their
        ''' tables can be used with UpdateClientCalsavo in the same way.
        ''' </summary>
        Public Function GetClientSdfbyClientCode(ByVal v_sCode As String) As CalteNia.RS_AccountService.dsAccount.ClientCalsavoDataTable
            Dim inValue As CalteNia.RS_AccountService.GetClientSdfbyClientCodeRequest = New CalteNia.RS_AccountService.GetClientSdfbyClientCodeRequest()
            inValue.v_sCode = v_sCode
            Dim retVal As CalteNia.RS_AccountService.GetClientSdfbyClientCodeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetClientSdfbyClientCode(inValue)
            Return retVal.GetClientSdfbyClientCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetJalraNexypebyJalraNexype(ByVal request As CalteNia.RS_AccountService.GetJalraNexypebyJalraNexypeRequest) As CalteNia.RS_AccountService.GetJalraNexypebyJalraNexypeResponse Implements CalteNia.RS_AccountService.IAccountService.GetJalraNexypebyJalraNexype
            ' Forwards unchanged. Like every member here, it blocks the calling thread until the
            ' reply arrives or the binding's send timeout expires.
            Return MyBase.Channel.GetJalraNexypebyJalraNexype(request)
        End Function
        
        ''' <summary>
        ''' Result type is the one UpdateJalraNexype accepts.
        ''' </summary>
        Public Function GetJalraNexypebyJalraNexype(ByVal v_sJalraNexype As String) As CalteNia.RS_AccountService.dsAccount.JalraNexypeDataTable
            Dim inValue As CalteNia.RS_AccountService.GetJalraNexypebyJalraNexypeRequest = New CalteNia.RS_AccountService.GetJalraNexypebyJalraNexypeRequest()
            ' Copies v_sJalraNexype into the request's one field. Empty and Nothing values are
            ' sent as they are.
            inValue.v_sJalraNexype = v_sJalraNexype
            Dim retVal As CalteNia.RS_AccountService.GetJalraNexypebyJalraNexypeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetJalraNexypebyJalraNexype(inValue)
            Return retVal.GetJalraNexypebyJalraNexypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetFundSdfbyFundCode(ByVal request As CalteNia.RS_AccountService.GetFundSdfbyFundCodeRequest) As CalteNia.RS_AccountService.GetFundSdfbyFundCodeResponse Implements CalteNia.RS_AccountService.IAccountService.GetFundSdfbyFundCode
            ' Same pass-through as the other fund lookups.
            Return MyBase.Channel.GetFundSdfbyFundCode(request)
        End Function
        
        ''' <summary>
        ''' Same result type as GetFundCalsavo and GetFundCalsavoByCOID, and the type UpdateFundCalsavo accepts.
        ''' </summary>
        Public Function GetFundSdfbyFundCode(ByVal v_sFund As String) As CalteNia.RS_AccountService.dsAccount.FundCalsavoDataTable
            Dim inValue As CalteNia.RS_AccountService.GetFundSdfbyFundCodeRequest = New CalteNia.RS_AccountService.GetFundSdfbyFundCodeRequest()
            inValue.v_sFund = v_sFund
            Dim retVal As CalteNia.RS_AccountService.GetFundSdfbyFundCodeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetFundSdfbyFundCode(inValue)
            Return retVal.GetFundSdfbyFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundCalsavo(ByVal request As CalteNia.RS_AccountService.GetFundCalsavoRequest) As CalteNia.RS_AccountService.GetFundCalsavoResponse Implements CalteNia.RS_AccountService.IAccountService.GetFundCalsavo
            ' Reached directly when a request object is passed. The request has no filter fields,
            ' so this gives the same call the wrapper makes.
            Return MyBase.Channel.GetFundCalsavo(request)
        End Function
        
        ''' <summary>
        ''' No filter is sent, so the single-message size limit applies here as it does to
        ''' GetAccountCalsavoList.
        ''' </summary>
        Public Function GetFundCalsavo() As CalteNia.RS_AccountService.dsAccount.FundCalsavoDataTable
            Dim inValue As CalteNia.RS_AccountService.GetFundCalsavoRequest = New CalteNia.RS_AccountService.GetFundCalsavoRequest()
            Dim retVal As CalteNia.RS_AccountService.GetFundCalsavoResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetFundCalsavo(inValue)
            Return retVal.GetFundCalsavoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetFundCalsavoByCOID(ByVal request As CalteNia.RS_AccountService.GetFundCalsavoByCOIDRequest) As CalteNia.RS_AccountService.GetFundCalsavoByCOIDResponse Implements CalteNia.RS_AccountService.IAccountService.GetFundCalsavoByCOID
            ' Forwards the COID request unchanged.
            Return MyBase.Channel.GetFundCalsavoByCOID(request)
        End Function
        
        Public Function GetFundCalsavoByCOID(ByVal v_sCOID As String) As CalteNia.RS_AccountService.dsAccount.FundCalsavoDataTable
            Dim inValue As CalteNia.RS_AccountService.GetFundCalsavoByCOIDRequest = New CalteNia.RS_AccountService.GetFundCalsavoByCOIDRequest()
            ' Copies v_sCOID into the request's only field. An empty string is sent as an empty
            ' string and is not turned into Nothing.
            inValue.v_sCOID = v_sCOID
            Dim retVal As CalteNia.RS_AccountService.GetFundCalsavoByCOIDResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetFundCalsavoByCOID(inValue)
            Return retVal.GetFundCalsavoByCOIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetFundClassSdfbyFundClass(ByVal request As CalteNia.RS_AccountService.GetFundClassSdfbyFundClassRequest) As CalteNia.RS_AccountService.GetFundClassSdfbyFundClassResponse Implements CalteNia.RS_AccountService.IAccountService.GetFundClassSdfbyFundClass
            ' Forwards unchanged. The response holds the table in its single result field.
            Return MyBase.Channel.GetFundClassSdfbyFundClass(request)
        End Function
        
        Public Function GetFundClassSdfbyFundClass(ByVal v_sFundClass As String) As CalteNia.RS_AccountService.dsAccount.FundClassCalsavoDataTable
            ' FundClassCalsavoDataTable comes only from this lookup, and it is the type
            ' UpdateFundClass accepts.
            Dim inValue As CalteNia.RS_AccountService.GetFundClassSdfbyFundClassRequest = New CalteNia.RS_AccountService.GetFundClassSdfbyFundClassRequest()
            inValue.v_sFundClass = v_sFundClass
            Dim retVal As CalteNia.RS_AccountService.GetFundClassSdfbyFundClassResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetFundClassSdfbyFundClass(inValue)
            Return retVal.GetFundClassSdfbyFundClassResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetFundGrpSdfbyFundGrpCode(ByVal request As CalteNia.RS_AccountService.GetFundGrpSdfbyFundGrpCodeRequest) As CalteNia.RS_AccountService.GetFundGrpSdfbyFundGrpCodeResponse Implements CalteNia.RS_AccountService.IAccountService.GetFundGrpSdfbyFundGrpCode
            ' Forwards unchanged. Group rows and assignment rows use separate operations even
            ' though both are keyed by the group code.
            Return MyBase.Channel.GetFundGrpSdfbyFundGrpCode(request)
        End Function
        
        Public Function GetFundGrpSdfbyFundGrpCode(ByVal v_sFundGrpCode As String) As CalteNia.RS_AccountService.dsAccount.FundGrpCalsavoDataTable
            ' Returns group rows for a code. The same code selects assignments in
            ' GetFundGrpAssignSdfbyFundGrpCode, but the two tables are separate types, sent back
            ' through UpdateFundGrp and UpdateFundGrpAssign respectively.
            Dim inValue As CalteNia.RS_AccountService.GetFundGrpSdfbyFundGrpCodeRequest = New CalteNia.RS_AccountService.GetFundGrpSdfbyFundGrpCodeRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            Dim retVal As CalteNia.RS_AccountService.GetFundGrpSdfbyFundGrpCodeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetFundGrpSdfbyFundGrpCode(inValue)
            Return retVal.GetFundGrpSdfbyFundGrpCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetFundGrpAssignSdfbyFundGrpCode(ByVal request As CalteNia.RS_AccountService.GetFundGrpAssignSdfbyFundGrpCodeRequest) As CalteNia.RS_AccountService.GetFundGrpAssignSdfbyFundGrpCodeResponse Implements CalteNia.RS_AccountService.IAccountService.GetFundGrpAssignSdfbyFundGrpCode
            Return MyBase.Channel.GetFundGrpAssignSdfbyFundGrpCode(request)
        End Function
        
        Public Function GetFundGrpAssignSdfbyFundGrpCode(ByVal v_sFundGrpCode As String) As CalteNia.RS_AccountService.dsAccount.FundGrpAssignCalsavoDataTable
            ' The client keeps no record of the code passed here. A caller that later saves these
            ' rows must keep the code itself and pass it again to UpdateFundGrpAssign.
            Dim inValue As CalteNia.RS_AccountService.GetFundGrpAssignSdfbyFundGrpCodeRequest = New CalteNia.RS_AccountService.GetFundGrpAssignSdfbyFundGrpCodeRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            Dim retVal As CalteNia.RS_AccountService.GetFundGrpAssignSdfbyFundGrpCodeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetFundGrpAssignSdfbyFundGrpCode(inValue)
            Return retVal.GetFundGrpAssignSdfbyFundGrpCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetFundStructurebyFundStructure(ByVal request As CalteNia.RS_AccountService.GetFundStructurebyFundStructureRequest) As CalteNia.RS_AccountService.GetFundStructurebyFundStructureResponse Implements CalteNia.RS_AccountService.IAccountService.GetFundStructurebyFundStructure
            ' Forwards unchanged. The request carries only the structure code.
            Return MyBase.Channel.GetFundStructurebyFundStructure(request)
        End Function
        
        Public Function GetFundStructurebyFundStructure(ByVal v_sFundStructure As String) As CalteNia.RS_AccountService.dsAccount.FundStructureCalsavoDataTable
            ' FundStructureCalsavoDataTable is returned only by this lookup and accepted by
            ' UpdateFundStructure.
            Dim inValue As CalteNia.RS_AccountService.GetFundStructurebyFundStructureRequest = New CalteNia.RS_AccountService.GetFundStructurebyFundStructureRequest()
            inValue.v_sFundStructure = v_sFundStructure
            Dim retVal As CalteNia.RS_AccountService.GetFundStructurebyFundStructureResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetFundStructurebyFundStructure(inValue)
            Return retVal.GetFundStructurebyFundStructureResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetFundTypebyFundType(ByVal request As CalteNia.RS_AccountService.GetFundTypebyFundTypeRequest) As CalteNia.RS_AccountService.GetFundTypebyFundTypeResponse Implements CalteNia.RS_AccountService.IAccountService.GetFundTypebyFundType
            ' Forwards unchanged over the shared channel.
            Return MyBase.Channel.GetFundTypebyFundType(request)
        End Function
        
        Public Function GetFundTypebyFundType(ByVal v_sFundType As String) As CalteNia.RS_AccountService.dsAccount.FundTypeCalsavoDataTable
            ' FundTypeCalsavoDataTable is returned only here and accepted by UpdateFundType.
            Dim inValue As CalteNia.RS_AccountService.GetFundTypebyFundTypeRequest = New CalteNia.RS_AccountService.GetFundTypebyFundTypeRequest()
            inValue.v_sFundType = v_sFundType
            Dim retVal As CalteNia.RS_AccountService.GetFundTypebyFundTypeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetFundTypebyFundType(inValue)
            Return retVal.GetFundTypebyFundTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetFundCommCatbyFundComCat(ByVal request As CalteNia.RS_AccountService.GetFundCommCatbyFundComCatRequest) As CalteNia.RS_AccountService.GetFundCommCatbyFundComCatResponse Implements CalteNia.RS_AccountService.IAccountService.GetFundCommCatbyFundComCat
            ' Forwards unchanged. The operation, request field and table names differ slightly, so
            ' match them by type rather than by spelling.
            Return MyBase.Channel.GetFundCommCatbyFundComCat(request)
        End Function
        
        Public Function GetFundCommCatbyFundComCat(ByVal v_sFundComCat As String) As CalteNia.RS_AccountService.dsAccount.FundComCategoryCalsavoDataTable
            ' The result type FundComCategoryCalsavoDataTable is the one UpdateFundComCategory
            ' accepts.
            Dim inValue As CalteNia.RS_AccountService.GetFundCommCatbyFundComCatRequest = New CalteNia.RS_AccountService.GetFundCommCatbyFundComCatRequest()
            inValue.v_sFundComCat = v_sFundComCat
            Dim retVal As CalteNia.RS_AccountService.GetFundCommCatbyFundComCatResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetFundCommCatbyFundComCat(inValue)
            Return retVal.GetFundCommCatbyFundComCatResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetTrailerComTypebyType(ByVal request As CalteNia.RS_AccountService.GetTrailerComTypebyTypeRequest) As CalteNia.RS_AccountService.GetTrailerComTypebyTypeResponse Implements CalteNia.RS_AccountService.IAccountService.GetTrailerComTypebyType
            ' Forwards unchanged. The request holds the type code set by the wrapper.
            Return MyBase.Channel.GetTrailerComTypebyType(request)
        End Function
        
        Public Function GetTrailerComTypebyType(ByVal v_sTrailerComType As String) As CalteNia.RS_AccountService.dsAccount.TrailerComTypeCalsavoDataTable
            ' TrailerComTypeCalsavoDataTable is returned only here and accepted by
            ' UpdateTrailerComType.
            Dim inValue As CalteNia.RS_AccountService.GetTrailerComTypebyTypeRequest = New CalteNia.RS_AccountService.GetTrailerComTypebyTypeRequest()
            inValue.v_sTrailerComType = v_sTrailerComType
            Dim retVal As CalteNia.RS_AccountService.GetTrailerComTypebyTypeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetTrailerComTypebyType(inValue)
            Return retVal.GetTrailerComTypebyTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Getv_AccountbyFundHstbyHistoryDate(ByVal request As CalteNia.RS_AccountService.Getv_AccountbyFundHstbyHistoryDateRequest) As CalteNia.RS_AccountService.Getv_AccountbyFundHstbyHistoryDateResponse Implements CalteNia.RS_AccountService.IAccountService.Getv_AccountbyFundHstbyHistoryDate
            ' Called with a request object, the caller must set both dates on it. The wrapper
            ' below is the only place in this class that fills them.
            Return MyBase.Channel.Getv_AccountbyFundHstbyHistoryDate(request)
        End Function
        
        Public Function Getv_AccountbyFundHstbyHistoryDate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As CalteNia.RS_AccountService.dsAccount.v_AccountbyFundHstbyHistoryDateDataTable
            ' Both dates are copied as given, time of day included, and nothing checks that start
            ' comes before end. A Date never assigned in Visual Basic is Date.MinValue, and that
            ' value is sent as is. No update method here accepts
            ' v_AccountbyFundHstbyHistoryDateDataTable, so these rows are read-only from this
            ' client.
            Dim inValue As CalteNia.RS_AccountService.Getv_AccountbyFundHstbyHistoryDateRequest = New CalteNia.RS_AccountService.Getv_AccountbyFundHstbyHistoryDateRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As CalteNia.RS_AccountService.Getv_AccountbyFundHstbyHistoryDateResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).Getv_AccountbyFundHstbyHistoryDate(inValue)
            Return retVal.Getv_AccountbyFundHstbyHistoryDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Getv_AccountClient(ByVal request As CalteNia.RS_AccountService.Getv_AccountClientRequest) As CalteNia.RS_AccountService.Getv_AccountClientResponse Implements CalteNia.RS_AccountService.IAccountService.Getv_AccountClient
            ' Reached directly with a request object. Since the request has no fields, this
            ' matches what the wrapper sends.
            Return MyBase.Channel.Getv_AccountClient(request)
        End Function
        
        ''' <summary>
        ''' Parameterless. The whole result comes back in one response message, as with
        ''' GetAccountCalsavoList.
        ''' </summary>
        Public Function Getv_AccountClient() As CalteNia.RS_AccountService.dsAccount.v_AccountClientDataTable
            Dim inValue As CalteNia.RS_AccountService.Getv_AccountClientRequest = New CalteNia.RS_AccountService.Getv_AccountClientRequest()
            Dim retVal As CalteNia.RS_AccountService.Getv_AccountClientResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).Getv_AccountClient(inValue)
            ' No update method in this class accepts v_AccountClientDataTable, so the rows
            ' returned here cannot be saved through this client.
            Return retVal.Getv_AccountClientResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetClientbyClientCodeAutoEmail(ByVal request As CalteNia.RS_AccountService.GetClientbyClientCodeAutoEmailRequest) As CalteNia.RS_AccountService.GetClientbyClientCodeAutoEmailResponse Implements CalteNia.RS_AccountService.IAccountService.GetClientbyClientCodeAutoEmail
            ' Called with a request object, both v_sClientCode and v_iAutoEmail must be set by the
            ' caller. An unset Integer is sent as 0.
            Return MyBase.Channel.GetClientbyClientCodeAutoEmail(request)
        End Function
        
        Public Function GetClientbyClientCodeAutoEmail(ByVal v_sClientCode As String, ByVal v_iAutoEmail As Integer) As CalteNia.RS_AccountService.dsAccount.ClientCalsavoDataTable
            ' Fourth method that returns ClientCalsavoDataTable. It filters by client code plus an
            ' Integer auto-email value copied unchanged, so 0, 1 or any other number goes out as
            ' given.
            Dim inValue As CalteNia.RS_AccountService.GetClientbyClientCodeAutoEmailRequest = New CalteNia.RS_AccountService.GetClientbyClientCodeAutoEmailRequest()
            inValue.v_sClientCode = v_sClientCode
            inValue.v_iAutoEmail = v_iAutoEmail
            Dim retVal As CalteNia.RS_AccountService.GetClientbyClientCodeAutoEmailResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetClientbyClientCodeAutoEmail(inValue)
            Return retVal.GetClientbyClientCodeAutoEmailResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSwitchGroup(ByVal request As CalteNia.RS_AccountService.GetSwitchGroupRequest) As CalteNia.RS_AccountService.GetSwitchGroupResponse Implements CalteNia.RS_AccountService.IAccountService.GetSwitchGroup
            ' Reached directly with a request object. The request carries no filter, matching the
            ' wrapper below.
            Return MyBase.Channel.GetSwitchGroup(request)
        End Function
        
        Public Function GetSwitchGroup() As CalteNia.RS_AccountService.dsAccount.SwitchGroupCalsavoDataTable
            ' Sets no request fields, unlike GetSwitchGroupbyqSwitchGroup, which narrows to one
            ' group. Both return SwitchGroupCalsavoDataTable, so either result can go to
            ' UpdateSwitchGroupCalsavo.
            Dim inValue As CalteNia.RS_AccountService.GetSwitchGroupRequest = New CalteNia.RS_AccountService.GetSwitchGroupRequest()
            Dim retVal As CalteNia.RS_AccountService.GetSwitchGroupResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetSwitchGroup(inValue)
            Return retVal.GetSwitchGroupResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_GetSwitchGroupbyqSwitchGroup(ByVal request As CalteNia.RS_AccountService.GetSwitchGroupbyqSwitchGroupRequest) As CalteNia.RS_AccountService.GetSwitchGroupbyqSwitchGroupResponse Implements CalteNia.RS_AccountService.IAccountService.GetSwitchGroupbyqSwitchGroup
            ' Forwards the single-group request unchanged.
            Return MyBase.Channel.GetSwitchGroupbyqSwitchGroup(request)
        End Function
        
        ''' <summary>
        ''' Result type is the one UpdateSwitchGroupCalsavo accepts.
        ''' </summary>
        Public Function GetSwitchGroupbyqSwitchGroup(ByVal v_sqSwitchGroup As String) As CalteNia.RS_AccountService.dsAccount.SwitchGroupCalsavoDataTable
            Dim inValue As CalteNia.RS_AccountService.GetSwitchGroupbyqSwitchGroupRequest = New CalteNia.RS_AccountService.GetSwitchGroupbyqSwitchGroupRequest()
            inValue.v_sqSwitchGroup = v_sqSwitchGroup
            Dim retVal As CalteNia.RS_AccountService.GetSwitchGroupbyqSwitchGroupResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).GetSwitchGroupbyqSwitchGroup(inValue)
            Return retVal.GetSwitchGroupbyqSwitchGroupResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateClientView(ByVal request As CalteNia.RS_AccountService.UpdateClientViewRequest) As CalteNia.RS_AccountService.UpdateClientViewResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateClientView
            ' Forwards the update request. The response type exists even though it carries no data
            ' the wrapper reads, so the call still waits for the service to reply.
            Return MyBase.Channel.UpdateClientView(request)
        End Function
        
        Public Sub UpdateClientView(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.ClientViewDataTable)
            ' Pattern shared by every update wrapper below: wrap the table in a request, send it,
            ' and wait for the reply. Nothing here calls AcceptChanges, so the caller's rows keep
            ' their Added, Modified or Deleted states after a successful call, and sending the
            ' same table again sends those same rows again.
            Dim inValue As CalteNia.RS_AccountService.UpdateClientViewRequest = New CalteNia.RS_AccountService.UpdateClientViewRequest()
            inValue.v_DT = v_DT
            ' A service-side error reaches the caller as an exception from this line, because the
            ' call waits for the response message.
            Dim retVal As CalteNia.RS_AccountService.UpdateClientViewResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateClientView(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateAccountCalsavo(ByVal request As CalteNia.RS_AccountService.UpdateAccountCalsavoRequest) As CalteNia.RS_AccountService.UpdateAccountCalsavoResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateAccountCalsavo
            ' Forwards the account table request unchanged.
            Return MyBase.Channel.UpdateAccountCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole account table, row states included. Nothing here writes history; that is
        ''' the separate UpdateAccountCalsavoHst call.
        ''' </summary>
        Public Sub UpdateAccountCalsavo(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.AccountCalsavoDataTable)
            Dim inValue As CalteNia.RS_AccountService.UpdateAccountCalsavoRequest = New CalteNia.RS_AccountService.UpdateAccountCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateAccountCalsavoResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateAccountCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateAccountCalsavoHst(ByVal request As CalteNia.RS_AccountService.UpdateAccountCalsavoHstRequest) As CalteNia.RS_AccountService.UpdateAccountCalsavoHstResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateAccountCalsavoHst
            ' Forwards the history request unchanged. No lookup in this class returns
            ' AccountCalsavoHstDataTable, so callers must build that table themselves.
            Return MyBase.Channel.UpdateAccountCalsavoHst(request)
        End Function
        
        ''' <summary>
        ''' Each call is a separate request. Nothing in this class groups this call with
        ''' UpdateAccountCalsavo, so one can succeed while the other throws. The caller must handle that
        ''' case.
        ''' </summary>
        Public Sub UpdateAccountCalsavoHst(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.AccountCalsavoHstDataTable)
            Dim inValue As CalteNia.RS_AccountService.UpdateAccountCalsavoHstRequest = New CalteNia.RS_AccountService.UpdateAccountCalsavoHstRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateAccountCalsavoHstResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateAccountCalsavoHst(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateAccountBeneficial(ByVal request As CalteNia.RS_AccountService.UpdateAccountBeneficialRequest) As CalteNia.RS_AccountService.UpdateAccountBeneficialResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateAccountBeneficial
            ' Forwards unchanged over the shared channel.
            Return MyBase.Channel.UpdateAccountBeneficial(request)
        End Function
        
        Public Sub UpdateAccountBeneficial(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.AccountBeneficialCalsavoDataTable)
            ' Takes the table type returned by all three beneficial lookups, so rows from any of
            ' them can be sent back here.
            Dim inValue As CalteNia.RS_AccountService.UpdateAccountBeneficialRequest = New CalteNia.RS_AccountService.UpdateAccountBeneficialRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateAccountBeneficialResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateAccountBeneficial(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateAccountCat(ByVal request As CalteNia.RS_AccountService.UpdateAccountCatRequest) As CalteNia.RS_AccountService.UpdateAccountCatResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateAccountCat
            ' Forwards the category table unchanged.
            Return MyBase.Channel.UpdateAccountCat(request)
        End Function
        
        Public Sub UpdateAccountCat(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.AccountCATCalsavoDataTable)
            ' Counterpart of GetAccountCatbyAccountCat. The table is sent as passed, including
            ' when it has no rows.
            Dim inValue As CalteNia.RS_AccountService.UpdateAccountCatRequest = New CalteNia.RS_AccountService.UpdateAccountCatRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateAccountCatResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateAccountCat(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateBankAccountCalsavo(ByVal request As CalteNia.RS_AccountService.UpdateBankAccountCalsavoRequest) As CalteNia.RS_AccountService.UpdateBankAccountCalsavoResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateBankAccountCalsavo
            ' Forwards unchanged. The request holds only the table.
            Return MyBase.Channel.UpdateBankAccountCalsavo(request)
        End Function
        
        Public Sub UpdateBankAccountCalsavo(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.BankAccountCalsavoDataTable)
            ' The table goes out exactly as the caller holds it. Nothing here filters rows or
            ' drops unchanged ones first.
            Dim inValue As CalteNia.RS_AccountService.UpdateBankAccountCalsavoRequest = New CalteNia.RS_AccountService.UpdateBankAccountCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateBankAccountCalsavoResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateBankAccountCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateClientCalsavo(ByVal request As CalteNia.RS_AccountService.UpdateClientCalsavoRequest) As CalteNia.RS_AccountService.UpdateClientCalsavoResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateClientCalsavo
            ' Forwards the client table request unchanged.
            Return MyBase.Channel.UpdateClientCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the ClientCalsavoDataTable that the three client lookups return. A Nothing table is
        ''' passed to the service unchanged.
        ''' </summary>
        Public Sub UpdateClientCalsavo(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.ClientCalsavoDataTable)
            Dim inValue As CalteNia.RS_AccountService.UpdateClientCalsavoRequest = New CalteNia.RS_AccountService.UpdateClientCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateClientCalsavoResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateClientCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateJalraNexype(ByVal request As CalteNia.RS_AccountService.UpdateJalraNexypeRequest) As CalteNia.RS_AccountService.UpdateJalraNexypeResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateJalraNexype
            ' Forwards unchanged.
            Return MyBase.Channel.UpdateJalraNexype(request)
        End Function
        
        Public Sub UpdateJalraNexype(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.JalraNexypeDataTable)
            ' Counterpart of GetJalraNexypebyJalraNexype. Nothing is returned, so success shows
            ' only as the call returning without an exception.
            Dim inValue As CalteNia.RS_AccountService.UpdateJalraNexypeRequest = New CalteNia.RS_AccountService.UpdateJalraNexypeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateJalraNexypeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateJalraNexype(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateFundCalsavo(ByVal request As CalteNia.RS_AccountService.UpdateFundCalsavoRequest) As CalteNia.RS_AccountService.UpdateFundCalsavoResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateFundCalsavo
            ' Forwards the fund table request unchanged.
            Return MyBase.Channel.UpdateFundCalsavo(request)
        End Function
        
        Public Sub UpdateFundCalsavo(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.FundCalsavoDataTable)
            ' Accepts the FundCalsavoDataTable returned by any of the fund lookups, so rows
            ' fetched by code, by COID or as the full list all save through here.
            Dim inValue As CalteNia.RS_AccountService.UpdateFundCalsavoRequest = New CalteNia.RS_AccountService.UpdateFundCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateFundCalsavoResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateFundCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateFundType(ByVal request As CalteNia.RS_AccountService.UpdateFundTypeRequest) As CalteNia.RS_AccountService.UpdateFundTypeResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateFundType
            ' Forwards unchanged.
            Return MyBase.Channel.UpdateFundType(request)
        End Function
        
        Public Sub UpdateFundType(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.FundTypeCalsavoDataTable)
            ' Counterpart of GetFundTypebyFundType. The table is serialized into the request as
            ' is.
            Dim inValue As CalteNia.RS_AccountService.UpdateFundTypeRequest = New CalteNia.RS_AccountService.UpdateFundTypeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateFundTypeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateFundType(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateFundClass(ByVal request As CalteNia.RS_AccountService.UpdateFundClassRequest) As CalteNia.RS_AccountService.UpdateFundClassResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateFundClass
            ' Forwards unchanged.
            Return MyBase.Channel.UpdateFundClass(request)
        End Function
        
        Public Sub UpdateFundClass(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.FundClassCalsavoDataTable)
            ' Counterpart of GetFundClassSdfbyFundClass. It returns nothing, so any keys the
            ' service assigns to new rows do not come back to the caller's table.
            Dim inValue As CalteNia.RS_AccountService.UpdateFundClassRequest = New CalteNia.RS_AccountService.UpdateFundClassRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateFundClassResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateFundClass(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateFundGrp(ByVal request As CalteNia.RS_AccountService.UpdateFundGrpRequest) As CalteNia.RS_AccountService.UpdateFundGrpResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateFundGrp
            ' Forwards the group table unchanged.
            Return MyBase.Channel.UpdateFundGrp(request)
        End Function
        
        Public Sub UpdateFundGrp(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.FundGrpCalsavoDataTable)
            ' Saves group rows only. Assignment rows for the same group go through
            ' UpdateFundGrpAssign as a separate request, and nothing here groups the two calls.
            Dim inValue As CalteNia.RS_AccountService.UpdateFundGrpRequest = New CalteNia.RS_AccountService.UpdateFundGrpRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateFundGrpResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateFundGrp(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateFundGrpAssign(ByVal request As CalteNia.RS_AccountService.UpdateFundGrpAssignRequest) As CalteNia.RS_AccountService.UpdateFundGrpAssignResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateFundGrpAssign
            ' Called with a request object, the caller must set both v_DT and v_qFundGrpCode. An
            ' unset code is sent as Nothing.
            Return MyBase.Channel.UpdateFundGrpAssign(request)
        End Function
        
        Public Sub UpdateFundGrpAssign(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.FundGrpAssignCalsavoDataTable, ByVal v_qFundGrpCode As String)
            ' The group code travels in its own request field next to the table. Nothing here
            ' checks that it matches the codes in the rows, so a mismatch reaches the service
            ' unchanged.
            Dim inValue As CalteNia.RS_AccountService.UpdateFundGrpAssignRequest = New CalteNia.RS_AccountService.UpdateFundGrpAssignRequest()
            inValue.v_DT = v_DT
            inValue.v_qFundGrpCode = v_qFundGrpCode
            Dim retVal As CalteNia.RS_AccountService.UpdateFundGrpAssignResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateFundGrpAssign(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateFundComCategory(ByVal request As CalteNia.RS_AccountService.UpdateFundComCategoryRequest) As CalteNia.RS_AccountService.UpdateFundComCategoryResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateFundComCategory
            ' Forwards unchanged.
            Return MyBase.Channel.UpdateFundComCategory(request)
        End Function
        
        Public Sub UpdateFundComCategory(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.FundComCategoryCalsavoDataTable)
            ' Counterpart of GetFundCommCatbyFundComCat, which returns this same table type.
            Dim inValue As CalteNia.RS_AccountService.UpdateFundComCategoryRequest = New CalteNia.RS_AccountService.UpdateFundComCategoryRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateFundComCategoryResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateFundComCategory(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateFundStructure(ByVal request As CalteNia.RS_AccountService.UpdateFundStructureRequest) As CalteNia.RS_AccountService.UpdateFundStructureResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateFundStructure
            ' Forwards the structure table unchanged.
            Return MyBase.Channel.UpdateFundStructure(request)
        End Function
        
        Public Sub UpdateFundStructure(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.FundStructureCalsavoDataTable)
            ' Counterpart of GetFundStructurebyFundStructure. The whole table goes in one request
            ' message.
            Dim inValue As CalteNia.RS_AccountService.UpdateFundStructureRequest = New CalteNia.RS_AccountService.UpdateFundStructureRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateFundStructureResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateFundStructure(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateTrailerComType(ByVal request As CalteNia.RS_AccountService.UpdateTrailerComTypeRequest) As CalteNia.RS_AccountService.UpdateTrailerComTypeResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateTrailerComType
            ' Forwards unchanged.
            Return MyBase.Channel.UpdateTrailerComType(request)
        End Function
        
        Public Sub UpdateTrailerComType(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.TrailerComTypeCalsavoDataTable)
            ' Counterpart of GetTrailerComTypebyType. The table is sent as passed, and no result
            ' comes back.
            Dim inValue As CalteNia.RS_AccountService.UpdateTrailerComTypeRequest = New CalteNia.RS_AccountService.UpdateTrailerComTypeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateTrailerComTypeResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateTrailerComType(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_UpdateSwitchGroupCalsavo(ByVal request As CalteNia.RS_AccountService.UpdateSwitchGroupCalsavoRequest) As CalteNia.RS_AccountService.UpdateSwitchGroupCalsavoResponse Implements CalteNia.RS_AccountService.IAccountService.UpdateSwitchGroupCalsavo
            ' Forwards the switch group table unchanged.
            Return MyBase.Channel.UpdateSwitchGroupCalsavo(request)
        End Function
        
        Public Sub UpdateSwitchGroupCalsavo(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.SwitchGroupCalsavoDataTable)
            ' Takes the table from either switch group lookup, the full list or the single-group
            ' one.
            Dim inValue As CalteNia.RS_AccountService.UpdateSwitchGroupCalsavoRequest = New CalteNia.RS_AccountService.UpdateSwitchGroupCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.UpdateSwitchGroupCalsavoResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).UpdateSwitchGroupCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_EPF_LoadAccount(ByVal request As CalteNia.RS_AccountService.EPF_LoadAccountRequest) As CalteNia.RS_AccountService.EPF_LoadAccountResponse Implements CalteNia.RS_AccountService.IAccountService.EPF_LoadAccount
            ' Forwards the load request unchanged. The request holds only the user id.
            Return MyBase.Channel.EPF_LoadAccount(request)
        End Function
        
        Public Sub EPF_LoadAccount(ByVal userId As String)
            ' Sends only a user id and gets no data back. Any effect happens on the service side,
            ' and this client learns only whether the call completed without an exception.
            Dim inValue As CalteNia.RS_AccountService.EPF_LoadAccountRequest = New CalteNia.RS_AccountService.EPF_LoadAccountRequest()
            inValue.userId = userId
            Dim retVal As CalteNia.RS_AccountService.EPF_LoadAccountResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).EPF_LoadAccount(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_AccountCalsavoAttachments_Get(ByVal request As CalteNia.RS_AccountService.AccountCalsavoAttachments_GetRequest) As CalteNia.RS_AccountService.AccountCalsavoAttachments_GetResponse Implements CalteNia.RS_AccountService.IAccountService.AccountCalsavoAttachments_Get
            ' Forwards unchanged. Called directly, the request's qAccountCode must be filled by
            ' the caller.
            Return MyBase.Channel.AccountCalsavoAttachments_Get(request)
        End Function
        
        ''' <summary>
        ''' qAccountCode is sent unchecked. All attachment rows come back in one response message,
        ''' so the binding's receive limit applies. The result type is the one
        ''' AccountCalsavoAttachments_Update accepts.
        ''' </summary>
        Public Function AccountCalsavoAttachments_Get(ByVal qAccountCode As String) As CalteNia.RS_AccountService.dsAccount.AccountCalsavo_AttachmentsDataTable
            Dim inValue As CalteNia.RS_AccountService.AccountCalsavoAttachments_GetRequest = New CalteNia.RS_AccountService.AccountCalsavoAttachments_GetRequest()
            inValue.qAccountCode = qAccountCode
            Dim retVal As CalteNia.RS_AccountService.AccountCalsavoAttachments_GetResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).AccountCalsavoAttachments_Get(inValue)
            Return retVal.AccountCalsavoAttachments_GetResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AccountService_IAccountService_AccountCalsavoAttachments_Update(ByVal request As CalteNia.RS_AccountService.AccountCalsavoAttachments_UpdateRequest) As CalteNia.RS_AccountService.AccountCalsavoAttachments_UpdateResponse Implements CalteNia.RS_AccountService.IAccountService.AccountCalsavoAttachments_Update
            ' Forwards the attachments table request unchanged.
            Return MyBase.Channel.AccountCalsavoAttachments_Update(request)
        End Function
        
        Public Sub AccountCalsavoAttachments_Update(ByVal v_DT As CalteNia.RS_AccountService.dsAccount.AccountCalsavo_AttachmentsDataTable)
            ' Counterpart of AccountCalsavoAttachments_Get. The whole table, attachment rows
            ' included, is serialized into one request message, and the caller's rows keep their
            ' states afterward.
            Dim inValue As CalteNia.RS_AccountService.AccountCalsavoAttachments_UpdateRequest = New CalteNia.RS_AccountService.AccountCalsavoAttachments_UpdateRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_AccountService.AccountCalsavoAttachments_UpdateResponse = CType(Me,CalteNia.RS_AccountService.IAccountService).AccountCalsavoAttachments_Update(inValue)
        End Sub
    End Class
End Namespace
