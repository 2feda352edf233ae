Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization

' Wrapped request/response messages of the RS_AccountService operations, filled and read by the
' client wrappers beside them.
Namespace RS_AccountService

    ''' <summary>
    ''' The wrapper name and namespace must equal the server operation's element name and namespace,
    ''' or the body will not match. IsWrapped puts the body members inside this single element.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountbyAccountCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountbyAccountCodeRequest
        ''' <summary>
        ''' The field name is the XML element name on the wire, so renaming it breaks the match with
        ''' the server parameter. IsNullable sends Nothing as a nil element instead of leaving it
        ''' out.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAccountCode As String
    End Class

    ''' <summary>
    ''' Response wrappers follow the pattern of operation name plus Response, and their single
    ''' member is operation name plus Result. For example, GetAccountbyAccountCodeResponse holds
    ''' GetAccountbyAccountCodeResult.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountbyAccountCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountbyAccountCodeResponse
        ''' <summary>
        ''' This is a typed DataTable from dsAccount. A nil element comes back as Nothing, so
        ''' readers of this field should check it before using its rows.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountbyAccountCodeResult As dsAccount.AccountCalsavoDataTable
    End Class

    ''' <summary>
    ''' Has the same request shape as GetAccountbyAccountCode, but the key sent is
    ''' v_sOriAccountCode. Both lookups fill the same table type from different keys.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountbyOriAccountCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountbyOriAccountCodeRequest
        ''' <summary>
        ''' Order 0 is the only body position. Any added member needs its own Order so the element
        ''' sequence stays fixed.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sOriAccountCode As String
    End Class

    <MessageContract(WrapperName:="GetAccountbyOriAccountCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountbyOriAccountCodeResponse
        ''' <summary>
        ''' Shares AccountCalsavoDataTable with the account-code lookup, the list call and
        ''' UpdateAccountCalsavo, so a change to that table type touches all four operations.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountbyOriAccountCodeResult As dsAccount.AccountCalsavoDataTable
    End Class

    ''' <summary>
    ''' Has no members: the list request goes out as an empty wrapper element.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountCalsavoList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountCalsavoListRequest
    End Class

    <MessageContract(WrapperName:="GetAccountCalsavoListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountCalsavoListResponse
        ''' <summary>
        ''' The whole list arrives in one table inside one message, so the binding's message size
        ''' limits apply to all of its rows together.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountCalsavoListResult As dsAccount.AccountCalsavoDataTable
    End Class

    ''' <summary>
    ''' The request carries only the account key, with no row count or sort field in the body.
    ''' </summary>
    <MessageContract(WrapperName:="GetClientViewbyAccountTop1orderbyServiceDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientViewbyAccountTop1orderbyServiceDateRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAccount As String
    End Class

    <MessageContract(WrapperName:="GetClientViewbyAccountTop1orderbyServiceDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientViewbyAccountTop1orderbyServiceDateResponse
        ''' <summary>
        ''' ClientViewDataTable is also the payload of UpdateClientView, so rows read here can be
        ''' edited and sent back through that request.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetClientViewbyAccountTop1orderbyServiceDateResult As dsAccount.ClientViewDataTable
    End Class

    ''' <summary>
    ''' The result type sp_AccountbyFundProcessDataTable appears in no other message in this file.
    ''' </summary>
    <MessageContract(WrapperName:="GetTodayAccountbyFundHoldingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTodayAccountbyFundHoldingResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTodayAccountbyFundHoldingResult As dsAccount.sp_AccountbyFundProcessDataTable
    End Class

    ''' <summary>
    ''' Each of the three beneficial responses returns AccountBeneficialCalsavoDataTable, the same
    ''' type UpdateAccountBeneficial sends. They differ only in wrapper and result element names.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountBeneficialbyAccountClientResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountBeneficialbyAccountClientResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountBeneficialbyAccountClientResult As dsAccount.AccountBeneficialCalsavoDataTable
    End Class

    ''' <summary>
    ''' The table type is identical to the by-client response, so only the wrapper and result
    ''' element names tell these replies apart, and they must match the server's exactly.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountBeneficialbyAccountBeneficialFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountBeneficialbyAccountBeneficialFlagResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountBeneficialbyAccountBeneficialFlagResult As dsAccount.AccountBeneficialCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAccountBeneficialbyAccountClientBeneficialFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountBeneficialbyAccountClientBeneficialFlagResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountBeneficialbyAccountClientBeneficialFlagResult As dsAccount.AccountBeneficialCalsavoDataTable
    End Class

    ''' <summary>
    ''' Category lookup keyed by v_sAccCat. It returns AccountCATCalsavoDataTable, which
    ''' UpdateAccountCat also sends.
    ''' </summary>
    <MessageContract(WrapperName:="GetAccountCatbyAccountCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountCatbyAccountCatRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAccCat As String
    End Class

    <MessageContract(WrapperName:="GetAccountCatbyAccountCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountCatbyAccountCatResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountCatbyAccountCatResult As dsAccount.AccountCATCalsavoDataTable
    End Class

    ''' <summary>
    ''' The body element is v_sBank, while the wrapper ends in BankAcc. Each name must stay exactly
    ''' as the server expects it.
    ''' </summary>
    <MessageContract(WrapperName:="GetBankAccountsdfbyBankAcc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetBankAccountsdfbyBankAccRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sBank As String
    End Class

    <MessageContract(WrapperName:="GetBankAccountsdfbyBankAccResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetBankAccountsdfbyBankAccResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetBankAccountsdfbyBankAccResult As dsAccount.BankAccountCalsavoDataTable
    End Class

    ''' <summary>
    ''' The lookups by IC number, name and code each return ClientCalsavoDataTable. Only the request
    ''' element differs: v_sICNo, v_sName or v_sCode.
    ''' </summary>
    <MessageContract(WrapperName:="GetClientSdfbyICNo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientSdfbyICNoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sICNo As String
    End Class

    <MessageContract(WrapperName:="GetClientSdfbyICNoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientSdfbyICNoResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetClientSdfbyICNoResult As dsAccount.ClientCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetClientSdfbyClientName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientSdfbyClientNameRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sName As String
    End Class

    <MessageContract(WrapperName:="GetClientSdfbyClientNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientSdfbyClientNameResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetClientSdfbyClientNameResult As dsAccount.ClientCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetClientSdfbyClientCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientSdfbyClientCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sCode As String
    End Class

    <MessageContract(WrapperName:="GetClientSdfbyClientCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientSdfbyClientCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetClientSdfbyClientCodeResult As dsAccount.ClientCalsavoDataTable
    End Class

    ''' <summary>
    ''' The JalraNexype lookup and UpdateJalraNexype share JalraNexypeDataTable, so a table read
    ''' here can be sent back after edits.
    ''' </summary>
    <MessageContract(WrapperName:="GetJalraNexypebyJalraNexype", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetJalraNexypebyJalraNexypeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sJalraNexype As String
    End Class

    <MessageContract(WrapperName:="GetJalraNexypebyJalraNexypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetJalraNexypebyJalraNexypeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetJalraNexypebyJalraNexypeResult As dsAccount.JalraNexypeDataTable
    End Class

    ''' <summary>
    ''' Fund lookup by code. FundCalsavoDataTable is shared with GetFundCalsavo,
    ''' GetFundCalsavoByCOID and UpdateFundCalsavo.
    ''' </summary>
    <MessageContract(WrapperName:="GetFundSdfbyFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundSdfbyFundCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFund As String
    End Class

    <MessageContract(WrapperName:="GetFundSdfbyFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundSdfbyFundCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundSdfbyFundCodeResult As dsAccount.FundCalsavoDataTable
    End Class

    ''' <summary>
    ''' Has no members, so the request carries no filter and only an empty wrapper element.
    ''' </summary>
    <MessageContract(WrapperName:="GetFundCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCalsavoRequest
    End Class

    <MessageContract(WrapperName:="GetFundCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCalsavoResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundCalsavoResult As dsAccount.FundCalsavoDataTable
    End Class

    ''' <summary>
    ''' Returns the same result table as GetFundCalsavo, narrowed by the v_sCOID string sent in the
    ''' body.
    ''' </summary>
    <MessageContract(WrapperName:="GetFundCalsavoByCOID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCalsavoByCOIDRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sCOID As String
    End Class

    <MessageContract(WrapperName:="GetFundCalsavoByCOIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCalsavoByCOIDResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundCalsavoByCOIDResult As dsAccount.FundCalsavoDataTable
    End Class

    ''' <summary>
    ''' Fund class lookup. FundClassCalsavoDataTable is also the payload of UpdateFundClass.
    ''' </summary>
    <MessageContract(WrapperName:="GetFundClassSdfbyFundClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundClassSdfbyFundClassRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundClass As String
    End Class

    <MessageContract(WrapperName:="GetFundClassSdfbyFundClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundClassSdfbyFundClassResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundClassSdfbyFundClassResult As dsAccount.FundClassCalsavoDataTable
    End Class

    ''' <summary>
    ''' The fund group lookup and the assignment lookup both send v_sFundGrpCode. They return
    ''' different tables: FundGrpCalsavoDataTable here and FundGrpAssignCalsavoDataTable below.
    ''' </summary>
    <MessageContract(WrapperName:="GetFundGrpSdfbyFundGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundGrpSdfbyFundGrpCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundGrpCode As String
    End Class

    <MessageContract(WrapperName:="GetFundGrpSdfbyFundGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundGrpSdfbyFundGrpCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundGrpSdfbyFundGrpCodeResult As dsAccount.FundGrpCalsavoDataTable
    End Class

    ''' <summary>
    ''' Has the same body shape as the fund group request above, differing only in wrapper name.
    ''' </summary>
    <MessageContract(WrapperName:="GetFundGrpAssignSdfbyFundGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundGrpAssignSdfbyFundGrpCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundGrpCode As String
    End Class

    <MessageContract(WrapperName:="GetFundGrpAssignSdfbyFundGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundGrpAssignSdfbyFundGrpCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundGrpAssignSdfbyFundGrpCodeResult As dsAccount.FundGrpAssignCalsavoDataTable
    End Class

    ''' <summary>
    ''' Fund structure lookup, paired with UpdateFundStructure through
    ''' FundStructureCalsavoDataTable.
    ''' </summary>
    <MessageContract(WrapperName:="GetFundStructurebyFundStructure", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundStructurebyFundStructureRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundStructure As String
    End Class

    <MessageContract(WrapperName:="GetFundStructurebyFundStructureResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundStructurebyFundStructureResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundStructurebyFundStructureResult As dsAccount.FundStructureCalsavoDataTable
    End Class

    ''' <summary>
    ''' Fund type lookup, paired with UpdateFundType through FundTypeCalsavoDataTable.
    ''' </summary>
    <MessageContract(WrapperName:="GetFundTypebyFundType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundTypebyFundTypeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundType As String
    End Class

    <MessageContract(WrapperName:="GetFundTypebyFundTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundTypebyFundTypeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundTypebyFundTypeResult As dsAccount.FundTypeCalsavoDataTable
    End Class

    ''' <summary>
    ''' The wrapper spells the category CommCat and the element spells it ComCat. Both must be kept
    ''' as written. The result table is the one UpdateFundComCategory sends.
    ''' </summary>
    <MessageContract(WrapperName:="GetFundCommCatbyFundComCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCommCatbyFundComCatRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundComCat As String
    End Class

    <MessageContract(WrapperName:="GetFundCommCatbyFundComCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCommCatbyFundComCatResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundCommCatbyFundComCatResult As dsAccount.FundComCategoryCalsavoDataTable
    End Class

    ''' <summary>
    ''' TrailerComType lookup, paired with UpdateTrailerComType through
    ''' TrailerComTypeCalsavoDataTable.
    ''' </summary>
    <MessageContract(WrapperName:="GetTrailerComTypebyType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTrailerComTypebyTypeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sTrailerComType As String
    End Class

    <MessageContract(WrapperName:="GetTrailerComTypebyTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTrailerComTypebyTypeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTrailerComTypebyTypeResult As dsAccount.TrailerComTypeCalsavoDataTable
    End Class

    ''' <summary>
    ''' The v_ prefix is part of both the operation name and the table type name and must stay. This
    ''' table type appears in no other message here.
    ''' </summary>
    <MessageContract(WrapperName:="Getv_AccountbyFundHstbyHistoryDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Getv_AccountbyFundHstbyHistoryDateResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public Getv_AccountbyFundHstbyHistoryDateResult As dsAccount.v_AccountbyFundHstbyHistoryDateDataTable
    End Class

    ''' <summary>
    ''' Has no members, so the request carries no filter for v_AccountClient.
    ''' </summary>
    <MessageContract(WrapperName:="Getv_AccountClient", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Getv_AccountClientRequest
    End Class

    <MessageContract(WrapperName:="Getv_AccountClientResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Getv_AccountClientResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public Getv_AccountClientResult As dsAccount.v_AccountClientDataTable
    End Class

    ''' <summary>
    ''' Returns ClientCalsavoDataTable, the same type as the three client lookups, under its own
    ''' result element name.
    ''' </summary>
    <MessageContract(WrapperName:="GetClientbyClientCodeAutoEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClientbyClientCodeAutoEmailResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetClientbyClientCodeAutoEmailResult As dsAccount.ClientCalsavoDataTable
    End Class

    ''' <summary>
    ''' The empty request carries no key. GetSwitchGroupbyqSwitchGroup narrows by key, and
    ''' UpdateSwitchGroupCalsavo writes the same table type.
    ''' </summary>
    <MessageContract(WrapperName:="GetSwitchGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchGroupRequest
    End Class

    <MessageContract(WrapperName:="GetSwitchGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchGroupResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSwitchGroupResult As dsAccount.SwitchGroupCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetSwitchGroupbyqSwitchGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchGroupbyqSwitchGroupRequest
        ''' <summary>
        ''' The key element keeps the q from the operation name: v_sqSwitchGroup.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sqSwitchGroup As String
    End Class

    <MessageContract(WrapperName:="GetSwitchGroupbyqSwitchGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchGroupbyqSwitchGroupResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSwitchGroupbyqSwitchGroupResult As dsAccount.SwitchGroupCalsavoDataTable
    End Class

    ''' <summary>
    ''' Update requests carry one whole typed DataTable as v_DT. The DataTable writes its rows as a
    ''' diffgram, so Added, Modified and Deleted states travel with them. Calling AcceptChanges
    ''' before sending would clear those states.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateClientView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateClientViewRequest
        ''' <summary>
        ''' A Nothing table goes out as a nil element because of IsNullable.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.ClientViewDataTable
    End Class

    ''' <summary>
    ''' The update returns no data, so returning without a fault is the only sign that it succeeded.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateClientViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateClientViewResponse
    End Class

    ''' <summary>
    ''' Uses AccountCalsavoDataTable again, so rows from the account lookups can be sent back
    ''' through this request.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateAccountCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountCalsavoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.AccountCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAccountCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountCalsavoResponse
    End Class

    ''' <summary>
    ''' History rows use their own AccountCalsavoHstDataTable, separate from the account table that
    ''' UpdateAccountCalsavo sends.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateAccountCalsavoHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountCalsavoHstRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.AccountCalsavoHstDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAccountCalsavoHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountCalsavoHstResponse
    End Class

    ''' <summary>
    ''' Sends AccountBeneficialCalsavoDataTable, the type the three beneficial lookups return.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateAccountBeneficial", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountBeneficialRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.AccountBeneficialCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAccountBeneficialResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountBeneficialResponse
    End Class

    ''' <summary>
    ''' Sends AccountCATCalsavoDataTable, the type GetAccountCatbyAccountCat returns.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateAccountCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountCatRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.AccountCATCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAccountCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAccountCatResponse
    End Class

    ''' <summary>
    ''' Bank account update. Its table type is the one GetBankAccountsdfbyBankAcc returns.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateBankAccountCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateBankAccountCalsavoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.BankAccountCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateBankAccountCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateBankAccountCalsavoResponse
    End Class

    ''' <summary>
    ''' Client update takes ClientCalsavoDataTable, the type returned by the client lookups and by
    ''' the AutoEmail response.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateClientCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateClientCalsavoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.ClientCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateClientCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateClientCalsavoResponse
    End Class

    ''' <summary>
    ''' A table read through the JalraNexype lookup can be passed here unchanged in type.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateJalraNexype", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateJalraNexypeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.JalraNexypeDataTable
    End Class

    <MessageContract(WrapperName:="UpdateJalraNexypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateJalraNexypeResponse
    End Class

    ''' <summary>
    ''' Since the three fund lookups share FundCalsavoDataTable, one v_DT may hold rows read through
    ''' any of them.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateFundCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundCalsavoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.FundCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateFundCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundCalsavoResponse
    End Class

    ''' <summary>
    ''' Sends FundTypeCalsavoDataTable, read through GetFundTypebyFundType.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateFundType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundTypeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.FundTypeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateFundTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundTypeResponse
    End Class

    ''' <summary>
    ''' Sends FundClassCalsavoDataTable, read through GetFundClassSdfbyFundClass.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateFundClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundClassRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.FundClassCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateFundClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundClassResponse
    End Class

    ''' <summary>
    ''' Fund group update sends FundGrpCalsavoDataTable. It carries no assignment rows, which use
    ''' their own table type.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateFundGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundGrpRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.FundGrpCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateFundGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundGrpResponse
    End Class

    ''' <summary>
    ''' Has no members, so the reply body for the fund group assignment update is an empty wrapper.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateFundGrpAssignResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundGrpAssignResponse
    End Class

    ''' <summary>
    ''' The wrapper here says FundComCategory, while the lookup's wrappers say CommCat and ComCat.
    ''' Each must match the server exactly.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateFundComCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundComCategoryRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.FundComCategoryCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateFundComCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundComCategoryResponse
    End Class

    ''' <summary>
    ''' Sends FundStructureCalsavoDataTable, the lookup's result type.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateFundStructure", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundStructureRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.FundStructureCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateFundStructureResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateFundStructureResponse
    End Class

    ''' <summary>
    ''' Sends TrailerComTypeCalsavoDataTable, the lookup's result type.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateTrailerComType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTrailerComTypeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.TrailerComTypeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateTrailerComTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTrailerComTypeResponse
    End Class

    ''' <summary>
    ''' SwitchGroup update. Its table type is shared with GetSwitchGroup and
    ''' GetSwitchGroupbyqSwitchGroup.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateSwitchGroupCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateSwitchGroupCalsavoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.SwitchGroupCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateSwitchGroupCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateSwitchGroupCalsavoResponse
    End Class

    ''' <summary>
    ''' Unlike the other requests, the element is userId, with no v_ prefix. XML names are
    ''' case-sensitive, so it must stay as written.
    ''' </summary>
    <MessageContract(WrapperName:="EPF_LoadAccount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class EPF_LoadAccountRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public userId As String
    End Class

    ''' <summary>
    ''' Returns no table, so the caller learns only success or a fault.
    ''' </summary>
    <MessageContract(WrapperName:="EPF_LoadAccountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class EPF_LoadAccountResponse
    End Class

    ''' <summary>
    ''' Attachment lookup keyed by qAccountCode, an element name without the v_s prefix the other
    ''' lookups use.
    ''' </summary>
    <MessageContract(WrapperName:="AccountCalsavoAttachments_Get", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AccountCalsavoAttachments_GetRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public qAccountCode As String
    End Class

    <MessageContract(WrapperName:="AccountCalsavoAttachments_GetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AccountCalsavoAttachments_GetResponse
        ''' <summary>
        ''' AccountCalsavo_AttachmentsDataTable is both the result here and the payload of
        ''' AccountCalsavoAttachments_Update.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public AccountCalsavoAttachments_GetResult As dsAccount.AccountCalsavo_AttachmentsDataTable
    End Class

    ''' <summary>
    ''' Attachment operations put _Get and _Update after the name, instead of the Get and Update
    ''' prefixes used elsewhere. The wrapper strings must be kept exactly.
    ''' </summary>
    <MessageContract(WrapperName:="AccountCalsavoAttachments_Update", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AccountCalsavoAttachments_UpdateRequest
        ''' <summary>
        ''' Attachment rows travel in the same diffgram form as the other update tables, so new and
        ''' deleted rows keep their row state.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAccount.AccountCalsavo_AttachmentsDataTable
    End Class

    ''' <summary>
    ''' Has no result member, so an attachment update reports only through success or a fault.
    ''' </summary>
    <MessageContract(WrapperName:="AccountCalsavoAttachments_UpdateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AccountCalsavoAttachments_UpdateResponse
    End Class

End Namespace
