' A WCF client proxy for the general reporting service contract, built on ClientBase, exposes most
' remote operations as a pair of members on one class. The request-message member forwards a
' prebuilt request object to MyBase.Channel. Its companion overload takes plain arguments, copies
' them into a new request object, calls the first member through the IGeneralService interface and
' unwraps the Result property of the response. Lookups return typed dsGeneralCALSAVO tables, an
' untyped DataTable, a String or a Date, while the Update and mail operations are Subs that drop
' the response. Every call on an instance goes through that instance's one channel, set up by
' whichever constructor built it, so once that channel has faulted, later calls on the same
' instance fail too.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel

Namespace RS_ReportingService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GeneralServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_ReportingService.IGeneralService)
        Implements CalteNia.RS_ReportingService.IGeneralService
        
        ''' <summary>
        ''' Reads the single client endpoint for IGeneralService from the application configuration;
        ''' WCF throws if the configuration holds no endpoint for that contract or more than one,
        ''' and then one of the named-endpoint constructors below is needed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name of a client endpoint element whose
        ''' contract is IGeneralService; binding, behaviour and address all come from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviour of the named configuration element but replaces its
        ''' address with remoteAddress, a URI string that is parsed into an EndpointAddress during
        ''' construction, so a malformed string fails here rather than at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the overload above, for a caller that already holds an EndpointAddress object
        ''' instead of a URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all: the caller supplies both the binding and the
        ''' address, which lets code build clients entirely at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from the editor's member list at default settings, this member takes a complete
        ''' request message and is the point where the call actually leaves the process; the
        ''' plain-argument overload below feeds into it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_GetCounterPartybyCPCode(ByVal request As CalteNia.RS_ReportingService.GetCounterPartybyCPCodeRequest) As CalteNia.RS_ReportingService.GetCounterPartybyCPCodeResponse Implements CalteNia.RS_ReportingService.IGeneralService.GetCounterPartybyCPCode
            ' ClientBase creates and opens the channel on first use and reuses it afterwards, so
            ' the first call on a new instance also pays the connection set-up cost.
            Return MyBase.Channel.GetCounterPartybyCPCode(request)
        End Function
        
        ''' <summary>
        ''' Worked path: GetCounterPartybyCPCode("C01") sets V_sCPCode to "C01" on a fresh request,
        ''' sends it, and returns the response's GetCounterPartybyCPCodeResult table. No check is
        ''' made on the code here, so Nothing goes to the service unchanged, and what comes back for
        ''' a code that matches nothing is decided there.
        ''' </summary>
        Public Function GetCounterPartybyCPCode(ByVal V_sCPCode As String) As dsGeneralCALSAVO.CounterPartyCalsavoDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetCounterPartybyCPCodeRequest = New CalteNia.RS_ReportingService.GetCounterPartybyCPCodeRequest()
            inValue.V_sCPCode = V_sCPCode
            ' Casting Me to IGeneralService dispatches through the interface to the
            ' request-message member above, whatever public name that member carries, so both
            ' members of the pair share one path to the channel.
            Dim retVal As CalteNia.RS_ReportingService.GetCounterPartybyCPCodeResponse = CType(Me,CalteNia.RS_ReportingService.IGeneralService).GetCounterPartybyCPCode(inValue)
            ' Under Option Strict Off at the top of the file, a mismatch between the Result
            ' property's type and this function's declared return type would be converted
            ' implicitly at run time instead of being rejected at compile time.
            Return retVal.GetCounterPartybyCPCodeResult
        End Function
        
        ''' <summary>
        ''' The contract declares a response message for this update, so the call is request-reply:
        ''' the caller blocks until the service answers, and a service fault surfaces here as an
        ''' exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_UpdateCounterParty(ByVal request As calteNia.RS_ReportingService.UpdateCounterPartyRequest) As calteNia.RS_ReportingService.UpdateCounterPartyResponse Implements calteNia.RS_ReportingService.IGeneralService.UpdateCounterParty
            Return MyBase.Channel.UpdateCounterParty(request)
        End Function
        
        ''' <summary>
        ''' The caller's table object goes into the request as it is; nothing here filters rows or
        ''' calls AcceptChanges, so after the call the table's row states on the caller's side are
        ''' the same as before.
        ''' </summary>
        Public Sub UpdateCounterParty(ByVal v_DT As CalteNia.RS_ReportingService.dsGeneralCALSAVO.CounterPartyCalsavoDataTable)
            ' VB names are case-insensitive, so calteNia and CalteNia are the same
            ' namespace, and the fully qualified parameter type above equals the short
            ' dsGeneralCALSAVO form used elsewhere.
            Dim inValue As calteNia.RS_ReportingService.UpdateCounterPartyRequest = New calteNia.RS_ReportingService.UpdateCounterPartyRequest()
            inValue.v_DT = v_DT
            ' The returned UpdateCounterPartyResponse is discarded because the Sub has nothing to
            ' return; only an exception tells the caller that the update failed.
            CType(Me,calteNia.RS_ReportingService.IGeneralService).UpdateCounterParty(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_GetCurrencyByCode(ByVal request As calteNia.RS_ReportingService.GetCurrencyByCodeRequest) As calteNia.RS_ReportingService.GetCurrencyByCodeResponse Implements calteNia.RS_ReportingService.IGeneralService.GetCurrencyByCode
            Return MyBase.Channel.GetCurrencyByCode(request)
        End Function
        
        ''' <summary>
        ''' v_sCurr is copied into the request unchanged, so the case and any spaces in the code
        ''' reach the service exactly as typed; any normalizing has to be done by the caller or the
        ''' service.
        ''' </summary>
        Public Function GetCurrencyByCode(ByVal v_sCurr As String) As dsGeneralCALSAVO.CurrencyCalsavoDataTable
            Dim inValue As calteNia.RS_ReportingService.GetCurrencyByCodeRequest = New calteNia.RS_ReportingService.GetCurrencyByCodeRequest()
            inValue.v_sCurr = v_sCurr
            Dim retVal As calteNia.RS_ReportingService.GetCurrencyByCodeResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetCurrencyByCode(inValue)
            Return retVal.GetCurrencyByCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_UpdateCurrency(ByVal request As calteNia.RS_ReportingService.UpdateCurrencyRequest) As calteNia.RS_ReportingService.UpdateCurrencyResponse Implements calteNia.RS_ReportingService.IGeneralService.UpdateCurrency
            Return MyBase.Channel.UpdateCurrency(request)
        End Function
        
        ''' <summary>
        ''' Takes the same CurrencyCalsavoDataTable type that GetCurrencyByCode returns, so a table
        ''' fetched there, edited and passed back here needs no conversion.
        ''' </summary>
        Public Sub UpdateCurrency(ByVal v_DT As dsGeneralCALSAVO.CurrencyCalsavoDataTable)
            Dim inValue As calteNia.RS_ReportingService.UpdateCurrencyRequest = New calteNia.RS_ReportingService.UpdateCurrencyRequest()
            inValue.v_DT = v_DT
            CType(Me,calteNia.RS_ReportingService.IGeneralService).UpdateCurrency(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_GetBenchmarkbyBenchmark(ByVal request As calteNia.RS_ReportingService.GetBenchmarkbyBenchmarkRequest) As calteNia.RS_ReportingService.GetBenchmarkbyBenchmarkResponse Implements calteNia.RS_ReportingService.IGeneralService.GetBenchmarkbyBenchmark
            Return MyBase.Channel.GetBenchmarkbyBenchmark(request)
        End Function
        
        ''' <summary>
        ''' The lookup key is copied into v_sBenchmark and the table is unwrapped from
        ''' GetBenchmarkbyBenchmarkResult; the result is not checked for Nothing here.
        ''' </summary>
        Public Function GetBenchmarkbyBenchmark(ByVal v_sBenchmark As String) As dsGeneralCALSAVO.BenchMarkCalsavoDataTable
            Dim inValue As calteNia.RS_ReportingService.GetBenchmarkbyBenchmarkRequest = New calteNia.RS_ReportingService.GetBenchmarkbyBenchmarkRequest()
            inValue.v_sBenchmark = v_sBenchmark
            Dim retVal As calteNia.RS_ReportingService.GetBenchmarkbyBenchmarkResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetBenchmarkbyBenchmark(inValue)
            Return retVal.GetBenchmarkbyBenchmarkResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_UpdateBenchmark(ByVal request As calteNia.RS_ReportingService.UpdateBenchmarkRequest) As calteNia.RS_ReportingService.UpdateBenchmarkResponse Implements calteNia.RS_ReportingService.IGeneralService.UpdateBenchmark
            Return MyBase.Channel.UpdateBenchmark(request)
        End Function
        
        ''' <summary>
        ''' Same round trip as the other Update members: a BenchMarkCalsavoDataTable obtained from
        ''' GetBenchmarkbyBenchmark can be edited and sent back through this Sub unchanged in type.
        ''' </summary>
        Public Sub UpdateBenchmark(ByVal v_DT As dsGeneralCALSAVO.BenchMarkCalsavoDataTable)
            Dim inValue As calteNia.RS_ReportingService.UpdateBenchmarkRequest = New calteNia.RS_ReportingService.UpdateBenchmarkRequest()
            inValue.v_DT = v_DT
            CType(Me,calteNia.RS_ReportingService.IGeneralService).UpdateBenchmark(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_GetCampaignSdfbyCampaignCode(ByVal request As calteNia.RS_ReportingService.GetCampaignSdfbyCampaignCodeRequest) As calteNia.RS_ReportingService.GetCampaignSdfbyCampaignCodeResponse Implements calteNia.RS_ReportingService.IGeneralService.GetCampaignSdfbyCampaignCode
            Return MyBase.Channel.GetCampaignSdfbyCampaignCode(request)
        End Function
        
        ''' <summary>
        ''' The campaign, charge code and plan lookups follow one shape: one String key in, one
        ''' typed table out. The table is passed through without a Nothing check, so callers should
        ''' test the result before reading its Rows.
        ''' </summary>
        Public Function GetCampaignSdfbyCampaignCode(ByVal v_sCampaignCode As String) As dsGeneralCALSAVO.CampaignCalsavoDataTable
            Dim inValue As calteNia.RS_ReportingService.GetCampaignSdfbyCampaignCodeRequest = New calteNia.RS_ReportingService.GetCampaignSdfbyCampaignCodeRequest()
            inValue.v_sCampaignCode = v_sCampaignCode
            Dim retVal As calteNia.RS_ReportingService.GetCampaignSdfbyCampaignCodeResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetCampaignSdfbyCampaignCode(inValue)
            Return retVal.GetCampaignSdfbyCampaignCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_UpdateCampaignCalsavo(ByVal request As calteNia.RS_ReportingService.UpdateCampaignCalsavoRequest) As calteNia.RS_ReportingService.UpdateCampaignCalsavoResponse Implements calteNia.RS_ReportingService.IGeneralService.UpdateCampaignCalsavo
            Return MyBase.Channel.UpdateCampaignCalsavo(request)
        End Function
        
        ''' <summary>
        ''' The lookup above is named with Sdf and this update with Calsavo, but both use
        ''' CampaignCalsavoDataTable, so the fetched table fits this parameter directly.
        ''' </summary>
        Public Sub UpdateCampaignCalsavo(ByVal v_DT As dsGeneralCALSAVO.CampaignCalsavoDataTable)
            Dim inValue As calteNia.RS_ReportingService.UpdateCampaignCalsavoRequest = New calteNia.RS_ReportingService.UpdateCampaignCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,calteNia.RS_ReportingService.IGeneralService).UpdateCampaignCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_GetChargeCodeSdfbyChargeCode(ByVal request As calteNia.RS_ReportingService.GetChargeCodeSdfbyChargeCodeRequest) As calteNia.RS_ReportingService.GetChargeCodeSdfbyChargeCodeResponse Implements calteNia.RS_ReportingService.IGeneralService.GetChargeCodeSdfbyChargeCode
            Return MyBase.Channel.GetChargeCodeSdfbyChargeCode(request)
        End Function
        
        ''' <summary>
        ''' Worked path: GetChargeCodeSdfbyChargeCode("CC1") sends a request whose v_sChargeCode is
        ''' "CC1" and returns the ChargeCodeCalsavoDataTable found in
        ''' GetChargeCodeSdfbyChargeCodeResult.
        ''' </summary>
        Public Function GetChargeCodeSdfbyChargeCode(ByVal v_sChargeCode As String) As dsGeneralCALSAVO.ChargeCodeCalsavoDataTable
            Dim inValue As calteNia.RS_ReportingService.GetChargeCodeSdfbyChargeCodeRequest = New calteNia.RS_ReportingService.GetChargeCodeSdfbyChargeCodeRequest()
            inValue.v_sChargeCode = v_sChargeCode
            Dim retVal As calteNia.RS_ReportingService.GetChargeCodeSdfbyChargeCodeResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetChargeCodeSdfbyChargeCode(inValue)
            Return retVal.GetChargeCodeSdfbyChargeCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_UpdateChargeCode(ByVal request As calteNia.RS_ReportingService.UpdateChargeCodeRequest) As calteNia.RS_ReportingService.UpdateChargeCodeResponse Implements calteNia.RS_ReportingService.IGeneralService.UpdateChargeCode
            Return MyBase.Channel.UpdateChargeCode(request)
        End Function
        
        Public Sub UpdateChargeCode(ByVal v_DT As dsGeneralCALSAVO.ChargeCodeCalsavoDataTable)
            Dim inValue As calteNia.RS_ReportingService.UpdateChargeCodeRequest = New calteNia.RS_ReportingService.UpdateChargeCodeRequest()
            inValue.v_DT = v_DT
            ' As with every Update Sub here, the response is dropped, and a failure is reported
            ' only as an exception raised from this call.
            CType(Me,calteNia.RS_ReportingService.IGeneralService).UpdateChargeCode(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_GetPlanSdfbyPlanCode(ByVal request As calteNia.RS_ReportingService.GetPlanSdfbyPlanCodeRequest) As calteNia.RS_ReportingService.GetPlanSdfbyPlanCodeResponse Implements calteNia.RS_ReportingService.IGeneralService.GetPlanSdfbyPlanCode
            Return MyBase.Channel.GetPlanSdfbyPlanCode(request)
        End Function
        
        ''' <summary>
        ''' The argument is named v_sPlan, and the request field of the same name is set from it,
        ''' even though the operation name refers to a plan code.
        ''' </summary>
        Public Function GetPlanSdfbyPlanCode(ByVal v_sPlan As String) As dsGeneralCALSAVO.PlanCalsavoDataTable
            Dim inValue As calteNia.RS_ReportingService.GetPlanSdfbyPlanCodeRequest = New calteNia.RS_ReportingService.GetPlanSdfbyPlanCodeRequest()
            inValue.v_sPlan = v_sPlan
            Dim retVal As calteNia.RS_ReportingService.GetPlanSdfbyPlanCodeResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetPlanSdfbyPlanCode(inValue)
            Return retVal.GetPlanSdfbyPlanCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_UpdatePlanCalsavo(ByVal request As calteNia.RS_ReportingService.UpdatePlanCalsavoRequest) As calteNia.RS_ReportingService.UpdatePlanCalsavoResponse Implements calteNia.RS_ReportingService.IGeneralService.UpdatePlanCalsavo
            Return MyBase.Channel.UpdatePlanCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes the PlanCalsavoDataTable type returned by GetPlanSdfbyPlanCode, so a fetched plan
        ''' table can be edited and sent back directly.
        ''' </summary>
        Public Sub UpdatePlanCalsavo(ByVal v_DT As dsGeneralCALSAVO.PlanCalsavoDataTable)
            Dim inValue As calteNia.RS_ReportingService.UpdatePlanCalsavoRequest = New calteNia.RS_ReportingService.UpdatePlanCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,calteNia.RS_ReportingService.IGeneralService).UpdatePlanCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_GetRunningNoPrefbyPrefix(ByVal request As calteNia.RS_ReportingService.GetRunningNoPrefbyPrefixRequest) As calteNia.RS_ReportingService.GetRunningNoPrefbyPrefixResponse Implements calteNia.RS_ReportingService.IGeneralService.GetRunningNoPrefbyPrefix
            Return MyBase.Channel.GetRunningNoPrefbyPrefix(request)
        End Function
        
        ''' <summary>
        ''' The table type aaAAARunningNoPrefCalsavoDataTable is the same here and in
        ''' UpdateRunningNoPrefbyPrefix below, so a fetched table can be edited and passed straight
        ''' back.
        ''' </summary>
        Public Function GetRunningNoPrefbyPrefix(ByVal v_sPrefix As String) As dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable
            Dim inValue As calteNia.RS_ReportingService.GetRunningNoPrefbyPrefixRequest = New calteNia.RS_ReportingService.GetRunningNoPrefbyPrefixRequest()
            inValue.v_sPrefix = v_sPrefix
            Dim retVal As calteNia.RS_ReportingService.GetRunningNoPrefbyPrefixResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetRunningNoPrefbyPrefix(inValue)
            Return retVal.GetRunningNoPrefbyPrefixResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_UpdateRunningNoPrefbyPrefix(ByVal request As calteNia.RS_ReportingService.UpdateRunningNoPrefbyPrefixRequest) As calteNia.RS_ReportingService.UpdateRunningNoPrefbyPrefixResponse Implements calteNia.RS_ReportingService.IGeneralService.UpdateRunningNoPrefbyPrefix
            Return MyBase.Channel.UpdateRunningNoPrefbyPrefix(request)
        End Function
        
        ''' <summary>
        ''' Despite byPrefix in the name, the only argument is the table; no separate prefix is
        ''' sent, so the service works from the table's contents alone.
        ''' </summary>
        Public Sub UpdateRunningNoPrefbyPrefix(ByVal v_DT As dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable)
            Dim inValue As calteNia.RS_ReportingService.UpdateRunningNoPrefbyPrefixRequest = New calteNia.RS_ReportingService.UpdateRunningNoPrefbyPrefixRequest()
            inValue.v_DT = v_DT
            CType(Me,calteNia.RS_ReportingService.IGeneralService).UpdateRunningNoPrefbyPrefix(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnitOrderChargesDetails(ByVal request As calteNia.RS_ReportingService.GetUnitOrderChargesDetailsRequest) As calteNia.RS_ReportingService.GetUnitOrderChargesDetailsResponse Implements calteNia.RS_ReportingService.IGeneralService.GetUnitOrderChargesDetails
            Return MyBase.Channel.GetUnitOrderChargesDetails(request)
        End Function
        
        ''' <summary>
        ''' This returns an untyped DataTable rather than a dsGeneralCALSAVO table, so columns are
        ''' reached by name, and a column renamed on the service fails only at run time.
        ''' v_dGrossProceed is a Double, so amounts carry binary rounding: for example, 0.1 + 0.2
        ''' gives 0.30000000000000004, not 0.3.
        ''' </summary>
        Public Function GetUnitOrderChargesDetails(ByVal v_sFund As String, ByVal v_sAgent As String, ByVal v_dGrossProceed As Double, ByVal v_sPlanCode As String, ByVal v_sCampaign As String) As System.Data.DataTable
            ' The five arguments are copied one to one into request fields of the same names.
            ' Swapping v_sPlanCode and v_sCampaign at a call site still compiles, since both are
            ' String, and reaches the service with their roles reversed.
            Dim inValue As calteNia.RS_ReportingService.GetUnitOrderChargesDetailsRequest = New calteNia.RS_ReportingService.GetUnitOrderChargesDetailsRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sAgent = v_sAgent
            ' The amount is passed as given; no rounding to currency precision is done on this
            ' side.
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_sPlanCode = v_sPlanCode
            inValue.v_sCampaign = v_sCampaign
            Dim retVal As calteNia.RS_ReportingService.GetUnitOrderChargesDetailsResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetUnitOrderChargesDetails(inValue)
            Return retVal.GetUnitOrderChargesDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_GetReportTreeView(ByVal request As calteNia.RS_ReportingService.GetReportTreeViewRequest) As calteNia.RS_ReportingService.GetReportTreeViewResponse Implements calteNia.RS_ReportingService.IGeneralService.GetReportTreeView
            Return MyBase.Channel.GetReportTreeView(request)
        End Function
        
        ''' <summary>
        ''' GetReportTreeView and GetReportWizardbyRepGrp take the same v_sRepGrp key and return the
        ''' same table type but are separate contract operations. The rows each returns are decided
        ''' by the service, so the two are not interchangeable just because their signatures match.
        ''' </summary>
        Public Function GetReportTreeView(ByVal v_sRepGrp As String) As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As calteNia.RS_ReportingService.GetReportTreeViewRequest = New calteNia.RS_ReportingService.GetReportTreeViewRequest()
            inValue.v_sRepGrp = v_sRepGrp
            Dim retVal As calteNia.RS_ReportingService.GetReportTreeViewResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetReportTreeView(inValue)
            Return retVal.GetReportTreeViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReportList(ByVal request As calteNia.RS_ReportingService.GetReportListRequest) As calteNia.RS_ReportingService.GetReportListResponse Implements calteNia.RS_ReportingService.IGeneralService.GetReportList
            Return MyBase.Channel.GetReportList(request)
        End Function
        
        ''' <summary>
        ''' The operation takes no arguments, yet an empty request object is still built, because
        ''' the contract call needs a request message.
        ''' </summary>
        Public Function GetReportList() As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As calteNia.RS_ReportingService.GetReportListRequest = New calteNia.RS_ReportingService.GetReportListRequest()
            ' The cast selects the request-message overload GetReportList(request) through the
            ' interface; without it, a parameterless call on Me would bind back to this same
            ' function.
            Dim retVal As calteNia.RS_ReportingService.GetReportListResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetReportList(inValue)
            Return retVal.GetReportListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_GetReportWizardbyRepGrp(ByVal request As calteNia.RS_ReportingService.GetReportWizardbyRepGrpRequest) As calteNia.RS_ReportingService.GetReportWizardbyRepGrpResponse Implements calteNia.RS_ReportingService.IGeneralService.GetReportWizardbyRepGrp
            Return MyBase.Channel.GetReportWizardbyRepGrp(request)
        End Function
        
        Public Function GetReportWizardbyRepGrp(ByVal v_sRepGrp As String) As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As calteNia.RS_ReportingService.GetReportWizardbyRepGrpRequest = New calteNia.RS_ReportingService.GetReportWizardbyRepGrpRequest()
            inValue.v_sRepGrp = v_sRepGrp
            Dim retVal As calteNia.RS_ReportingService.GetReportWizardbyRepGrpResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetReportWizardbyRepGrp(inValue)
            Return retVal.GetReportWizardbyRepGrpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_GetReportWizardbyRepID(ByVal request As calteNia.RS_ReportingService.GetReportWizardbyRepIDRequest) As calteNia.RS_ReportingService.GetReportWizardbyRepIDResponse Implements calteNia.RS_ReportingService.IGeneralService.GetReportWizardbyRepID
            Return MyBase.Channel.GetReportWizardbyRepID(request)
        End Function
        
        ''' <summary>
        ''' The report ID travels as a String, so a caller holding a numeric ID must convert it
        ''' before the call.
        ''' </summary>
        Public Function GetReportWizardbyRepID(ByVal v_sRepID As String) As dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As calteNia.RS_ReportingService.GetReportWizardbyRepIDRequest = New calteNia.RS_ReportingService.GetReportWizardbyRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Dim retVal As calteNia.RS_ReportingService.GetReportWizardbyRepIDResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetReportWizardbyRepID(inValue)
            Return retVal.GetReportWizardbyRepIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_UpdateReportWizardCalsavo(ByVal request As calteNia.RS_ReportingService.UpdateReportWizardCalsavoRequest) As calteNia.RS_ReportingService.UpdateReportWizardCalsavoResponse Implements calteNia.RS_ReportingService.IGeneralService.UpdateReportWizardCalsavo
            Return MyBase.Channel.UpdateReportWizardCalsavo(request)
        End Function
        
        ''' <summary>
        ''' This Update names its parameter and request field dt instead of v_DT; the field name
        ''' follows the request type, so it must match that type and not the other Update members.
        ''' </summary>
        Public Sub UpdateReportWizardCalsavo(ByVal dt As dsGeneralCALSAVO.ReportWizardCalsavoDataTable)
            Dim inValue As calteNia.RS_ReportingService.UpdateReportWizardCalsavoRequest = New calteNia.RS_ReportingService.UpdateReportWizardCalsavoRequest()
            inValue.dt = dt
            CType(Me,calteNia.RS_ReportingService.IGeneralService).UpdateReportWizardCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEmailSetting(ByVal request As calteNia.RS_ReportingService.GetEmailSettingRequest) As calteNia.RS_ReportingService.GetEmailSettingResponse Implements calteNia.RS_ReportingService.IGeneralService.GetEmailSetting
            Return MyBase.Channel.GetEmailSetting(request)
        End Function
        
        ''' <summary>
        ''' Sends no key. What comes back is whatever the service selects without one, in the same
        ''' _EmailSettingDataTable type that GetEmailSettingbyID returns, so code that reads one
        ''' result can read the other.
        ''' </summary>
        Public Function GetEmailSetting() As dsGeneralCALSAVO._EmailSettingDataTable
            Dim inValue As calteNia.RS_ReportingService.GetEmailSettingRequest = New calteNia.RS_ReportingService.GetEmailSettingRequest()
            Dim retVal As calteNia.RS_ReportingService.GetEmailSettingResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetEmailSetting(inValue)
            Return retVal.GetEmailSettingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_GetEmailSettingbyID(ByVal request As calteNia.RS_ReportingService.GetEmailSettingbyIDRequest) As calteNia.RS_ReportingService.GetEmailSettingbyIDResponse Implements calteNia.RS_ReportingService.IGeneralService.GetEmailSettingbyID
            Return MyBase.Channel.GetEmailSettingbyID(request)
        End Function
        
        ''' <summary>
        ''' Worked path: GetEmailSettingbyID("S1") sets v_sSettID to "S1" and returns
        ''' GetEmailSettingbyIDResult, and the value is passed through without a Nothing check.
        ''' </summary>
        Public Function GetEmailSettingbyID(ByVal v_sSettID As String) As dsGeneralCALSAVO._EmailSettingDataTable
            Dim inValue As calteNia.RS_ReportingService.GetEmailSettingbyIDRequest = New calteNia.RS_ReportingService.GetEmailSettingbyIDRequest()
            inValue.v_sSettID = v_sSettID
            Dim retVal As calteNia.RS_ReportingService.GetEmailSettingbyIDResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetEmailSettingbyID(inValue)
            Return retVal.GetEmailSettingbyIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IGeneralService_UpdateEmailSetting(ByVal request As calteNia.RS_ReportingService.UpdateEmailSettingRequest) As calteNia.RS_ReportingService.UpdateEmailSettingResponse Implements calteNia.RS_ReportingService.IGeneralService.UpdateEmailSetting
            Return MyBase.Channel.UpdateEmailSetting(request)
        End Function
        
        ''' <summary>
        ''' Takes the same _EmailSettingDataTable type that both email-setting lookups return, so an
        ''' edited result can be sent back directly.
        ''' </summary>
        Public Sub UpdateEmailSetting(ByVal v_DT As dsGeneralCALSAVO._EmailSettingDataTable)
            Dim inValue As calteNia.RS_ReportingService.UpdateEmailSettingRequest = New calteNia.RS_ReportingService.UpdateEmailSettingRequest()
            inValue.v_DT = v_DT
            CType(Me,calteNia.RS_ReportingService.IGeneralService).UpdateEmailSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMailWithAttachments(ByVal request As calteNia.RS_ReportingService.SendMailWithAttachmentsRequest) As calteNia.RS_ReportingService.SendMailWithAttachmentsResponse Implements calteNia.RS_ReportingService.IGeneralService.SendMailWithAttachments
            Return MyBase.Channel.SendMailWithAttachments(request)
        End Function
        
        ''' <summary>
        ''' No mail connection is made in this process: every argument, including Host, Port,
        ''' Username and Password, is copied into the request and sent to the service.
        ''' </summary>
        Public Sub SendMailWithAttachments(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal Subject As String, ByVal body As String, ByVal ov_sAttachmentFiles As String, ByVal ov_sCC As String, ByVal ov_sBCC As String)
            Dim inValue As calteNia.RS_ReportingService.SendMailWithAttachmentsRequest = New calteNia.RS_ReportingService.SendMailWithAttachmentsRequest()
            inValue.Host = Host
            inValue.Username = Username
            inValue.Password = Password
            inValue.MailFrom = MailFrom
            inValue.Port = Port
            inValue.MailTo = MailTo
            inValue.Subject = Subject
            inValue.body = body
            ' ov_sAttachmentFiles, ov_sCC and ov_sBCC each go over as one String. Only the string
            ' is sent, not any file contents, and how several entries inside one string are
            ' separated is up to the service.
            inValue.ov_sAttachmentFiles = ov_sAttachmentFiles
            inValue.ov_sCC = ov_sCC
            inValue.ov_sBCC = ov_sBCC
            CType(Me,calteNia.RS_ReportingService.IGeneralService).SendMailWithAttachments(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetActiveCampaignCode(ByVal request As calteNia.RS_ReportingService.GetActiveCampaignCodeRequest) As calteNia.RS_ReportingService.GetActiveCampaignCodeResponse Implements calteNia.RS_ReportingService.IGeneralService.GetActiveCampaignCode
            Return MyBase.Channel.GetActiveCampaignCode(request)
        End Function
        
        ''' <summary>
        ''' v_dtTradeDate is sent as a full Date, including its time of day; nothing here truncates
        ''' it to midnight.
        ''' </summary>
        Public Function GetActiveCampaignCode(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sPlanCode As String, ByVal v_sAgentCode As String) As String
            Dim inValue As calteNia.RS_ReportingService.GetActiveCampaignCodeRequest = New calteNia.RS_ReportingService.GetActiveCampaignCodeRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPlanCode = v_sPlanCode
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As calteNia.RS_ReportingService.GetActiveCampaignCodeResponse = CType(Me,calteNia.RS_ReportingService.IGeneralService).GetActiveCampaignCode(inValue)
            ' The result is a plain String taken from GetActiveCampaignCodeResult, so it can be
            ' Nothing and is not checked here; callers should allow for that before comparing it.
            Return retVal.GetActiveCampaignCodeResult
        End Function
        
        ''' <summary>
        ''' The contract declares this operation without request or response wrappers, so the Date
        ''' goes straight to the channel and the Date result comes straight back. There is only one
        ''' member for it, with nothing to wrap or unwrap.
        ''' </summary>
        Public Function GetLastMonthCloseDate(ByVal v_dtDate As Date) As Date Implements calteNia.RS_ReportingService.IGeneralService.GetLastMonthCloseDate
            ' Date is a value type, so unlike the table and String results elsewhere in this
            ' class, this result can never be Nothing.
            Return MyBase.Channel.GetLastMonthCloseDate(v_dtDate)
        End Function
    End Class
End Namespace
