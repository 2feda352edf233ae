Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization

' Wrapped request/response messages of the RS_GeneralService operations, filled and read by the
' client wrappers beside them.
Namespace RS_GeneralService

    ''' <summary>
    ''' Each class here is a wrapped message contract: WCF writes its body members as children of
    ''' one element named by WrapperName in WrapperNamespace, so this request goes out as a
    ''' GetCounterPartybyCPCode element holding the fields below in their Order sequence.
    ''' </summary>
    <MessageContract(WrapperName:="GetCounterPartybyCPCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCounterPartybyCPCodeRequest
        ''' <summary>
        ''' MessageBodyMember gives no Name, so the field name itself becomes the element name on
        ''' the wire, and renaming V_sCPCode changes the message the service reads. With IsNullable
        ''' set, XmlSerializer writes a nil element for Nothing rather than leaving the element out.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public V_sCPCode As String
    End Class

    ''' <summary>
    ''' Response wrappers take the operation name plus Response, and the single result member takes
    ''' the operation name plus Result. Both must match the reply the service sends, or the result
    ''' field is left as Nothing after the call.
    ''' </summary>
    <MessageContract(WrapperName:="GetCounterPartybyCPCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCounterPartybyCPCodeResponse
        ''' <summary>
        ''' The typed table travels as XML, so a reply can hold any number of rows, including none.
        ''' A nil element leaves this field Nothing, so readers should test for that before reaching
        ''' into its rows.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCounterPartybyCPCodeResult As dsGeneralCALSAVO.CounterPartyCalsavoDataTable
    End Class

    ''' <summary>
    ''' Update requests carry a whole typed table in one member, so every row the caller put into
    ''' v_DT is sent together in a single call.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateCounterParty", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCounterPartyRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.CounterPartyCalsavoDataTable
    End Class

    ''' <summary>
    ''' An update reply has no body members and serializes as an empty wrapper element. It tells the
    ''' caller only that the call returned, not which rows changed.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateCounterPartyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCounterPartyResponse
    End Class

    ''' <summary>
    ''' Same single-string lookup shape as the counterparty request. The code travels in an element
    ''' named v_sCurr.
    ''' </summary>
    <MessageContract(WrapperName:="GetCurrencyByCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCurrencyByCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sCurr As String
    End Class

    <MessageContract(WrapperName:="GetCurrencyByCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCurrencyByCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCurrencyByCodeResult As dsGeneralCALSAVO.CurrencyCalsavoDataTable
    End Class

    ''' <summary>
    ''' Takes the same table type that GetCurrencyByCodeResponse returns, so rows read through that
    ''' lookup already have the shape this request expects.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCurrencyRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.CurrencyCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCurrencyResponse
    End Class

    ''' <summary>
    ''' The result has the same rate table type that UpdateCurrencyRateRequest carries, so rows read
    ''' here can be changed and passed straight to that request.
    ''' </summary>
    <MessageContract(WrapperName:="GetCurrRateByDateCommPriceCurrResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCurrRateByDateCommPriceCurrResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCurrRateByDateCommPriceCurrResult As dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCurrencyRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCurrencyRateRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCurrencyRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCurrencyRateResponse
    End Class

    ''' <summary>
    ''' This request has two body members. Order puts the effective date first and the tax code
    ''' second inside the wrapper, and swapping the Order values would reorder the elements on the
    ''' wire.
    ''' </summary>
    <MessageContract(WrapperName:="GetTaxRateDateByTaxCodeNEffectiveDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTaxRateDateByTaxCodeNEffectiveDateRequest
        ''' <summary>
        ''' Date is a value type, so this member is always written and has no IsNullable setting. A
        ''' caller that never assigns it sends Date.MinValue, not a nil element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public v_dtEffectiveDate As Date
        ''' <summary>
        ''' The tax code follows the date because of Order 1. Unlike the date, it may be Nothing and
        ''' is then sent as a nil element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public v_sTaxCode As String
    End Class

    <MessageContract(WrapperName:="GetTaxRateDateByTaxCodeNEffectiveDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTaxRateDateByTaxCodeNEffectiveDateResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTaxRateDateByTaxCodeNEffectiveDateResult As dsGeneralCALSAVO.aaAAATaxRateCalsavoDataTable
    End Class

    ''' <summary>
    ''' Sends back the tax rate table type returned by
    ''' GetTaxRateDateByTaxCodeNEffectiveDateResponse.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateTaxRateCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTaxRateCalsavoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.aaAAATaxRateCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateTaxRateCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTaxRateCalsavoResponse
    End Class

    ''' <summary>
    ''' A single-string lookup. The benchmark key goes out as an element named v_sBenchmark.
    ''' </summary>
    <MessageContract(WrapperName:="GetBenchmarkbyBenchmark", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetBenchmarkbyBenchmarkRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sBenchmark As String
    End Class

    <MessageContract(WrapperName:="GetBenchmarkbyBenchmarkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetBenchmarkbyBenchmarkResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetBenchmarkbyBenchmarkResult As dsGeneralCALSAVO.BenchMarkCalsavoDataTable
    End Class

    ''' <summary>
    ''' Pairs with the benchmark lookup above: both use BenchMarkCalsavoDataTable, so rows can
    ''' round-trip through the two operations.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateBenchmark", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateBenchmarkRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.BenchMarkCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateBenchmarkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateBenchmarkResponse
    End Class

    ''' <summary>
    ''' The campaign code is the only body member. A Nothing value is sent as nil, not dropped.
    ''' </summary>
    <MessageContract(WrapperName:="GetCampaignSdfbyCampaignCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCampaignSdfbyCampaignCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sCampaignCode As String
    End Class

    <MessageContract(WrapperName:="GetCampaignSdfbyCampaignCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCampaignSdfbyCampaignCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCampaignSdfbyCampaignCodeResult As dsGeneralCALSAVO.CampaignCalsavoDataTable
    End Class

    ''' <summary>
    ''' Carries the campaign table type that GetCampaignSdfbyCampaignCodeResponse returns.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateCampaignCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCampaignCalsavoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.CampaignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCampaignCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCampaignCalsavoResponse
    End Class

    ''' <summary>
    ''' A single-string lookup keyed by v_sChargeCode.
    ''' </summary>
    <MessageContract(WrapperName:="GetChargeCodeSdfbyChargeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetChargeCodeSdfbyChargeCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sChargeCode As String
    End Class

    <MessageContract(WrapperName:="GetChargeCodeSdfbyChargeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetChargeCodeSdfbyChargeCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetChargeCodeSdfbyChargeCodeResult As dsGeneralCALSAVO.ChargeCodeCalsavoDataTable
    End Class

    ''' <summary>
    ''' Uses the same charge code table type as the lookup reply above, with the whole table sent in
    ''' one member.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateChargeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateChargeCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.ChargeCodeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateChargeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateChargeCodeResponse
    End Class

    ''' <summary>
    ''' The plan key travels in an element named v_sPlan, not after the operation's wording, because
    ''' the element name comes from the field name.
    ''' </summary>
    <MessageContract(WrapperName:="GetPlanSdfbyPlanCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPlanSdfbyPlanCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sPlan As String
    End Class

    <MessageContract(WrapperName:="GetPlanSdfbyPlanCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPlanSdfbyPlanCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetPlanSdfbyPlanCodeResult As dsGeneralCALSAVO.PlanCalsavoDataTable
    End Class

    ''' <summary>
    ''' Carries the plan table type that GetPlanSdfbyPlanCodeResponse returns.
    ''' </summary>
    <MessageContract(WrapperName:="UpdatePlanCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatePlanCalsavoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.PlanCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdatePlanCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatePlanCalsavoResponse
    End Class

    ''' <summary>
    ''' The prefix string is the only body member of this lookup.
    ''' </summary>
    <MessageContract(WrapperName:="GetRunningNoPrefbyPrefix", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRunningNoPrefbyPrefixRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sPrefix As String
    End Class

    <MessageContract(WrapperName:="GetRunningNoPrefbyPrefixResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRunningNoPrefbyPrefixResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetRunningNoPrefbyPrefixResult As dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable
    End Class

    ''' <summary>
    ''' Both operation names mention the prefix, but this request carries only the running-number
    ''' table in v_DT and no separate prefix string.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateRunningNoPrefbyPrefix", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRunningNoPrefbyPrefixRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateRunningNoPrefbyPrefixResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRunningNoPrefbyPrefixResponse
    End Class

    ''' <summary>
    ''' This reply's result is untyped, unlike the typed tables elsewhere in this namespace.
    ''' </summary>
    <MessageContract(WrapperName:="GetUnitOrderChargesDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitOrderChargesDetailsResponse
        ''' <summary>
        ''' A plain System.Data.DataTable has no fixed column set in this contract, so callers must
        ''' read its columns by name at run time rather than through typed row properties.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitOrderChargesDetailsResult As System.Data.DataTable
    End Class

    ''' <summary>
    ''' The report group is sent in v_sRepGrp, the same element name that
    ''' GetReportWizardbyRepGrpRequest uses.
    ''' </summary>
    <MessageContract(WrapperName:="GetReportTreeView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportTreeViewRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRepGrp As String
    End Class

    <MessageContract(WrapperName:="GetReportTreeViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportTreeViewResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetReportTreeViewResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    ''' <summary>
    ''' This request has no body members, so it serializes as an empty GetReportList wrapper
    ''' element.
    ''' </summary>
    <MessageContract(WrapperName:="GetReportList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportListRequest
    End Class

    ''' <summary>
    ''' Five responses in this file return ReportWizardCalsavoDataTable: tree view, list, by group,
    ''' by ID and the role permission lookup. UpdateReportWizardCalsavoRequest sends the same type,
    ''' so rows from any of them fit that update.
    ''' </summary>
    <MessageContract(WrapperName:="GetReportListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportListResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetReportListResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    ''' <summary>
    ''' Takes the same report group string as GetReportTreeViewRequest but is a separate wrapper, so
    ''' the two calls are distinct operations on the wire.
    ''' </summary>
    <MessageContract(WrapperName:="GetReportWizardbyRepGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportWizardbyRepGrpRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRepGrp As String
    End Class

    <MessageContract(WrapperName:="GetReportWizardbyRepGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportWizardbyRepGrpResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetReportWizardbyRepGrpResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    ''' <summary>
    ''' The report ID is sent as a string element named v_sRepID.
    ''' </summary>
    <MessageContract(WrapperName:="GetReportWizardbyRepID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportWizardbyRepIDRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRepID As String
    End Class

    <MessageContract(WrapperName:="GetReportWizardbyRepIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportWizardbyRepIDResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetReportWizardbyRepIDResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    ''' <summary>
    ''' This update's member is named dt, not v_DT as in the other update requests. Because the
    ''' field name is the element name, the service receives a dt element here.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateReportWizardCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateReportWizardCalsavoRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public dt As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateReportWizardCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateReportWizardCalsavoResponse
    End Class

    ''' <summary>
    ''' Only the reply of this permission lookup appears in this file. It returns the same report
    ''' table type as the report lookups above.
    ''' </summary>
    <MessageContract(WrapperName:="RoleReportPermission_GetByUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class RoleReportPermission_GetByUserResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public RoleReportPermission_GetByUserResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    ''' <summary>
    ''' An empty request, like GetReportListRequest: an empty GetEmailSetting wrapper element with
    ''' no children.
    ''' </summary>
    <MessageContract(WrapperName:="GetEmailSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingRequest
    End Class

    <MessageContract(WrapperName:="GetEmailSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingResponse
        ''' <summary>
        ''' The type name _EmailSettingDataTable starts with an underscore. It is shared by both
        ''' email setting lookups and by UpdateEmailSettingRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetEmailSettingResult As dsGeneralCALSAVO._EmailSettingDataTable
    End Class

    ''' <summary>
    ''' The setting ID is sent as a string. Passing Nothing sends a nil element.
    ''' </summary>
    <MessageContract(WrapperName:="GetEmailSettingbyID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingbyIDRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sSettID As String
    End Class

    <MessageContract(WrapperName:="GetEmailSettingbyIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingbyIDResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetEmailSettingbyIDResult As dsGeneralCALSAVO._EmailSettingDataTable
    End Class

    ''' <summary>
    ''' Sends the email setting table type returned by the two lookups above.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateEmailSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateEmailSettingRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO._EmailSettingDataTable
    End Class

    <MessageContract(WrapperName:="UpdateEmailSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateEmailSettingResponse
    End Class

    ''' <summary>
    ''' This request has four body members, Order 0 to 3: report path, report name, the client
    ''' content array and the extra attachments array. The service reads them in that sequence.
    ''' </summary>
    <MessageContract(WrapperName:="SendMailListWithGenerateCrystalReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class SendMailListWithGenerateCrystalReportRequest
        ''' <summary>
        ''' Path and name are plain strings. Either one may be Nothing and is then sent as a nil
        ''' element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public reportPath As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public reportName As String
        ''' <summary>
        ''' XmlArray wraps the items in one clientsEmailContent element. XmlArrayItem puts each
        ''' ClientEmailContent item in the datacontract namespace rather than the tempuri namespace,
        ''' and that namespace must match the service's schema. Nothing is sent as a nil array
        ''' element, and an empty array as an empty one.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2), XmlArray(IsNullable:=true), XmlArrayItem([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")> Public clientsEmailContent() As ClientEmailContent
        ''' <summary>
        ''' Same array layout as clientsEmailContent: each FileUploadContent item is qualified by
        ''' the datacontract namespace, and Nothing goes out as nil.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=3), XmlArray(IsNullable:=true), XmlArrayItem([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")> Public additionalAttachments() As FileUploadContent
    End Class

    ''' <summary>
    ''' An empty reply, so the sender receives no status or count for the mails and reports.
    ''' </summary>
    <MessageContract(WrapperName:="SendMailListWithGenerateCrystalReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class SendMailListWithGenerateCrystalReportResponse
    End Class

    ''' <summary>
    ''' The result is a single string named PopulateEmailBodyResult. It may come back as Nothing
    ''' when the service sends a nil element.
    ''' </summary>
    <MessageContract(WrapperName:="PopulateEmailBodyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class PopulateEmailBodyResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public PopulateEmailBodyResult As String
    End Class

    ''' <summary>
    ''' Has no body members, so the call gives no result back beyond returning.
    ''' </summary>
    <MessageContract(WrapperName:="SendMailWithAttachmentsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class SendMailWithAttachmentsResponse
    End Class

    ''' <summary>
    ''' The result is a single string rather than a table.
    ''' </summary>
    <MessageContract(WrapperName:="GetActiveCampaignCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetActiveCampaignCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetActiveCampaignCodeResult As String
    End Class

    ''' <summary>
    ''' Returns AttributeCalsavoDataTable, the type that UpdateAttributeRequest sends back.
    ''' </summary>
    <MessageContract(WrapperName:="GetDataByAttriCodeByAttriResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDataByAttriCodeByAttriResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetDataByAttriCodeByAttriResult As dsGeneralCALSAVO.AttributeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAttribute", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAttributeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.AttributeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAttributeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAttributeResponse
    End Class

    ''' <summary>
    ''' Keyed by the attribute code string. Its reply uses AttributeCodeCalsavoDataTable, a
    ''' different type from the attribute lookup above.
    ''' </summary>
    <MessageContract(WrapperName:="GetDataByAttributeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDataByAttributeCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAttributeCode As String
    End Class

    <MessageContract(WrapperName:="GetDataByAttributeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDataByAttributeCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetDataByAttributeCodeResult As dsGeneralCALSAVO.AttributeCodeCalsavoDataTable
    End Class

    ''' <summary>
    ''' Carries AttributeCodeCalsavoDataTable, matching the GetDataByAttributeCode reply rather than
    ''' the attribute table.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateAttributeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAttributeCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.AttributeCodeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAttributeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAttributeCodeResponse
    End Class

    ''' <summary>
    ''' Returns the email notification table type, named with a leading underscore like
    ''' _EmailSettingDataTable.
    ''' </summary>
    <MessageContract(WrapperName:="Email_GetLogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Email_GetLogResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public Email_GetLogResult As dsGeneralCALSAVO._EmailNotificationDataTable
    End Class

    ''' <summary>
    ''' An empty reply, so the caller gets no updated statuses back in this message.
    ''' </summary>
    <MessageContract(WrapperName:="Email_RefreshEmailStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Email_RefreshEmailStatusResponse
    End Class

End Namespace
