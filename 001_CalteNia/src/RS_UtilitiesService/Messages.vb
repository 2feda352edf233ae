Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization

' Wrapped request/response messages of the RS_UtilitiesService operations, filled and read by the
' client wrappers beside them.
Namespace RS_UtilitiesService

    ''' <summary>
    ''' Defines the SOAP message shapes for the service's operations. Each class is a wrapped
    ''' message contract: its body members are serialized in ascending Order inside one element
    ''' named by WrapperName in the tempuri namespace. Request classes carry the call's arguments,
    ''' and Response classes carry a single Result member, or nothing when the operation returns no
    ''' value. No member sets a Name, so each field's identifier is its element name, and renaming a
    ''' field or changing a WrapperName breaks agreement with the service. Paired Get responses and
    ''' Update requests share one typed table per entity, so a table read by one can be sent back
    ''' through the other.
    ''' </summary>
    <MessageContract(WrapperName:="GetCounterPartybyCPCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCounterPartybyCPCodeRequest
        ''' <summary>
        ''' IsNullable makes a Nothing code travel as an element marked xsi:nil instead of being
        ''' dropped. The element name keeps the capital V exactly as written, because XML names are
        ''' case-sensitive.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public V_sCPCode As String
    End Class

    ''' <summary>
    ''' Response wrapper names are the request's WrapperName plus "Response", and both must match
    ''' what the service declares.
    ''' </summary>
    <MessageContract(WrapperName:="GetCounterPartybyCPCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCounterPartybyCPCodeResponse
        ''' <summary>
        ''' The service writes the operation's return value into the element named after the
        ''' operation plus "Result"; this field receives it as the typed counterparty table.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCounterPartybyCPCodeResult As dsGeneralCALSAVO.CounterPartyCalsavoDataTable
    End Class

    ''' <summary>
    ''' Sends a counterparty table back to the service in the same typed shape that
    ''' GetCounterPartybyCPCodeResponse delivers.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateCounterParty", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCounterPartyRequest
        ''' <summary>
        ''' The whole table travels as one body member, so the service receives every row the caller
        ''' left in it.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.CounterPartyCalsavoDataTable
    End Class

    ''' <summary>
    ''' Has no body members, so the reply is an empty wrapper element and the call yields no value
    ''' to the caller.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateCounterPartyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCounterPartyResponse
    End Class

    ''' <summary>
    ''' Looks up currency data by a single code string.
    ''' </summary>
    <MessageContract(WrapperName:="GetCurrencyByCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCurrencyByCodeRequest
        ''' <summary>
        ''' A Nothing code is sent as a nil element, not omitted, so the argument is still present
        ''' in the body.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sCurr As String
    End Class

    <MessageContract(WrapperName:="GetCurrencyByCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCurrencyByCodeResponse
        ''' <summary>
        ''' Its table type is the one UpdateCurrencyRequest sends back.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCurrencyByCodeResult As dsGeneralCALSAVO.CurrencyCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCurrencyRequest
        ''' <summary>
        ''' Carries the same currency table type that GetCurrencyByCodeResponse returns.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.CurrencyCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCurrencyResponse
    End Class

    ''' <summary>
    ''' Takes four arguments, which the service reads in the Order given below, 0 through 3.
    ''' </summary>
    <MessageContract(WrapperName:="GetCurrRateByDateCommPriceCurr", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCurrRateByDateCommPriceCurrRequest
        ''' <summary>
        ''' Date is a value type and cannot be Nothing, so no IsNullable is set. An unset field is
        ''' sent with Date's default value rather than left out.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public v_dtCurrDate As Date
        ''' <summary>
        ''' This string and the next one share a type, so swapping their Order values would compile
        ''' but exchange the two currencies on the wire.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public v_sCommCurr As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2), XmlElement(IsNullable:=true)> Public v_sPriceCurr As String
        ''' <summary>
        ''' Integer is a value type, so a caller that never assigns this field sends 0.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=3)> Public v_iFXSource As Integer
    End Class

    <MessageContract(WrapperName:="GetCurrRateByDateCommPriceCurrResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCurrRateByDateCommPriceCurrResponse
        ''' <summary>
        ''' Its table type, with the aaAAA prefix as it stands, is the one UpdateCurrencyRateRequest
        ''' carries.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCurrRateByDateCommPriceCurrResult As dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCurrencyRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCurrencyRateRequest
        ''' <summary>
        ''' Round-trips the rate table returned by GetCurrRateByDateCommPriceCurr.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCurrencyRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCurrencyRateResponse
    End Class

    ''' <summary>
    ''' Benchmark lookup keyed by one string argument.
    ''' </summary>
    <MessageContract(WrapperName:="GetBenchmarkbyBenchmark", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetBenchmarkbyBenchmarkRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sBenchmark As String
    End Class

    <MessageContract(WrapperName:="GetBenchmarkbyBenchmarkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetBenchmarkbyBenchmarkResponse
        ''' <summary>
        ''' The same benchmark table type that UpdateBenchmarkRequest sends.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetBenchmarkbyBenchmarkResult As dsGeneralCALSAVO.BenchMarkCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateBenchmark", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateBenchmarkRequest
        ''' <summary>
        ''' Carries the benchmark table back to the service.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.BenchMarkCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateBenchmarkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateBenchmarkResponse
    End Class

    ''' <summary>
    ''' Campaign lookup by campaign code; its table type pairs with UpdateCampaignCalsavoRequest.
    ''' </summary>
    <MessageContract(WrapperName:="GetCampaignSdfbyCampaignCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCampaignSdfbyCampaignCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sCampaignCode As String
    End Class

    <MessageContract(WrapperName:="GetCampaignSdfbyCampaignCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCampaignSdfbyCampaignCodeResponse
        ''' <summary>
        ''' Delivers the campaign table that can later be passed to UpdateCampaignCalsavo.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCampaignSdfbyCampaignCodeResult As dsGeneralCALSAVO.CampaignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCampaignCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCampaignCalsavoRequest
        ''' <summary>
        ''' Carries the campaign table; the wrapper name UpdateCampaignCalsavo differs from the Get
        ''' operation's naming and must be kept as written.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.CampaignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCampaignCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCampaignCalsavoResponse
    End Class

    ''' <summary>
    ''' Charge code lookup by one string argument.
    ''' </summary>
    <MessageContract(WrapperName:="GetChargeCodeSdfbyChargeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetChargeCodeSdfbyChargeCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sChargeCode As String
    End Class

    <MessageContract(WrapperName:="GetChargeCodeSdfbyChargeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetChargeCodeSdfbyChargeCodeResponse
        ''' <summary>
        ''' Its table type is the one UpdateChargeCodeRequest carries.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetChargeCodeSdfbyChargeCodeResult As dsGeneralCALSAVO.ChargeCodeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateChargeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateChargeCodeRequest
        ''' <summary>
        ''' Carries the charge code table back to the service.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.ChargeCodeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateChargeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateChargeCodeResponse
    End Class

    ''' <summary>
    ''' Plan lookup; the argument element is named v_sPlan even though the operation says PlanCode.
    ''' </summary>
    <MessageContract(WrapperName:="GetPlanSdfbyPlanCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPlanSdfbyPlanCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sPlan As String
    End Class

    <MessageContract(WrapperName:="GetPlanSdfbyPlanCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPlanSdfbyPlanCodeResponse
        ''' <summary>
        ''' Its table type pairs with UpdatePlanCalsavoRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetPlanSdfbyPlanCodeResult As dsGeneralCALSAVO.PlanCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdatePlanCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatePlanCalsavoRequest
        ''' <summary>
        ''' Carries the plan table back to the service.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.PlanCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdatePlanCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatePlanCalsavoResponse
    End Class

    ''' <summary>
    ''' Prefix lookup; the argument is a prefix string sent as v_sPrefix.
    ''' </summary>
    <MessageContract(WrapperName:="GetRunningNoPrefbyPrefix", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRunningNoPrefbyPrefixRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sPrefix As String
    End Class

    <MessageContract(WrapperName:="GetRunningNoPrefbyPrefixResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetRunningNoPrefbyPrefixResponse
        ''' <summary>
        ''' Its table type, with the aaAAA prefix as it stands, pairs with
        ''' UpdateRunningNoPrefbyPrefixRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetRunningNoPrefbyPrefixResult As dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateRunningNoPrefbyPrefix", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRunningNoPrefbyPrefixRequest
        ''' <summary>
        ''' Carries the prefix table; the wrapper name keeps the "byPrefix" suffix, unlike the other
        ''' Update operations.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateRunningNoPrefbyPrefixResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateRunningNoPrefbyPrefixResponse
    End Class

    ''' <summary>
    ''' The result is an untyped DataTable, so its columns are known only from the data received,
    ''' and readers must look them up by name.
    ''' </summary>
    <MessageContract(WrapperName:="GetUnitOrderChargesDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitOrderChargesDetailsResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitOrderChargesDetailsResult As System.Data.DataTable
    End Class

    ''' <summary>
    ''' Takes a report group string; GetReportWizardbyRepGrp takes an argument of the same name but
    ''' is a separate operation.
    ''' </summary>
    <MessageContract(WrapperName:="GetReportTreeView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportTreeViewRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRepGrp As String
    End Class

    <MessageContract(WrapperName:="GetReportTreeViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportTreeViewResponse
        ''' <summary>
        ''' Returns the same report table type used by the list, the group and ID lookups, and the
        ''' update.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetReportTreeViewResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    ''' <summary>
    ''' Has no body members, so the operation takes no arguments and sends only the empty wrapper
    ''' element.
    ''' </summary>
    <MessageContract(WrapperName:="GetReportList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportListRequest
    End Class

    <MessageContract(WrapperName:="GetReportListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportListResponse
        ''' <summary>
        ''' Same ReportWizardCalsavo table type as the other report operations.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetReportListResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetReportWizardbyRepGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportWizardbyRepGrpRequest
        ''' <summary>
        ''' The argument element is v_sRepGrp, the same name GetReportTreeView uses.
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
        ''' Single report lookup by an ID passed as a string, not a number.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRepID As String
    End Class

    <MessageContract(WrapperName:="GetReportWizardbyRepIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetReportWizardbyRepIDResponse
        ''' <summary>
        ''' Same report table type; how many rows it holds depends on the service.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetReportWizardbyRepIDResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateReportWizardCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateReportWizardCalsavoRequest
        ''' <summary>
        ''' The member is named dt rather than v_DT, so the body element is dt and must stay so for
        ''' the service to bind it.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public dt As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    ''' <summary>
    ''' Empty reply: the update returns no value.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateReportWizardCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateReportWizardCalsavoResponse
    End Class

    <MessageContract(WrapperName:="RoleReportPermission_GetByUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class RoleReportPermission_GetByUserResponse
        ''' <summary>
        ''' Reuses the report table type, so rows can be handled like those from the other report
        ''' lookups.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public RoleReportPermission_GetByUserResult As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
    End Class

    ''' <summary>
    ''' No arguments; the whole email setting table is requested.
    ''' </summary>
    <MessageContract(WrapperName:="GetEmailSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingRequest
    End Class

    <MessageContract(WrapperName:="GetEmailSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingResponse
        ''' <summary>
        ''' The table type begins with an underscore, as generated, and is shared by
        ''' GetEmailSettingbyID and UpdateEmailSetting.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetEmailSettingResult As dsGeneralCALSAVO._EmailSettingDataTable
    End Class

    <MessageContract(WrapperName:="GetEmailSettingbyID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingbyIDRequest
        ''' <summary>
        ''' The setting ID travels as a string element named v_sSettID.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sSettID As String
    End Class

    <MessageContract(WrapperName:="GetEmailSettingbyIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEmailSettingbyIDResponse
        ''' <summary>
        ''' Same email setting table type as GetEmailSettingResponse.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetEmailSettingbyIDResult As dsGeneralCALSAVO._EmailSettingDataTable
    End Class

    <MessageContract(WrapperName:="UpdateEmailSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateEmailSettingRequest
        ''' <summary>
        ''' Carries the email setting table back to the service.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO._EmailSettingDataTable
    End Class

    <MessageContract(WrapperName:="UpdateEmailSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateEmailSettingResponse
    End Class

    ''' <summary>
    ''' Four ordered arguments: two strings locating the report, then two arrays.
    ''' </summary>
    <MessageContract(WrapperName:="SendMailListWithGenerateCrystalReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class SendMailListWithGenerateCrystalReportRequest
        ''' <summary>
        ''' The path and the name are separate elements with Order 0 and 1, so they must not be
        ''' swapped.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public reportPath As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public reportName As String
        ''' <summary>
        ''' XmlArray with IsNullable sends a Nothing array as a nil wrapper element, while an empty
        ''' array becomes an empty wrapper. Each item element is written in the URServer data
        ''' contract namespace, not tempuri.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2), XmlArray(IsNullable:=true), XmlArrayItem([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")> Public clientsEmailContent() As ClientEmailContent
        ''' <summary>
        ''' Attachments follow the same array rules as the content list: nil wrapper for Nothing,
        ''' and items in the URServer namespace.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=3), XmlArray(IsNullable:=true), XmlArrayItem([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")> Public additionalAttachments() As RemoteFileInfo
    End Class

    ''' <summary>
    ''' Empty reply, so sending reports back no result value.
    ''' </summary>
    <MessageContract(WrapperName:="SendMailListWithGenerateCrystalReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class SendMailListWithGenerateCrystalReportResponse
    End Class

    <MessageContract(WrapperName:="PopulateEmailBodyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class PopulateEmailBodyResponse
        ''' <summary>
        ''' The populated body comes back as one string; IsNullable lets a Nothing result arrive as
        ''' nil.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public PopulateEmailBodyResult As String
    End Class

    ''' <summary>
    ''' Empty reply: the operation returns no value.
    ''' </summary>
    <MessageContract(WrapperName:="SendMailWithAttachmentsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class SendMailWithAttachmentsResponse
    End Class

    <MessageContract(WrapperName:="GetActiveCampaignCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetActiveCampaignCodeResponse
        ''' <summary>
        ''' The active campaign code is returned as a plain string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetActiveCampaignCodeResult As String
    End Class

    <MessageContract(WrapperName:="GetDataByAttriCodeByAttriResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDataByAttriCodeByAttriResponse
        ''' <summary>
        ''' Its attribute table type is the one UpdateAttributeRequest carries.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetDataByAttriCodeByAttriResult As dsGeneralCALSAVO.AttributeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAttribute", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAttributeRequest
        ''' <summary>
        ''' Carries the attribute table back to the service.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.AttributeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAttributeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAttributeResponse
    End Class

    ''' <summary>
    ''' Attribute code lookup by one string argument.
    ''' </summary>
    <MessageContract(WrapperName:="GetDataByAttributeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDataByAttributeCodeRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAttributeCode As String
    End Class

    <MessageContract(WrapperName:="GetDataByAttributeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDataByAttributeCodeResponse
        ''' <summary>
        ''' A different table type from GetDataByAttriCodeByAttri: AttributeCodeCalsavo, which pairs
        ''' with UpdateAttributeCodeRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetDataByAttributeCodeResult As dsGeneralCALSAVO.AttributeCodeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAttributeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAttributeCodeRequest
        ''' <summary>
        ''' Carries the attribute code table back to the service.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsGeneralCALSAVO.AttributeCodeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAttributeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAttributeCodeResponse
    End Class

    <MessageContract(WrapperName:="Email_GetLogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Email_GetLogResponse
        ''' <summary>
        ''' Returns the email notification table; no update message for it appears alongside.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public Email_GetLogResult As dsGeneralCALSAVO._EmailNotificationDataTable
    End Class

    ''' <summary>
    ''' Empty reply: refreshing returns nothing to the caller.
    ''' </summary>
    <MessageContract(WrapperName:="Email_RefreshEmailStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class Email_RefreshEmailStatusResponse
    End Class

    <MessageContract(WrapperName:="GetLookUpDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetLookUpDataResponse
        ''' <summary>
        ''' The table type comes from dsCommonCalsavo, not dsGeneralCALSAVO like the entries above.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetLookUpDataResult As dsCommonCalsavo.sp_ComponentDefaultLookUpDataTable
    End Class

    <MessageContract(WrapperName:="GetALLColDTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetALLColDTResponse
        ''' <summary>
        ''' The dynamic lookup table type, also from dsCommonCalsavo.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetALLColDTResult As dsCommonCalsavo.sp_DynamicLoopUpDataTable
    End Class

    ''' <summary>
    ''' Empty reply, so a delete reports no value back.
    ''' </summary>
    <MessageContract(WrapperName:="DeleteTableRowResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DeleteTableRowResponse
    End Class

    <MessageContract(WrapperName:="GetClosingDateHstInString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClosingDateHstInStringRequest
        ''' <summary>
        ''' The filter is sent as a raw string whose format the service interprets.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFilter As String
    End Class

    <MessageContract(WrapperName:="GetClosingDateHstInStringResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClosingDateHstInStringResponse
        ''' <summary>
        ''' Returns the formatted closing date table, a different type from
        ''' GetClosingDateHstResponse.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetClosingDateHstInStringResult As dsCommonCalsavo.sp_ClosingDateHstFormatDataTable
    End Class

    ''' <summary>
    ''' No arguments; the reply carries the global table.
    ''' </summary>
    <MessageContract(WrapperName:="GlobalData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GlobalDataRequest
    End Class

    <MessageContract(WrapperName:="GlobalDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GlobalDataResponse
        ''' <summary>
        ''' Same GlobalCalsavo table type as GetGlobalCalsavo and UpdateGlobalCalsavo, so either
        ''' lookup can feed the update.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GlobalDataResult As dsCommonCalsavo.GlobalCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetGlobalCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetGlobalCalsavoRequest
        ''' <summary>
        ''' The argument element is named v_ComID exactly; a Nothing value is sent as nil.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_ComID As String
    End Class

    <MessageContract(WrapperName:="GetGlobalCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetGlobalCalsavoResponse
        ''' <summary>
        ''' Same global table type as GlobalDataResponse.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetGlobalCalsavoResult As dsCommonCalsavo.GlobalCalsavoDataTable
    End Class

    ''' <summary>
    ''' No arguments.
    ''' </summary>
    <MessageContract(WrapperName:="GetGlobalCustomColumn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetGlobalCustomColumnRequest
    End Class

    <MessageContract(WrapperName:="GetGlobalCustomColumnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetGlobalCustomColumnResponse
        ''' <summary>
        ''' A view table type, separate from the GlobalCalsavo table, so it cannot be passed to
        ''' UpdateGlobalCalsavo.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetGlobalCustomColumnResult As dsCommonCalsavo.GlobalCalsavoViewDataTable
    End Class

    ''' <summary>
    ''' No arguments.
    ''' </summary>
    <MessageContract(WrapperName:="GetGlobalSequenceView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetGlobalSequenceViewRequest
    End Class

    <MessageContract(WrapperName:="GetGlobalSequenceViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetGlobalSequenceViewResponse
        ''' <summary>
        ''' Returns the global sequence view table.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetGlobalSequenceViewResult As dsCommonCalsavo.v_GlobalSequenceDataTable
    End Class

    <MessageContract(WrapperName:="UpdateGlobalCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateGlobalCalsavoRequest
        ''' <summary>
        ''' Carries the global table back, in the type returned by GlobalData and GetGlobalCalsavo.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsCommonCalsavo.GlobalCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateGlobalCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateGlobalCalsavoResponse
    End Class

    <MessageContract(WrapperName:="GetWorkDayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetWorkDayResponse
        ''' <summary>
        ''' Date is a value type, so no IsNullable; the reply always holds a date value.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public GetWorkDayResult As Date
    End Class

    <MessageContract(WrapperName:="GetDescResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDescResponse
        ''' <summary>
        ''' The description is returned as a string and can arrive as nil.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetDescResult As String
    End Class

    <MessageContract(WrapperName:="GetCompanySetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCompanySettingRequest
        ''' <summary>
        ''' The setting is selected by a name string sent as v_strSettingName.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_strSettingName As String
    End Class

    <MessageContract(WrapperName:="FendarenRunningNoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class FendarenRunningNoResponse
        ''' <summary>
        ''' The running number is returned as a string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public FendarenRunningNoResult As String
    End Class

    <MessageContract(WrapperName:="GetClosingDateHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClosingDateHstRequest
        ''' <summary>
        ''' A Date argument, so it cannot be Nothing and is sent with its default value if unset.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public v_dtDate As Date
    End Class

    <MessageContract(WrapperName:="GetClosingDateHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetClosingDateHstResponse
        ''' <summary>
        ''' Same ClosingDateHst table type as GetPrevClosingDateHstResponse.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetClosingDateHstResult As dsCommonCalsavo.ClosingDateHstDataTable
    End Class

    ''' <summary>
    ''' The wrapper name must stay spelled as written, since the service matches it exactly.
    ''' </summary>
    <MessageContract(WrapperName:="GetProcessSequecebyRootScript", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetProcessSequecebyRootScriptRequest
        ''' <summary>
        ''' The three process sequence requests share this argument name and the result table type;
        ''' only their wrapper names tell them apart.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRootScript As String
    End Class

    <MessageContract(WrapperName:="GetProcessSequecebyRootScriptResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetProcessSequecebyRootScriptResponse
        ''' <summary>
        ''' Process sequence table for one root script.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetProcessSequecebyRootScriptResult As dsCommonCalsavo.ProcessSequenceCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetNonSelectedScriptByRootScript", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetNonSelectedScriptByRootScriptRequest
        ''' <summary>
        ''' Same argument element as the other process sequence lookups.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRootScript As String
    End Class

    <MessageContract(WrapperName:="GetNonSelectedScriptByRootScriptResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetNonSelectedScriptByRootScriptResponse
        ''' <summary>
        ''' Same process sequence table type, holding the rows the service selects for this
        ''' operation.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetNonSelectedScriptByRootScriptResult As dsCommonCalsavo.ProcessSequenceCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAllProcessSequecebyRootScript", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAllProcessSequecebyRootScriptRequest
        ''' <summary>
        ''' Same v_sRootScript argument element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sRootScript As String
    End Class

    <MessageContract(WrapperName:="GetAllProcessSequecebyRootScriptResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAllProcessSequecebyRootScriptResponse
        ''' <summary>
        ''' Same table type as the other two process sequence results.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAllProcessSequecebyRootScriptResult As dsCommonCalsavo.ProcessSequenceCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateProcessSequenceCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateProcessSequenceCalsavoResponse
        ''' <summary>
        ''' Boolean is a value type, so no IsNullable; the reply carries True or False.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public UpdateProcessSequenceCalsavoResult As Boolean
    End Class

    ''' <summary>
    ''' Empty reply: an upload returns no value.
    ''' </summary>
    <MessageContract(WrapperName:="UploadFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UploadFileResponse
    End Class

    <MessageContract(WrapperName:="DownloadFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DownloadFileResponse
        ''' <summary>
        ''' Not a body member, so it is never serialized itself; the message body goes through
        ''' DownloadFileBytes, which reads and fills this stream.
        ''' </summary>
        Public DownloadFileResult As System.IO.Stream
        ''' <summary>The body: the file's bytes (Mono's XmlSerializer cannot write a Stream member).</summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public Property DownloadFileBytes As Byte()
            Get
                ' Returns Nothing when no stream has been set, so no byte array is produced.
                If DownloadFileResult Is Nothing Then Return Nothing
                ' Copies from the stream's current position to its end. For a 10-byte stream at
                ' position 0 this gives a 10-byte array, but a second read of the same stream
                ' starts at the end and gives 0 bytes.
                Dim ms As New System.IO.MemoryStream()
                DownloadFileResult.CopyTo(ms)
                Return ms.ToArray()
            End Get
            Set
                ' A Nothing value is turned into an empty stream, so after setting Nothing the
                ' stream is not Nothing and the getter returns a zero-length array instead.
                DownloadFileResult = New System.IO.MemoryStream(If(value, New Byte() {}))
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same argument shape as GetClosingDateHstRequest; only the wrapper name selects the
    ''' previous-date operation.
    ''' </summary>
    <MessageContract(WrapperName:="GetPrevClosingDateHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPrevClosingDateHstRequest
        ''' <summary>
        ''' A value-type Date, so it is sent even when unset, with its default value.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public v_dtDate As Date
    End Class

    <MessageContract(WrapperName:="GetPrevClosingDateHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPrevClosingDateHstResponse
        ''' <summary>
        ''' Same ClosingDateHst table type as GetClosingDateHstResponse.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetPrevClosingDateHstResult As dsCommonCalsavo.ClosingDateHstDataTable
    End Class

    <MessageContract(WrapperName:="GetWeekDayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetWeekDayResponse
        ''' <summary>
        ''' Returns a Date; as a value type it has no nil form.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public GetWeekDayResult As Date
    End Class

    <MessageContract(WrapperName:="GetEPFTrnCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetEPFTrnCodeResponse
        ''' <summary>
        ''' The transaction code is returned as a string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetEPFTrnCodeResult As String
    End Class

    <MessageContract(WrapperName:="GetCompanysdfbyCompanyID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCompanysdfbyCompanyIDRequest
        ''' <summary>
        ''' The company is chosen by a string element named v_sID.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sID As String
    End Class

    <MessageContract(WrapperName:="GetCompanysdfbyCompanyIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCompanysdfbyCompanyIDResponse
        ''' <summary>
        ''' Its table type pairs with UpdatecompanyCalsavoRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCompanysdfbyCompanyIDResult As dsCommonCalsavo.aaAAACompanyCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdatecompanyCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatecompanyCalsavoRequest
        ''' <summary>
        ''' The wrapper name has a lowercase "company" and must match the service exactly.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsCommonCalsavo.aaAAACompanyCalsavoDataTable
    End Class

    ''' <summary>
    ''' Empty reply.
    ''' </summary>
    <MessageContract(WrapperName:="UpdatecompanyCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatecompanyCalsavoResponse
    End Class

    <MessageContract(WrapperName:="GetCommonHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCommonHolidayRequest
        ''' <summary>
        ''' Holidays are selected by a country ID string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_CountryID As String
    End Class

    <MessageContract(WrapperName:="GetCommonHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCommonHolidayResponse
        ''' <summary>
        ''' Same common holiday table type as GetSingleCommonHolidayResponse and
        ''' UpdateCommonHolidayCalsavoRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCommonHolidayResult As dsCommonCalsavo.aaAAACommonHolidayCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetSingleCommonHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSingleCommonHolidayResponse
        ''' <summary>
        ''' Uses the same table type as the full list; how many rows it holds depends on the
        ''' service.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSingleCommonHolidayResult As dsCommonCalsavo.aaAAACommonHolidayCalsavoDataTable
    End Class

    ''' <summary>
    ''' Empty reply: adding returns no value.
    ''' </summary>
    <MessageContract(WrapperName:="AddCommonHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AddCommonHolidayResponse
    End Class

    <MessageContract(WrapperName:="UpdateCommonHolidayCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCommonHolidayCalsavoRequest
        ''' <summary>
        ''' Carries the common holiday table back in the type the lookups return.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsCommonCalsavo.aaAAACommonHolidayCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCommonHolidayCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCommonHolidayCalsavoResponse
    End Class

    ''' <summary>
    ''' Empty reply: deleting returns no value.
    ''' </summary>
    <MessageContract(WrapperName:="DeleteCommonHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DeleteCommonHolidayResponse
    End Class

    <MessageContract(WrapperName:="GetHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetHolidayResponse
        ''' <summary>
        ''' The public holiday table type, which differs from the common holiday one and pairs with
        ''' UpdatePublicHolidayCalsavoRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetHolidayResult As dsCommonCalsavo.aaAAAHolidayCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetSingleHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSingleHolidayResponse
        ''' <summary>
        ''' Same holiday table type as GetHolidayResponse.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSingleHolidayResult As dsCommonCalsavo.aaAAAHolidayCalsavoDataTable
    End Class

    ''' <summary>
    ''' Empty reply.
    ''' </summary>
    <MessageContract(WrapperName:="AddPublicHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AddPublicHolidayResponse
    End Class

    <MessageContract(WrapperName:="UpdatePublicHolidayCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatePublicHolidayCalsavoRequest
        ''' <summary>
        ''' Carries the public holiday table back to the service.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsCommonCalsavo.aaAAAHolidayCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdatePublicHolidayCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdatePublicHolidayCalsavoResponse
    End Class

    ''' <summary>
    ''' Empty reply.
    ''' </summary>
    <MessageContract(WrapperName:="DeletePublicHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DeletePublicHolidayResponse
    End Class

    <MessageContract(WrapperName:="CreateDataTableByTableName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class CreateDataTableByTableNameRequest
        ''' <summary>
        ''' The table is chosen by a name string sent as tableName.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public tableName As String
    End Class

    <MessageContract(WrapperName:="CreateDataTableByTableNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class CreateDataTableByTableNameResponse
        ''' <summary>
        ''' An untyped DataTable whose columns depend on the table name requested, so readers must
        ''' look columns up by name.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public CreateDataTableByTableNameResult As System.Data.DataTable
    End Class

    ''' <summary>
    ''' Empty reply: inserting returns no value.
    ''' </summary>
    <MessageContract(WrapperName:="InsertByDataTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class InsertByDataTableResponse
    End Class

    <MessageContract(WrapperName:="GetDefBankAccNoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDefBankAccNoResponse
        ''' <summary>
        ''' The account number comes back as a string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetDefBankAccNoResult As String
    End Class

    <MessageContract(WrapperName:="GetFundCompanyID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCompanyIDRequest
        ''' <summary>
        ''' The fund code is sent as v_sFundCode.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundCode As String
    End Class

    <MessageContract(WrapperName:="GetFundCompanyIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundCompanyIDResponse
        ''' <summary>
        ''' The company ID is returned as a string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundCompanyIDResult As String
    End Class

    <MessageContract(WrapperName:="GetAccountCompanyID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountCompanyIDRequest
        ''' <summary>
        ''' The account code is sent as v_sAccountCode.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAccountCode As String
    End Class

    <MessageContract(WrapperName:="GetAccountCompanyIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountCompanyIDResponse
        ''' <summary>
        ''' Returns the company ID as a string, in the same shape as GetFundCompanyIDResponse.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountCompanyIDResult As String
    End Class

End Namespace
