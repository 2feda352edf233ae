Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization

' Wrapped request/response messages of the RS_ReportingService operations, filled and read by the
' client wrappers beside them.
Namespace RS_ReportingService

    ''' <summary>
    ''' Defines the wrapped SOAP message shapes for the RS_ReportingService operations. Each request
    ''' class holds an operation's parameters as ordered public body fields. Each response class
    ''' holds either one result field or nothing; most results are table types nested in dsAccount,
    ''' dsAgent or dsGeneralCALSAVO. Because IsWrapped is set, each body is one element named by
    ''' WrapperName in the shared namespace, with the members inside it in Order sequence. Wrapper
    ''' names, namespaces, field names and Order values together form the wire format the service
    ''' matches against. The classes keep no shared state and need no call order: a caller fills a
    ''' request's fields, sends it, and reads the result field of the matching response.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountbyAccountCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountbyAccountCodeRequest
        ''' <summary>
        ''' The field name becomes the child element name inside the wrapper, so renaming the field
        ''' changes the wire format. Under XmlSerializer formatting, IsNullable makes a Nothing
        ''' value go out as an element marked nil rather than being left out. The service therefore
        ''' receives an explicit null instead of a missing parameter.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAccountCode As String
    End Class

    ''' <summary>
    ''' Each response wrapper is named after its operation with Response added. The reply is matched
    ''' by this name and the shared namespace, so both must stay identical to what the service
    ''' emits.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountbyAccountCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountbyAccountCodeResponse
        ''' <summary>
        ''' The single result field is named after its operation with Result added and sits at Order
        ''' 0. Its table type is also returned by GetAccountCalsavoListResponse and sent by
        ''' UpdateAccountCalsavoRequest, so changing that type affects all three messages.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountbyAccountCodeResult As dsAccount.AccountCalsavoDataTable
    End Class

    ''' <summary>
    ''' A class with no members still produces the GetAccountCalsavoList wrapper element, left
    ''' empty; that is how a parameterless call is sent. Adding a field here would add a parameter
    ''' the service must accept.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountCalsavoList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountCalsavoListRequest
    End Class

    ''' <summary>
    ''' Nothing in the matching request narrows the result, so the rows returned depend only on the
    ''' service.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountCalsavoListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountCalsavoListResponse
        ''' <summary>
        ''' The result uses the same table type as the account-code lookup above, so one routine
        ''' that handles AccountCalsavoDataTable can read either result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountCalsavoListResult As dsAccount.AccountCalsavoDataTable
    End Class

    ''' <summary>
    ''' XML names are case-sensitive, so this long wrapper name must match the operation element
    ''' exactly, including its lowercase "by" and "orderby" segments.
    ''' </summary>
    <MessageContract(WrapperName:="GetClientViewbyAccountTop1orderbyServiceDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientViewbyAccountTop1orderbyServiceDateRequest
        ''' <summary>
        ''' v_sAccount is the only input. A Nothing value travels as a nil element rather than being
        ''' dropped.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAccount As String
    End Class

    <MessageContract(WrapperName:="GetClientViewbyAccountTop1orderbyServiceDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientViewbyAccountTop1orderbyServiceDateResponse
        ''' <summary>
        ''' The result table type is the one UpdateClientViewRequest sends, so a table fetched here
        ''' fits that request's field with no conversion.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetClientViewbyAccountTop1orderbyServiceDateResult As dsAccount.ClientViewDataTable
    End Class

    ''' <summary>
    ''' In this two-parameter request the wrapper holds v_sAccount and then v_sFund, in the sequence
    ''' set by their Order values.
    ''' </summary>
    <MessageContract(WrapperName:="GetTodayAccountbyFundHolding", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTodayAccountbyFundHoldingRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAccount As String
        ''' <summary>
        ''' Order 1 places v_sFund after v_sAccount. For example, account "A1" with fund Nothing is
        ''' sent as an A1 v_sAccount element followed by a nil v_sFund element. Swapping the two
        ''' Order values would reverse the elements on the wire.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public v_sFund As String
    End Class

    <MessageContract(WrapperName:="GetTodayAccountbyFundHoldingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTodayAccountbyFundHoldingResponse
        ''' <summary>
        ''' sp_AccountbyFundProcessDataTable is also the result type of
        ''' GetAccountByFundProcessResponse, so both operations return rows of one shape.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTodayAccountbyFundHoldingResult As dsAccount.sp_AccountbyFundProcessDataTable
    End Class

    ''' <summary>
    ''' This lookup takes two keys, which travel inside the GetAccountBeneficialbyAccountClient
    ''' wrapper at Order 0 and Order 1.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountBeneficialbyAccountClient", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountBeneficialbyAccountClientRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAccount As String
        ''' <summary>
        ''' v_sClient follows v_sAccount. Either one may be Nothing on its own, and it is then sent
        ''' as a nil element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public v_sClient As String
    End Class

    <MessageContract(WrapperName:="GetAccountBeneficialbyAccountClientResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountBeneficialbyAccountClientResponse
        ''' <summary>
        ''' AccountBeneficialCalsavoDataTable is shared with the flag-based lookup below and with
        ''' UpdateAccountBeneficialRequest, so its schema governs three messages.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountBeneficialbyAccountClientResult As dsAccount.AccountBeneficialCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAccountBeneficialbyAccountBeneficialFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountBeneficialbyAccountBeneficialFlagRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAccount As String
        ''' <summary>
        ''' v_bFlag is an Integer whatever its prefix suggests, and as a value type it has no
        ''' IsNullable. An unset field is therefore still sent as 0. Nothing here limits the value,
        ''' so any Integer, not only 0 or 1, reaches the service.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1)> Public v_bFlag As Integer
    End Class

    <MessageContract(WrapperName:="GetAccountBeneficialbyAccountBeneficialFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountBeneficialbyAccountBeneficialFlagResponse
        ''' <summary>
        ''' This result has the same table type as GetAccountBeneficialbyAccountClientResult, so one
        ''' caller routine can read either result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountBeneficialbyAccountBeneficialFlagResult As dsAccount.AccountBeneficialCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAccountCatbyAccountCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountCatbyAccountCatRequest
        ''' <summary>
        ''' v_sAccCat is the single lookup key, and its element name is exactly v_sAccCat.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAccCat As String
    End Class

    <MessageContract(WrapperName:="GetAccountCatbyAccountCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountCatbyAccountCatResponse
        ''' <summary>
        ''' AccountCATCalsavoDataTable keeps the uppercase CAT in its name. It is also the type that
        ''' UpdateAccountCatRequest sends back.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountCatbyAccountCatResult As dsAccount.AccountCATCalsavoDataTable
    End Class

    ''' <summary>
    ''' The wrapper GetBankAccountsdfbyBankAcc keeps its mixed casing. Wrapper matching is
    ''' case-sensitive, so the name must be copied exactly.
    ''' </summary>
    <MessageContract(WrapperName:="GetBankAccountsdfbyBankAcc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetBankAccountsdfbyBankAccRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sBank As String
    End Class

    <MessageContract(WrapperName:="GetBankAccountsdfbyBankAccResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetBankAccountsdfbyBankAccResponse
        ''' <summary>
        ''' BankAccountCalsavoDataTable pairs with UpdateBankAccountCalsavoRequest, so a table read
        ''' here can be edited and sent back.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetBankAccountsdfbyBankAccResult As dsAccount.BankAccountCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetClientSdfbyClientCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientSdfbyClientCodeRequest
        ''' <summary>
        ''' v_sCode is the client key. The element on the wire takes the field name, not the wrapper
        ''' or type name.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sCode As String
    End Class

    <MessageContract(WrapperName:="GetClientSdfbyClientCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientSdfbyClientCodeResponse
        ''' <summary>
        ''' ClientCalsavoDataTable is also the result of GetClientbyClientCodeAutoEmailResponse and
        ''' the input of UpdateClientCalsavoRequest, so three messages depend on its schema.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetClientSdfbyClientCodeResult As dsAccount.ClientCalsavoDataTable
    End Class

    ''' <summary>
    ''' JalraNexype is used as it stands in both the wrapper and the field name, because each name
    ''' is part of the contract.
    ''' </summary>
    <MessageContract(WrapperName:="GetJalraNexypebyJalraNexype", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetJalraNexypebyJalraNexypeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sJalraNexype As String
    End Class

    <MessageContract(WrapperName:="GetJalraNexypebyJalraNexypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetJalraNexypebyJalraNexypeResponse
        ''' <summary>
        ''' JalraNexypeDataTable is read here and written back through UpdateJalraNexypeRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetJalraNexypebyJalraNexypeResult As dsAccount.JalraNexypeDataTable
    End Class

    <MessageContract(WrapperName:="GetFundSdfbyFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundSdfbyFundCodeRequest
        ''' <summary>
        ''' v_sFund selects one fund. GetFundCalsavo below returns the same table type without any
        ''' key.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFund As String
    End Class

    <MessageContract(WrapperName:="GetFundSdfbyFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundSdfbyFundCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundSdfbyFundCodeResult As dsAccount.FundCalsavoDataTable
    End Class

    ''' <summary>
    ''' This is the parameterless counterpart of the fund-code lookup; the empty wrapper is the
    ''' whole request body.
    ''' </summary>
    <MessageContract(WrapperName:="GetFundCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCalsavoRequest
    End Class

    <MessageContract(WrapperName:="GetFundCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCalsavoResponse
        ''' <summary>
        ''' The result is the same FundCalsavoDataTable that the keyed lookup returns and
        ''' UpdateFundCalsavoRequest sends.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundCalsavoResult As dsAccount.FundCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetFundClassSdfbyFundClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundClassSdfbyFundClassRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundClass As String
    End Class

    <MessageContract(WrapperName:="GetFundClassSdfbyFundClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundClassSdfbyFundClassResponse
        ''' <summary>
        ''' FundClassCalsavoDataTable pairs with UpdateFundClassRequest for reading and writing
        ''' back.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundClassSdfbyFundClassResult As dsAccount.FundClassCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetFundStructurebyFundStructure", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundStructurebyFundStructureRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundStructure As String
    End Class

    <MessageContract(WrapperName:="GetFundStructurebyFundStructureResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundStructurebyFundStructureResponse
        ''' <summary>
        ''' FundStructureCalsavoDataTable is read here and sent back by UpdateFundStructureRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundStructurebyFundStructureResult As dsAccount.FundStructureCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetFundTypebyFundType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundTypebyFundTypeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundType As String
    End Class

    <MessageContract(WrapperName:="GetFundTypebyFundTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundTypebyFundTypeResponse
        ''' <summary>
        ''' FundTypeCalsavoDataTable pairs with UpdateFundTypeRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundTypebyFundTypeResult As dsAccount.FundTypeCalsavoDataTable
    End Class

    ''' <summary>
    ''' The wrapper spells the segment FundCommCat, while the field spells it FundComCat. Each
    ''' spelling is matched on its own, so each must stay as written.
    ''' </summary>
    <MessageContract(WrapperName:="GetFundCommCatbyFundComCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCommCatbyFundComCatRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundComCat As String
    End Class

    <MessageContract(WrapperName:="GetFundCommCatbyFundComCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCommCatbyFundComCatResponse
        ''' <summary>
        ''' FundComCategoryCalsavoDataTable is what UpdateFundComCategoryRequest sends back, even
        ''' though that update operation is named differently from this lookup.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundCommCatbyFundComCatResult As dsAccount.FundComCategoryCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetTrailerComTypebyType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTrailerComTypebyTypeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sTrailerComType As String
    End Class

    <MessageContract(WrapperName:="GetTrailerComTypebyTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTrailerComTypebyTypeResponse
        ''' <summary>
        ''' TrailerComTypeCalsavoDataTable pairs with UpdateTrailerComTypeRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTrailerComTypebyTypeResult As dsAccount.TrailerComTypeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="Getv_AccountbyFundHstbyHistoryDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Getv_AccountbyFundHstbyHistoryDateResponse
        ''' <summary>
        ''' v_AccountbyFundHstbyHistoryDateDataTable appears in no other message here, so changing
        ''' its schema affects only this operation.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public Getv_AccountbyFundHstbyHistoryDateResult As dsAccount.v_AccountbyFundHstbyHistoryDateDataTable
    End Class

    ''' <summary>
    ''' Empty request for a parameterless read; the wrapper element alone makes up the body.
    ''' </summary>
    <MessageContract(WrapperName:="Getv_AccountClient", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Getv_AccountClientRequest
    End Class

    <MessageContract(WrapperName:="Getv_AccountClientResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Getv_AccountClientResponse
        ''' <summary>
        ''' v_AccountClientDataTable appears only in this result, and no update message here takes
        ''' it, so this namespace only ever reads it.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public Getv_AccountClientResult As dsAccount.v_AccountClientDataTable
    End Class

    <MessageContract(WrapperName:="GetClientbyClientCodeAutoEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientbyClientCodeAutoEmailResponse
        ''' <summary>
        ''' The result has the ClientCalsavoDataTable shape, the same one that
        ''' GetClientSdfbyClientCode returns, so both can feed the same display or update code.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetClientbyClientCodeAutoEmailResult As dsAccount.ClientCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateClientView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateClientViewRequest
        ''' <summary>
        ''' v_DT carries the whole table to be stored. A Nothing table is sent as a nil element, so
        ''' the service receives an explicit null instead of a missing parameter.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.ClientViewDataTable
    End Class

    ''' <summary>
    ''' The response class is empty, so the reply holds only the UpdateClientViewResponse wrapper.
    ''' The call returns no value, and the reply's arrival is its only completion signal.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateClientViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateClientViewResponse
    End Class

    <MessageContract(WrapperName:="UpdateAccountCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountCalsavoRequest
        ''' <summary>
        ''' The table type is the one returned by GetAccountbyAccountCode and GetAccountCalsavoList,
        ''' so their results fit this field directly.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.AccountCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAccountCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateAccountBeneficial", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountBeneficialRequest
        ''' <summary>
        ''' This field takes the same table type that both beneficial lookups return.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.AccountBeneficialCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAccountBeneficialResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountBeneficialResponse
    End Class

    <MessageContract(WrapperName:="UpdateAccountCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountCatRequest
        ''' <summary>
        ''' AccountCATCalsavoDataTable, as returned by GetAccountCatbyAccountCat.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.AccountCATCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAccountCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountCatResponse
    End Class

    <MessageContract(WrapperName:="UpdateBankAccountCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateBankAccountCalsavoRequest
        ''' <summary>
        ''' The type matches the GetBankAccountsdfbyBankAcc result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.BankAccountCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateBankAccountCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateBankAccountCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateClientCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateClientCalsavoRequest
        ''' <summary>
        ''' The type matches the results of GetClientSdfbyClientCode and
        ''' GetClientbyClientCodeAutoEmail.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.ClientCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateClientCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateClientCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateJalraNexype", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateJalraNexypeRequest
        ''' <summary>
        ''' JalraNexypeDataTable, as returned by the matching lookup.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.JalraNexypeDataTable
    End Class

    <MessageContract(WrapperName:="UpdateJalraNexypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateJalraNexypeResponse
    End Class

    <MessageContract(WrapperName:="UpdateFundCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundCalsavoRequest
        ''' <summary>
        ''' The type matches both GetFundSdfbyFundCode and GetFundCalsavo.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.FundCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateFundCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateFundType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundTypeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.FundTypeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateFundTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundTypeResponse
    End Class

    <MessageContract(WrapperName:="UpdateFundClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundClassRequest
        ''' <summary>
        ''' FundClassCalsavoDataTable, the result type of GetFundClassSdfbyFundClass.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.FundClassCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateFundClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundClassResponse
    End Class

    <MessageContract(WrapperName:="UpdateFundComCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundComCategoryRequest
        ''' <summary>
        ''' The type matches GetFundCommCatbyFundComCatResult, although the operation names differ.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.FundComCategoryCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateFundComCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundComCategoryResponse
    End Class

    <MessageContract(WrapperName:="UpdateFundStructure", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundStructureRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.FundStructureCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateFundStructureResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundStructureResponse
    End Class

    <MessageContract(WrapperName:="UpdateTrailerComType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTrailerComTypeRequest
        ''' <summary>
        ''' TrailerComTypeCalsavoDataTable, as returned by GetTrailerComTypebyType.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.TrailerComTypeCalsavoDataTable
    End Class

    ''' <summary>
    ''' Like the other update replies, this one is an empty wrapper with no result field.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateTrailerComTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTrailerComTypeResponse
    End Class

    <MessageContract(WrapperName:="GetAgentbyAgentCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentbyAgentCodeRequest
        ''' <summary>
        ''' From here on, result and update types come from dsAgent, so agent schema changes do not
        ''' touch the dsAccount messages above.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentCode As String
    End Class

    <MessageContract(WrapperName:="GetAgentbyAgentCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentbyAgentCodeResponse
        ''' <summary>
        ''' AgentCalsavoDataTable is also the field type of UpdateAgentCalsavoRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentbyAgentCodeResult As dsAgent.AgentCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentRankingDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentRankingDetailsRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgent As String
    End Class

    <MessageContract(WrapperName:="GetAgentRankingDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentRankingDetailsResponse
        ''' <summary>
        ''' AgentRankingDetailsDataTable appears only in this result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentRankingDetailsResult As dsAgent.AgentRankingDetailsDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentComCategorybyAgentComCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentComCategorybyAgentComCatRequest
        ''' <summary>
        ''' v_sAgentComCat keys the lookup. The deletion request below names its key v_sAgentComm,
        ''' and each name stays as written.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentComCat As String
    End Class

    <MessageContract(WrapperName:="GetAgentComCategorybyAgentComCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentComCategorybyAgentComCatResponse
        ''' <summary>
        ''' AgentComCategoryCalsavoDataTable is shared with UpdateAgentCommCatRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentComCategorybyAgentComCatResult As dsAgent.AgentComCategoryCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentTypebyAgentType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentTypebyAgentTypeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentType As String
    End Class

    <MessageContract(WrapperName:="GetAgentTypebyAgentTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentTypebyAgentTypeResponse
        ''' <summary>
        ''' AgentTypeCalsavoDataTable pairs with UpdateAgentTypeCalsavoRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentTypebyAgentTypeResult As dsAgent.AgentTypeCalsavoDataTable
    End Class

    ''' <summary>
    ''' In this four-member request, v_sFundCat, v_sAgentCat, v_sPlan and v_iRank sit inside the
    ''' wrapper in Order 0 to 3.
    ''' </summary>
    <MessageContract(WrapperName:="GetCommChartbyComCatRank", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCommChartbyComCatRankRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundCat As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public v_sAgentCat As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2), XmlElement(IsNullable:=true)> Public v_sPlan As String
        ''' <summary>
        ''' v_iRank is an Integer without IsNullable, so it is always sent, and a caller that never
        ''' sets it sends rank 0. For example, fund category "F", agent category Nothing, plan "P"
        ''' and rank 2 produce a body holding F, a nil element, P and 2, in that order.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=3)> Public v_iRank As Integer
    End Class

    <MessageContract(WrapperName:="GetCommChartbyComCatRankResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCommChartbyComCatRankResponse
        ''' <summary>
        ''' CommChartCalsavoDataTable is shared with UpdateCommChartRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCommChartbyComCatRankResult As dsAgent.CommChartCalsavoDataTable
    End Class

    ''' <summary>
    ''' The wrapper and result names use the Ralationship spelling, while the table type and
    ''' UpdateCommRelationshiop spell the word in other ways. Each name is matched separately and
    ''' must stay as written.
    ''' </summary>
    <MessageContract(WrapperName:="GetCommRalationshipbyMstSubRankAgentComResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCommRalationshipbyMstSubRankAgentComResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCommRalationshipbyMstSubRankAgentComResult As dsAgent.CommRelationshipCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentAccountHistResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentAccountHistResponse
        ''' <summary>
        ''' v_AgentAccountHstDataTable is used by no other message here.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentAccountHistResult As dsAgent.v_AgentAccountHstDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentOverrideHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentOverrideHstResponse
        ''' <summary>
        ''' v_AgentOverrideHistoryDataTable appears only in this result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentOverrideHstResult As dsAgent.v_AgentOverrideHistoryDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentCalsavoRequest
        ''' <summary>
        ''' This field takes the same table type as GetAgentbyAgentCodeResult.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentCalsavoResponse
    End Class

    ''' <summary>
    ''' The reply holds only an empty wrapper, so the caller receives no value from this operation.
    ''' </summary>
    <MessageContract(WrapperName:="AddAgentMstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AddAgentMstResponse
    End Class

    <MessageContract(WrapperName:="AgentPromoteDemoteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AgentPromoteDemoteResponse
        ''' <summary>
        ''' The Boolean result has no IsNullable and is always present, so False is an explicit
        ''' reply value rather than a missing one. The message alone does not say why a False came
        ''' back.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public AgentPromoteDemoteResult As Boolean
    End Class

    <MessageContract(WrapperName:="DeleteAgentSdfbyAgentCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DeleteAgentSdfbyAgentCodeRequest
        ''' <summary>
        ''' The deletion is keyed by one agent code string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgent As String
    End Class

    ''' <summary>
    ''' The reply is an empty wrapper, so the caller gets no count of removed rows.
    ''' </summary>
    <MessageContract(WrapperName:="DeleteAgentSdfbyAgentCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DeleteAgentSdfbyAgentCodeResponse
    End Class

    <MessageContract(WrapperName:="DeleteAgentCommCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DeleteAgentCommCategoryRequest
        ''' <summary>
        ''' v_sAgentComm keys the deletion; its element name differs from the v_sAgentComCat used by
        ''' the lookup.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentComm As String
    End Class

    <MessageContract(WrapperName:="DeleteAgentCommCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DeleteAgentCommCategoryResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentCommCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentCommCatRequest
        ''' <summary>
        ''' This field takes the table type that GetAgentComCategorybyAgentComCat returns.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentComCategoryCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentCommCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentCommCatResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentTypeCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentTypeCalsavoRequest
        ''' <summary>
        ''' AgentTypeCalsavoDataTable, as returned by GetAgentTypebyAgentType.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentTypeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentTypeCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentTypeCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateCommChart", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCommChartRequest
        ''' <summary>
        ''' The type matches GetCommChartbyComCatRankResult.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.CommChartCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCommChartResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCommChartResponse
    End Class

    <MessageContract(WrapperName:="UpdateCommRelationshiop", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCommRelationshiopRequest
        ''' <summary>
        ''' The type matches GetCommRalationshipbyMstSubRankAgentComResult.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.CommRelationshipCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCommRelationshiopResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCommRelationshiopResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentGroupCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentGroupCalsavoRequest
        ''' <summary>
        ''' The type matches the result of GetAgentGroupByAgentGrpCode.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentGroupCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentGroupCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentGroupCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentFundTrailerCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentFundTrailerCalsavoRequest
        ''' <summary>
        ''' AgentFundTrailerCalsavoDataTable is also returned by both fund-trailer lookups below.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentFundTrailerCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentFundTrailerCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentFundTrailerCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentGroupAssignCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentGroupAssignCalsavoRequest
        ''' <summary>
        ''' AgentGroupAssignCalsavoDataTable is returned by three lookups below, so four messages
        ''' depend on its schema.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentGroupAssignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentGroupAssignCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentGroupAssignCalsavoResponse
    End Class

    <MessageContract(WrapperName:="GetAgentGroupByAgentGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupByAgentGrpCodeRequest
        ''' <summary>
        ''' v_sAgentGroupCode is the field name used by three group-code requests, and each one
        ''' still sits inside its own wrapper.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentGroupCode As String
    End Class

    <MessageContract(WrapperName:="GetAgentGroupByAgentGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupByAgentGrpCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentGroupByAgentGrpCodeResult As dsAgent.AgentGroupCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetFundTrailerByAgentGrpCodeNFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundTrailerByAgentGrpCodeNFundCodeResponse
        ''' <summary>
        ''' This result shares its table type with GetFundTrailerByAgentGrpCodeResult, so both
        ''' lookups can be handled alike.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundTrailerByAgentGrpCodeNFundCodeResult As dsAgent.AgentFundTrailerCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetFundTrailerByAgentGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundTrailerByAgentGrpCodeRequest
        ''' <summary>
        ''' A single group code keys this lookup, giving a wider selection than the two-key variant
        ''' above.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentGroupCode As String
    End Class

    <MessageContract(WrapperName:="GetFundTrailerByAgentGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundTrailerByAgentGrpCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundTrailerByAgentGrpCodeResult As dsAgent.AgentFundTrailerCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentGroupAssignByAgentGrpCodeNAgentCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupAssignByAgentGrpCodeNAgentCodeResponse
        ''' <summary>
        ''' This is one of three lookups returning AgentGroupAssignCalsavoDataTable; they are keyed
        ''' by group with agent, by agent, and by group.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentGroupAssignByAgentGrpCodeNAgentCodeResult As dsAgent.AgentGroupAssignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentGroupAssignByAgentCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupAssignByAgentCodeRequest
        ''' <summary>
        ''' v_sAgentCode is the same field name used by GetAgentbyAgentCodeRequest, but it sits
        ''' inside a different wrapper.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentCode As String
    End Class

    <MessageContract(WrapperName:="GetAgentGroupAssignByAgentCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupAssignByAgentCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentGroupAssignByAgentCodeResult As dsAgent.AgentGroupAssignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentGroupAssignByAgentGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupAssignByAgentGrpCodeRequest
        ''' <summary>
        ''' Same field name as in the other group-code requests.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentGroupCode As String
    End Class

    <MessageContract(WrapperName:="GetAgentGroupAssignByAgentGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupAssignByAgentGrpCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentGroupAssignByAgentGrpCodeResult As dsAgent.AgentGroupAssignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetCounterPartybyCPCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCounterPartybyCPCodeRequest
        ''' <summary>
        ''' The field name starts with an uppercase V, and XML is case-sensitive, so the element
        ''' must be V_sCPCode exactly.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public V_sCPCode As String
    End Class

    <MessageContract(WrapperName:="GetCounterPartybyCPCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCounterPartybyCPCodeResponse
        ''' <summary>
        ''' From here on, types come from dsGeneralCALSAVO. The counterparty table pairs with
        ''' UpdateCounterPartyRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCounterPartybyCPCodeResult As dsGeneralCALSAVO.CounterPartyCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCounterParty", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCounterPartyRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.CounterPartyCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCounterPartyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCounterPartyResponse
    End Class

    <MessageContract(WrapperName:="GetCurrencyByCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCurrencyByCodeRequest
        ''' <summary>
        ''' v_sCurr is the single currency key.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sCurr As String
    End Class

    <MessageContract(WrapperName:="GetCurrencyByCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCurrencyByCodeResponse
        ''' <summary>
        ''' CurrencyCalsavoDataTable is also the field type of UpdateCurrencyRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCurrencyByCodeResult As dsGeneralCALSAVO.CurrencyCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCurrencyRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.CurrencyCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCurrencyResponse
    End Class

    <MessageContract(WrapperName:="GetBenchmarkbyBenchmark", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetBenchmarkbyBenchmarkRequest
        ''' <summary>
        ''' v_sBenchmark keys the lookup.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sBenchmark As String
    End Class

    <MessageContract(WrapperName:="GetBenchmarkbyBenchmarkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetBenchmarkbyBenchmarkResponse
        ''' <summary>
        ''' BenchMarkCalsavoDataTable keeps its mixed casing and pairs with UpdateBenchmarkRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetBenchmarkbyBenchmarkResult As dsGeneralCALSAVO.BenchMarkCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateBenchmark", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateBenchmarkRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.BenchMarkCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateBenchmarkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateBenchmarkResponse
    End Class

    <MessageContract(WrapperName:="GetCampaignSdfbyCampaignCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCampaignSdfbyCampaignCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sCampaignCode As String
    End Class

    <MessageContract(WrapperName:="GetCampaignSdfbyCampaignCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCampaignSdfbyCampaignCodeResponse
        ''' <summary>
        ''' CampaignCalsavoDataTable pairs with UpdateCampaignCalsavoRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCampaignSdfbyCampaignCodeResult As dsGeneralCALSAVO.CampaignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCampaignCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCampaignCalsavoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.CampaignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCampaignCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCampaignCalsavoResponse
    End Class

    <MessageContract(WrapperName:="GetChargeCodeSdfbyChargeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetChargeCodeSdfbyChargeCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sChargeCode As String
    End Class

    <MessageContract(WrapperName:="GetChargeCodeSdfbyChargeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetChargeCodeSdfbyChargeCodeResponse
        ''' <summary>
        ''' ChargeCodeCalsavoDataTable pairs with UpdateChargeCodeRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetChargeCodeSdfbyChargeCodeResult As dsGeneralCALSAVO.ChargeCodeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateChargeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateChargeCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.ChargeCodeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateChargeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateChargeCodeResponse
    End Class

    <MessageContract(WrapperName:="GetPlanSdfbyPlanCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPlanSdfbyPlanCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sPlan As String
    End Class

    <MessageContract(WrapperName:="GetPlanSdfbyPlanCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPlanSdfbyPlanCodeResponse
        ''' <summary>
        ''' PlanCalsavoDataTable pairs with UpdatePlanCalsavoRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetPlanSdfbyPlanCodeResult As dsGeneralCALSAVO.PlanCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdatePlanCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatePlanCalsavoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.PlanCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdatePlanCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatePlanCalsavoResponse
    End Class

    <MessageContract(WrapperName:="GetRunningNoPrefbyPrefix", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRunningNoPrefbyPrefixRequest
        ''' <summary>
        ''' v_sPrefix selects the entry by its prefix string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sPrefix As String
    End Class

    <MessageContract(WrapperName:="GetRunningNoPrefbyPrefixResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRunningNoPrefbyPrefixResponse
        ''' <summary>
        ''' aaAAARunningNoPrefCalsavoDataTable is read here and written back by
        ''' UpdateRunningNoPrefbyPrefixRequest; the name is used as it stands.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetRunningNoPrefbyPrefixResult As dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable
    End Class

    ''' <summary>
    ''' The wrapper name ends in byPrefix, but the body carries a whole table and no separate prefix
    ''' field.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateRunningNoPrefbyPrefix", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRunningNoPrefbyPrefixRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateRunningNoPrefbyPrefixResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRunningNoPrefbyPrefixResponse
    End Class

    <MessageContract(WrapperName:="GetUnitOrderChargesDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitOrderChargesDetailsResponse
        ''' <summary>
        ''' This is a plain System.Data.DataTable rather than a typed table, so no column set is
        ''' fixed at compile time and columns must be looked up by name at run time.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitOrderChargesDetailsResult As System.Data.DataTable
    End Class

    <MessageContract(WrapperName:="GetReportTreeView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportTreeViewRequest
        ''' <summary>
        ''' v_sRepGrp keys the tree-view lookup.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRepGrp As String
    End Class

    <MessageContract(WrapperName:="GetReportTreeViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportTreeViewResponse
        ''' <summary>
        ''' ReportWizardCalsavoDataTable is returned by four lookups and sent by
        ''' UpdateReportWizardCalsavoRequest, so five messages depend on its schema.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetReportTreeViewResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    ''' <summary>
    ''' This parameterless request sends just the empty GetReportList wrapper.
    ''' </summary>
    <MessageContract(WrapperName:="GetReportList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportListRequest
    End Class

    <MessageContract(WrapperName:="GetReportListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportListResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetReportListResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetReportWizardbyRepGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportWizardbyRepGrpRequest
        ''' <summary>
        ''' Uses the same field name as the tree-view request, inside its own wrapper.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRepGrp As String
    End Class

    <MessageContract(WrapperName:="GetReportWizardbyRepGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportWizardbyRepGrpResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetReportWizardbyRepGrpResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetReportWizardbyRepID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportWizardbyRepIDRequest
        ''' <summary>
        ''' v_sRepID is a String, so an ID of any form passes through unchecked here.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRepID As String
    End Class

    <MessageContract(WrapperName:="GetReportWizardbyRepIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportWizardbyRepIDResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetReportWizardbyRepIDResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateReportWizardCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateReportWizardCalsavoRequest
        ''' <summary>
        ''' Unlike the v_DT fields elsewhere, this field and its element are named dt. Renaming it
        ''' to match the others would change the wire format.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public dt As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateReportWizardCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateReportWizardCalsavoResponse
    End Class

    ''' <summary>
    ''' This parameterless read returns the full setting table.
    ''' </summary>
    <MessageContract(WrapperName:="GetEmailSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingRequest
    End Class

    <MessageContract(WrapperName:="GetEmailSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingResponse
        ''' <summary>
        ''' _EmailSettingDataTable keeps its leading underscore. It is shared by both setting
        ''' lookups and UpdateEmailSettingRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetEmailSettingResult As dsGeneralCALSAVO._EmailSettingDataTable
    End Class

    <MessageContract(WrapperName:="GetEmailSettingbyID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingbyIDRequest
        ''' <summary>
        ''' v_sSettID is a String key for a single setting entry.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sSettID As String
    End Class

    <MessageContract(WrapperName:="GetEmailSettingbyIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingbyIDResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetEmailSettingbyIDResult As dsGeneralCALSAVO._EmailSettingDataTable
    End Class

    <MessageContract(WrapperName:="UpdateEmailSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateEmailSettingRequest
        ''' <summary>
        ''' This field takes the table type that both setting lookups return.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO._EmailSettingDataTable
    End Class

    <MessageContract(WrapperName:="UpdateEmailSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateEmailSettingResponse
    End Class

    ''' <summary>
    ''' The reply is an empty wrapper, so the caller receives no value back.
    ''' </summary>
    <MessageContract(WrapperName:="SendMailWithAttachmentsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class SendMailWithAttachmentsResponse
    End Class

    <MessageContract(WrapperName:="GetActiveCampaignCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetActiveCampaignCodeResponse
        ''' <summary>
        ''' The String result has IsNullable set, so a nil element reads back as Nothing and callers
        ''' must allow for that.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetActiveCampaignCodeResult As String
    End Class

    ''' <summary>
    ''' The reply is an empty wrapper with no count or status.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateOrderStatusbyIDArrayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateOrderStatusbyIDArrayResponse
    End Class

    ''' <summary>
    ''' Same empty reply shape as the order-status update above.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateSwitchpadStatusbyIDArrayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateSwitchpadStatusbyIDArrayResponse
    End Class

    <MessageContract(WrapperName:="GenerateIncomeDistribution", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GenerateIncomeDistributionRequest
        ''' <summary>
        ''' v_sEventID is the only input. It is a String, so its format is not enforced here.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sEventID As String
    End Class

    ''' <summary>
    ''' The reply is an empty wrapper with no result value.
    ''' </summary>
    <MessageContract(WrapperName:="GenerateIncomeDistributionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GenerateIncomeDistributionResponse
    End Class

    ''' <summary>
    ''' The reply is an empty wrapper; any change the operation makes is not reported in the
    ''' message.
    ''' </summary>
    <MessageContract(WrapperName:="ReverseUnitTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class ReverseUnitTrnResponse
    End Class

    ''' <summary>
    ''' The reply is an empty wrapper. Its table result is read through
    ''' GetAccountByFundProcessResponse instead.
    ''' </summary>
    <MessageContract(WrapperName:="AccountByFundProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AccountByFundProcessResponse
    End Class

    <MessageContract(WrapperName:="AgentAccountProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AgentAccountProcessResponse
    End Class

    ''' <summary>
    ''' Empty reply, like the other process-style operations.
    ''' </summary>
    <MessageContract(WrapperName:="AgentAUMProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AgentAUMProcessResponse
    End Class

    <MessageContract(WrapperName:="MonthEndRecalcResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class MonthEndRecalcResponse
    End Class

    ''' <summary>
    ''' Empty reply with no status value, unlike AgentTerminationProcessResponse below, which
    ''' carries a Boolean.
    ''' </summary>
    <MessageContract(WrapperName:="SODEODProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class SODEODProcessResponse
    End Class

    <MessageContract(WrapperName:="GetAccountByFundProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountByFundProcessResponse
        ''' <summary>
        ''' The result has the same type as GetTodayAccountbyFundHoldingResult.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountByFundProcessResult As dsAccount.sp_AccountbyFundProcessDataTable
    End Class

    <MessageContract(WrapperName:="AgentTerminationProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AgentTerminationProcessRequest
        ''' <summary>
        ''' v_sAgent names the agent for this operation.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgent As String
    End Class

    <MessageContract(WrapperName:="AgentTerminationProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AgentTerminationProcessResponse
        ''' <summary>
        ''' The Boolean result has no IsNullable, so the reply always carries an explicit True or
        ''' False.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public AgentTerminationProcessResult As Boolean
    End Class

End Namespace
