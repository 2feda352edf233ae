' Wraps a remote general-utilities service in a client object that lets callers look up and save
' counterparties, currencies, rates, benchmarks, campaigns, charge codes, plans, running-number
' prefixes, report wizard entries, email settings and attributes, and send mail. Each operation
' has a method that takes a request object and hands it straight to the channel held by
' ClientBase. Most also have a plain-parameter method that packs its arguments into a new request,
' calls the first method through the IGeneralService interface, and returns the one result field.
' Each Update call takes the same dsGeneralCALSAVO table type that a matching read returns, so a
' caller can fetch a table, edit its rows and send it back. The class has no fields of its own:
' one instance shares the base class's channel and endpoint across every call. Every call blocks
' until the reply arrives, and nothing here catches exceptions, so transport or service faults
' reach the caller.
Option Strict On
Option Explicit On


Namespace RS_UtilitiesService
    
    ''' <summary>
    ''' The class is both the holder of the channel, through ClientBase(Of IGeneralService), and an
    ''' implementation of that same contract, which is why the wrappers below can cast Me to the
    ''' interface. DebuggerStepThrough makes the debugger step over these methods instead of into
    ''' them, so to see what is sent, inspect the request object in the calling code or on the
    ''' service side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GeneralServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_UtilitiesService.IGeneralService)
        Implements CalteNia.RS_UtilitiesService.IGeneralService
        
        ''' <summary>
        ''' Reads the client endpoint for this contract from the application configuration.
        ''' ClientBase throws if the configuration holds no endpoint for the contract, or more than
        ''' one, because it cannot choose.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element whose name matches endpointConfigurationName. The binding,
        ''' address and behaviors all come from that element, and a name that is not found raises an
        ''' error when the client is built.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named endpoint element but replaces its address
        ''' with remoteAddress, which must be a valid absolute URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the EndpointAddress object can also carry identity and
        ''' headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no endpoint configuration at all. The binding and address are supplied entirely in
        ''' code, which suits callers that build the connection at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the interface member itself, given a prefixed name so that the public name
        ''' GetCounterPartybyCPCode stays free for the string overload below. EditorBrowsable
        ''' Advanced hides it from default IntelliSense lists. It passes the request to the channel
        ''' unchanged, with no checks.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetCounterPartybyCPCode(ByVal request As CalteNia.RS_UtilitiesService.GetCounterPartybyCPCodeRequest) As CalteNia.RS_UtilitiesService.GetCounterPartybyCPCodeResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetCounterPartybyCPCode
            Return MyBase.Channel.GetCounterPartybyCPCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up counterparty rows by code and returns the typed table, which UpdateCounterParty
        ''' accepts after the caller edits it.
        ''' </summary>
        Public Function GetCounterPartybyCPCode(ByVal V_sCPCode As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.CounterPartyCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetCounterPartybyCPCodeRequest = New CalteNia.RS_UtilitiesService.GetCounterPartybyCPCodeRequest()
            inValue.V_sCPCode = V_sCPCode
            ' The cast to IGeneralService is what sends the call to the prefixed method above.
            ' Calling Me.GetCounterPartybyCPCode(inValue) would not compile, because the only
            ' public overload with that name takes a String.
            Dim retVal As CalteNia.RS_UtilitiesService.GetCounterPartybyCPCodeResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetCounterPartybyCPCode(inValue)
            ' Only the result field is read from the response. Nothing checks it here, so whatever
            ' the service sends back, a null included, goes to the caller.
            Return retVal.GetCounterPartybyCPCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdateCounterParty(ByVal request As CalteNia.RS_UtilitiesService.UpdateCounterPartyRequest) As CalteNia.RS_UtilitiesService.UpdateCounterPartyResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdateCounterParty
            Return MyBase.Channel.UpdateCounterParty(request)
        End Function
        
        ''' <summary>
        ''' Sends an edited counterparty table back to the service. The table is placed on the
        ''' request as given; there is no null check and no filtering of unchanged rows here.
        ''' </summary>
        Public Sub UpdateCounterParty(ByVal v_DT As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.CounterPartyCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateCounterPartyRequest = New CalteNia.RS_UtilitiesService.UpdateCounterPartyRequest()
            inValue.v_DT = v_DT
            ' The response is stored but never read. Since the contract defines a response, the
            ' call still waits for the reply, and a service fault is raised as an exception before
            ' the sub returns.
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateCounterPartyResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdateCounterParty(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member for the currency lookup, forwarded to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetCurrencyByCode(ByVal request As CalteNia.RS_UtilitiesService.GetCurrencyByCodeRequest) As CalteNia.RS_UtilitiesService.GetCurrencyByCodeResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetCurrencyByCode
            Return MyBase.Channel.GetCurrencyByCode(request)
        End Function
        
        ''' <summary>
        ''' v_sCurr goes to the service exactly as passed, with no trimming or case change, so any
        ''' matching rules come from the service.
        ''' </summary>
        Public Function GetCurrencyByCode(ByVal v_sCurr As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.CurrencyCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetCurrencyByCodeRequest = New CalteNia.RS_UtilitiesService.GetCurrencyByCodeRequest()
            inValue.v_sCurr = v_sCurr
            Dim retVal As CalteNia.RS_UtilitiesService.GetCurrencyByCodeResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetCurrencyByCode(inValue)
            Return retVal.GetCurrencyByCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdateCurrency(ByVal request As CalteNia.RS_UtilitiesService.UpdateCurrencyRequest) As CalteNia.RS_UtilitiesService.UpdateCurrencyResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdateCurrency
            Return MyBase.Channel.UpdateCurrency(request)
        End Function
        
        ''' <summary>
        ''' Saves the currency table; it takes the same CurrencyCalsavoDataTable type that
        ''' GetCurrencyByCode returns.
        ''' </summary>
        Public Sub UpdateCurrency(ByVal v_DT As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.CurrencyCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateCurrencyRequest = New CalteNia.RS_UtilitiesService.UpdateCurrencyRequest()
            inValue.v_DT = v_DT
            ' As with the other updates, the reply object is discarded, and a failure shows up
            ' only as an exception.
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateCurrencyResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdateCurrency(inValue)
        End Sub
        
        ''' <summary>
        ''' Here the interface member keeps the operation's own name, so two public
        ''' GetCurrRateByDateCommPriceCurr overloads exist. Overload resolution tells them apart by
        ''' argument type: one request object against a Date, two Strings and an Integer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurrRateByDateCommPriceCurr(ByVal request As CalteNia.RS_UtilitiesService.GetCurrRateByDateCommPriceCurrRequest) As CalteNia.RS_UtilitiesService.GetCurrRateByDateCommPriceCurrResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetCurrRateByDateCommPriceCurr
            Return MyBase.Channel.GetCurrRateByDateCommPriceCurr(request)
        End Function
        
        ''' <summary>
        ''' The two currency codes are adjacent String parameters, so passing them in the wrong
        ''' order still compiles. For example, (d, "A", "B", 1) and (d, "B", "A", 1) send different
        ''' requests.
        ''' </summary>
        Public Function GetCurrRateByDateCommPriceCurr(ByVal v_dtCurrDate As Date, ByVal v_sCommCurr As String, ByVal v_sPriceCurr As String, ByVal v_iFXSource As Integer) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetCurrRateByDateCommPriceCurrRequest = New CalteNia.RS_UtilitiesService.GetCurrRateByDateCommPriceCurrRequest()
            ' The Date goes on the request whole, time of day included. Nothing truncates it to
            ' midnight here.
            inValue.v_dtCurrDate = v_dtCurrDate
            inValue.v_sCommCurr = v_sCommCurr
            inValue.v_sPriceCurr = v_sPriceCurr
            ' v_iFXSource is passed through with no range check, so any Integer, zero and
            ' negatives included, reaches the service.
            inValue.v_iFXSource = v_iFXSource
            ' The cast to the interface lands on the request-taking overload above, which forwards
            ' to the channel.
            Dim retVal As CalteNia.RS_UtilitiesService.GetCurrRateByDateCommPriceCurrResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetCurrRateByDateCommPriceCurr(inValue)
            Return retVal.GetCurrRateByDateCommPriceCurrResult
        End Function
        
        ''' <summary>
        ''' Interface member for saving currency rates, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdateCurrencyRate(ByVal request As CalteNia.RS_UtilitiesService.UpdateCurrencyRateRequest) As CalteNia.RS_UtilitiesService.UpdateCurrencyRateResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdateCurrencyRate
            Return MyBase.Channel.UpdateCurrencyRate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same aaAAACurrencyRateCalsavoDataTable type that GetCurrRateByDateCommPriceCurr
        ''' returns. No data comes back.
        ''' </summary>
        Public Sub UpdateCurrencyRate(ByVal v_DT As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateCurrencyRateRequest = New CalteNia.RS_UtilitiesService.UpdateCurrencyRateRequest()
            inValue.v_DT = v_DT
            ' The reply is assigned but unused; a fault from the service surfaces as an exception.
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateCurrencyRateResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdateCurrencyRate(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member for the benchmark lookup, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetBenchmarkbyBenchmark(ByVal request As CalteNia.RS_UtilitiesService.GetBenchmarkbyBenchmarkRequest) As CalteNia.RS_UtilitiesService.GetBenchmarkbyBenchmarkResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetBenchmarkbyBenchmark
            Return MyBase.Channel.GetBenchmarkbyBenchmark(request)
        End Function
        
        ''' <summary>
        ''' Looks up benchmark rows by the given value; the returned BenchMarkCalsavoDataTable is
        ''' the type UpdateBenchmark takes.
        ''' </summary>
        Public Function GetBenchmarkbyBenchmark(ByVal v_sBenchmark As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.BenchMarkCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetBenchmarkbyBenchmarkRequest = New CalteNia.RS_UtilitiesService.GetBenchmarkbyBenchmarkRequest()
            inValue.v_sBenchmark = v_sBenchmark
            Dim retVal As CalteNia.RS_UtilitiesService.GetBenchmarkbyBenchmarkResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetBenchmarkbyBenchmark(inValue)
            Return retVal.GetBenchmarkbyBenchmarkResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdateBenchmark(ByVal request As CalteNia.RS_UtilitiesService.UpdateBenchmarkRequest) As CalteNia.RS_UtilitiesService.UpdateBenchmarkResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdateBenchmark
            Return MyBase.Channel.UpdateBenchmark(request)
        End Function
        
        ''' <summary>
        ''' Sends the benchmark table back as given. Which rows are written depends on the service,
        ''' not on this proxy.
        ''' </summary>
        Public Sub UpdateBenchmark(ByVal v_DT As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.BenchMarkCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateBenchmarkRequest = New CalteNia.RS_UtilitiesService.UpdateBenchmarkRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateBenchmarkResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdateBenchmark(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member for the campaign lookup, forwarded to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetCampaignSdfbyCampaignCode(ByVal request As CalteNia.RS_UtilitiesService.GetCampaignSdfbyCampaignCodeRequest) As CalteNia.RS_UtilitiesService.GetCampaignSdfbyCampaignCodeResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetCampaignSdfbyCampaignCode
            Return MyBase.Channel.GetCampaignSdfbyCampaignCode(request)
        End Function
        
        ''' <summary>
        ''' Returns campaign rows for a campaign code as a CampaignCalsavoDataTable, the type that
        ''' UpdateCampaignCalsavo accepts.
        ''' </summary>
        Public Function GetCampaignSdfbyCampaignCode(ByVal v_sCampaignCode As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.CampaignCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetCampaignSdfbyCampaignCodeRequest = New CalteNia.RS_UtilitiesService.GetCampaignSdfbyCampaignCodeRequest()
            inValue.v_sCampaignCode = v_sCampaignCode
            Dim retVal As CalteNia.RS_UtilitiesService.GetCampaignSdfbyCampaignCodeResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetCampaignSdfbyCampaignCode(inValue)
            Return retVal.GetCampaignSdfbyCampaignCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdateCampaignCalsavo(ByVal request As CalteNia.RS_UtilitiesService.UpdateCampaignCalsavoRequest) As CalteNia.RS_UtilitiesService.UpdateCampaignCalsavoResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdateCampaignCalsavo
            Return MyBase.Channel.UpdateCampaignCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Saves the campaign table. The reply is dropped after the call, and nothing is returned.
        ''' </summary>
        Public Sub UpdateCampaignCalsavo(ByVal v_DT As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.CampaignCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateCampaignCalsavoRequest = New CalteNia.RS_UtilitiesService.UpdateCampaignCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateCampaignCalsavoResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdateCampaignCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member for the charge code lookup, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetChargeCodeSdfbyChargeCode(ByVal request As CalteNia.RS_UtilitiesService.GetChargeCodeSdfbyChargeCodeRequest) As CalteNia.RS_UtilitiesService.GetChargeCodeSdfbyChargeCodeResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetChargeCodeSdfbyChargeCode
            Return MyBase.Channel.GetChargeCodeSdfbyChargeCode(request)
        End Function
        
        ''' <summary>
        ''' Returns rows for a charge code in a ChargeCodeCalsavoDataTable, the type that
        ''' UpdateChargeCode takes back.
        ''' </summary>
        Public Function GetChargeCodeSdfbyChargeCode(ByVal v_sChargeCode As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.ChargeCodeCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetChargeCodeSdfbyChargeCodeRequest = New CalteNia.RS_UtilitiesService.GetChargeCodeSdfbyChargeCodeRequest()
            inValue.v_sChargeCode = v_sChargeCode
            Dim retVal As CalteNia.RS_UtilitiesService.GetChargeCodeSdfbyChargeCodeResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetChargeCodeSdfbyChargeCode(inValue)
            Return retVal.GetChargeCodeSdfbyChargeCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdateChargeCode(ByVal request As CalteNia.RS_UtilitiesService.UpdateChargeCodeRequest) As CalteNia.RS_UtilitiesService.UpdateChargeCodeResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdateChargeCode
            Return MyBase.Channel.UpdateChargeCode(request)
        End Function
        
        ''' <summary>
        ''' Saves the charge code table. There is no null check on v_DT, and the value goes on the
        ''' request as is.
        ''' </summary>
        Public Sub UpdateChargeCode(ByVal v_DT As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.ChargeCodeCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateChargeCodeRequest = New CalteNia.RS_UtilitiesService.UpdateChargeCodeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateChargeCodeResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdateChargeCode(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member for the plan lookup, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetPlanSdfbyPlanCode(ByVal request As CalteNia.RS_UtilitiesService.GetPlanSdfbyPlanCodeRequest) As CalteNia.RS_UtilitiesService.GetPlanSdfbyPlanCodeResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetPlanSdfbyPlanCode
            Return MyBase.Channel.GetPlanSdfbyPlanCode(request)
        End Function
        
        ''' <summary>
        ''' The request field is v_sPlan. GetUnitOrderChargesDetails calls the same kind of value
        ''' v_sPlanCode, so keep the field names distinct when editing either request.
        ''' </summary>
        Public Function GetPlanSdfbyPlanCode(ByVal v_sPlan As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.PlanCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetPlanSdfbyPlanCodeRequest = New CalteNia.RS_UtilitiesService.GetPlanSdfbyPlanCodeRequest()
            inValue.v_sPlan = v_sPlan
            Dim retVal As CalteNia.RS_UtilitiesService.GetPlanSdfbyPlanCodeResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetPlanSdfbyPlanCode(inValue)
            Return retVal.GetPlanSdfbyPlanCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdatePlanCalsavo(ByVal request As CalteNia.RS_UtilitiesService.UpdatePlanCalsavoRequest) As CalteNia.RS_UtilitiesService.UpdatePlanCalsavoResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdatePlanCalsavo
            Return MyBase.Channel.UpdatePlanCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Saves the plan table; it takes the PlanCalsavoDataTable that GetPlanSdfbyPlanCode
        ''' returns.
        ''' </summary>
        Public Sub UpdatePlanCalsavo(ByVal v_DT As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.PlanCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdatePlanCalsavoRequest = New CalteNia.RS_UtilitiesService.UpdatePlanCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_UtilitiesService.UpdatePlanCalsavoResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdatePlanCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member for the running-number prefix lookup, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetRunningNoPrefbyPrefix(ByVal request As CalteNia.RS_UtilitiesService.GetRunningNoPrefbyPrefixRequest) As CalteNia.RS_UtilitiesService.GetRunningNoPrefbyPrefixResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetRunningNoPrefbyPrefix
            Return MyBase.Channel.GetRunningNoPrefbyPrefix(request)
        End Function
        
        ''' <summary>
        ''' Returns aaAAARunningNoPrefCalsavoDataTable. Save rows from it with
        ''' UpdateRunningNoPrefbyPrefix, which takes the same type.
        ''' </summary>
        Public Function GetRunningNoPrefbyPrefix(ByVal v_sPrefix As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetRunningNoPrefbyPrefixRequest = New CalteNia.RS_UtilitiesService.GetRunningNoPrefbyPrefixRequest()
            inValue.v_sPrefix = v_sPrefix
            ' The cast routes the call to the prefixed interface member, and only the result table
            ' is taken from the response.
            Dim retVal As CalteNia.RS_UtilitiesService.GetRunningNoPrefbyPrefixResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetRunningNoPrefbyPrefix(inValue)
            Return retVal.GetRunningNoPrefbyPrefixResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdateRunningNoPrefbyPrefix(ByVal request As CalteNia.RS_UtilitiesService.UpdateRunningNoPrefbyPrefixRequest) As CalteNia.RS_UtilitiesService.UpdateRunningNoPrefbyPrefixResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdateRunningNoPrefbyPrefix
            Return MyBase.Channel.UpdateRunningNoPrefbyPrefix(request)
        End Function
        
        ''' <summary>
        ''' Saves running-number prefix rows. Whether a row is inserted or updated is decided by the
        ''' service.
        ''' </summary>
        Public Sub UpdateRunningNoPrefbyPrefix(ByVal v_DT As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateRunningNoPrefbyPrefixRequest = New CalteNia.RS_UtilitiesService.UpdateRunningNoPrefbyPrefixRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateRunningNoPrefbyPrefixResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdateRunningNoPrefbyPrefix(inValue)
        End Sub
        
        ''' <summary>
        ''' This interface member keeps the operation name, so it overloads the nine-parameter
        ''' method below by taking a single request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnitOrderChargesDetails(ByVal request As CalteNia.RS_UtilitiesService.GetUnitOrderChargesDetailsRequest) As CalteNia.RS_UtilitiesService.GetUnitOrderChargesDetailsResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetUnitOrderChargesDetails
            Return MyBase.Channel.GetUnitOrderChargesDetails(request)
        End Function
        
        ''' <summary>
        ''' This is the only call here that returns an untyped System.Data.DataTable rather than a
        ''' dsGeneralCALSAVO table. Callers must read its columns by name and cast the values
        ''' themselves. Six of the nine parameters are strings, so swapping two of them still
        ''' compiles under Option Strict. Keep the order fund, agent, gross proceed, plan code,
        ''' campaign, account code, tran type, then the two override values. v_dGrossProceed is a
        ''' Double and is not rounded here. v_dOvrUpfrontRate is sent even when v_bOvr is False,
        ''' because the proxy does not tie the two together.
        ''' </summary>
        Public Function GetUnitOrderChargesDetails(ByVal v_sFund As String, ByVal v_sAgent As String, ByVal v_dGrossProceed As Double, ByVal v_sPlanCode As String, ByVal v_sCampaign As String, ByVal v_sAccountCode As String, ByVal v_sTranType As String, ByVal v_dOvrUpfrontRate As Double, ByVal v_bOvr As Boolean) As System.Data.DataTable
            ' Each argument is copied onto the request field of the same name, in the declared
            ' order. When adding a parameter, the request class needs a matching field, or this
            ' will not compile.
            Dim inValue As CalteNia.RS_UtilitiesService.GetUnitOrderChargesDetailsRequest = New CalteNia.RS_UtilitiesService.GetUnitOrderChargesDetailsRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sAgent = v_sAgent
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_sPlanCode = v_sPlanCode
            inValue.v_sCampaign = v_sCampaign
            inValue.v_sAccountCode = v_sAccountCode
            inValue.v_sTranType = v_sTranType
            ' The override rate is assigned whatever v_bOvr holds. For example, (…, 0.5, False)
            ' still puts 0.5 on the request.
            inValue.v_dOvrUpfrontRate = v_dOvrUpfrontRate
            inValue.v_bOvr = v_bOvr
            Dim retVal As CalteNia.RS_UtilitiesService.GetUnitOrderChargesDetailsResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetUnitOrderChargesDetails(inValue)
            ' The result is returned as is. Its column names and types are whatever the service
            ' puts in the table.
            Return retVal.GetUnitOrderChargesDetailsResult
        End Function
        
        ''' <summary>
        ''' Interface member for the report tree lookup, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetReportTreeView(ByVal request As CalteNia.RS_UtilitiesService.GetReportTreeViewRequest) As CalteNia.RS_UtilitiesService.GetReportTreeViewResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetReportTreeView
            Return MyBase.Channel.GetReportTreeView(request)
        End Function
        
        ''' <summary>
        ''' Takes a report group, as GetReportWizardbyRepGrp does, but calls a different operation.
        ''' Both return ReportWizardCalsavoDataTable, so the type does not show which call filled a
        ''' table.
        ''' </summary>
        Public Function GetReportTreeView(ByVal v_sRepGrp As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetReportTreeViewRequest = New CalteNia.RS_UtilitiesService.GetReportTreeViewRequest()
            inValue.v_sRepGrp = v_sRepGrp
            Dim retVal As CalteNia.RS_UtilitiesService.GetReportTreeViewResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetReportTreeView(inValue)
            Return retVal.GetReportTreeViewResult
        End Function
        
        ''' <summary>
        ''' Interface member kept under its own name, so it overloads the parameterless
        ''' GetReportList below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReportList(ByVal request As CalteNia.RS_UtilitiesService.GetReportListRequest) As CalteNia.RS_UtilitiesService.GetReportListResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetReportList
            Return MyBase.Channel.GetReportList(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments but still builds an empty request object, because the channel
        ''' operation always expects one.
        ''' </summary>
        Public Function GetReportList() As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetReportListRequest = New CalteNia.RS_UtilitiesService.GetReportListRequest()
            Dim retVal As CalteNia.RS_UtilitiesService.GetReportListResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetReportList(inValue)
            Return retVal.GetReportListResult
        End Function
        
        ''' <summary>
        ''' Interface member for the report wizard lookup by group, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetReportWizardbyRepGrp(ByVal request As CalteNia.RS_UtilitiesService.GetReportWizardbyRepGrpRequest) As CalteNia.RS_UtilitiesService.GetReportWizardbyRepGrpResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetReportWizardbyRepGrp
            Return MyBase.Channel.GetReportWizardbyRepGrp(request)
        End Function
        
        ''' <summary>
        ''' Returns report wizard rows for one group, in the same table type that
        ''' UpdateReportWizardCalsavo takes.
        ''' </summary>
        Public Function GetReportWizardbyRepGrp(ByVal v_sRepGrp As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetReportWizardbyRepGrpRequest = New CalteNia.RS_UtilitiesService.GetReportWizardbyRepGrpRequest()
            inValue.v_sRepGrp = v_sRepGrp
            Dim retVal As CalteNia.RS_UtilitiesService.GetReportWizardbyRepGrpResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetReportWizardbyRepGrp(inValue)
            Return retVal.GetReportWizardbyRepGrpResult
        End Function
        
        ''' <summary>
        ''' Interface member for the report wizard lookup by ID, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetReportWizardbyRepID(ByVal request As CalteNia.RS_UtilitiesService.GetReportWizardbyRepIDRequest) As CalteNia.RS_UtilitiesService.GetReportWizardbyRepIDResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetReportWizardbyRepID
            Return MyBase.Channel.GetReportWizardbyRepID(request)
        End Function
        
        ''' <summary>
        ''' v_sRepID is a String, so a numeric ID has to be converted by the caller. For example,
        ''' pass "12", not 12, since Option Strict rejects the implicit conversion.
        ''' </summary>
        Public Function GetReportWizardbyRepID(ByVal v_sRepID As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetReportWizardbyRepIDRequest = New CalteNia.RS_UtilitiesService.GetReportWizardbyRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Dim retVal As CalteNia.RS_UtilitiesService.GetReportWizardbyRepIDResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetReportWizardbyRepID(inValue)
            Return retVal.GetReportWizardbyRepIDResult
        End Function
        
        ''' <summary>
        ''' Interface member for saving report wizard rows, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdateReportWizardCalsavo(ByVal request As CalteNia.RS_UtilitiesService.UpdateReportWizardCalsavoRequest) As CalteNia.RS_UtilitiesService.UpdateReportWizardCalsavoResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdateReportWizardCalsavo
            Return MyBase.Channel.UpdateReportWizardCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other updates, the parameter and request field here are named dt, not v_DT.
        ''' Keep inValue.dt in step with the request class if either changes.
        ''' </summary>
        Public Sub UpdateReportWizardCalsavo(ByVal dt As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateReportWizardCalsavoRequest = New CalteNia.RS_UtilitiesService.UpdateReportWizardCalsavoRequest()
            inValue.dt = dt
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateReportWizardCalsavoResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdateReportWizardCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member kept under its own name; it overloads the two-string method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RoleReportPermission_GetByUser(ByVal request As CalteNia.RS_UtilitiesService.RoleReportPermission_GetByUserRequest) As CalteNia.RS_UtilitiesService.RoleReportPermission_GetByUserResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.RoleReportPermission_GetByUser
            Return MyBase.Channel.RoleReportPermission_GetByUser(request)
        End Function
        
        ''' <summary>
        ''' UserId and ReportType are both strings, so swapping them compiles. The result uses the
        ''' same ReportWizardCalsavoDataTable type as the report wizard reads.
        ''' </summary>
        Public Function RoleReportPermission_GetByUser(ByVal UserId As String, ByVal ReportType As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.RoleReportPermission_GetByUserRequest = New CalteNia.RS_UtilitiesService.RoleReportPermission_GetByUserRequest()
            inValue.UserId = UserId
            inValue.ReportType = ReportType
            ' The cast lands on the request overload above, and the result table is returned
            ' unchanged.
            Dim retVal As CalteNia.RS_UtilitiesService.RoleReportPermission_GetByUserResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).RoleReportPermission_GetByUser(inValue)
            Return retVal.RoleReportPermission_GetByUserResult
        End Function
        
        ''' <summary>
        ''' Interface member kept under its own name; it overloads the parameterless GetEmailSetting
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEmailSetting(ByVal request As CalteNia.RS_UtilitiesService.GetEmailSettingRequest) As CalteNia.RS_UtilitiesService.GetEmailSettingResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetEmailSetting
            Return MyBase.Channel.GetEmailSetting(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns every email setting row the service chooses to send.
        ''' The type name starts with an underscore and is used as it stands.
        ''' </summary>
        Public Function GetEmailSetting() As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO._EmailSettingDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetEmailSettingRequest = New CalteNia.RS_UtilitiesService.GetEmailSettingRequest()
            Dim retVal As CalteNia.RS_UtilitiesService.GetEmailSettingResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetEmailSetting(inValue)
            Return retVal.GetEmailSettingResult
        End Function
        
        ''' <summary>
        ''' Interface member for the email setting lookup by ID, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetEmailSettingbyID(ByVal request As CalteNia.RS_UtilitiesService.GetEmailSettingbyIDRequest) As CalteNia.RS_UtilitiesService.GetEmailSettingbyIDResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetEmailSettingbyID
            Return MyBase.Channel.GetEmailSettingbyID(request)
        End Function
        
        ''' <summary>
        ''' Returns the same _EmailSettingDataTable type as GetEmailSetting. The ID is passed as a
        ''' String, with no conversion.
        ''' </summary>
        Public Function GetEmailSettingbyID(ByVal v_sSettID As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO._EmailSettingDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetEmailSettingbyIDRequest = New CalteNia.RS_UtilitiesService.GetEmailSettingbyIDRequest()
            inValue.v_sSettID = v_sSettID
            Dim retVal As CalteNia.RS_UtilitiesService.GetEmailSettingbyIDResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetEmailSettingbyID(inValue)
            Return retVal.GetEmailSettingbyIDResult
        End Function
        
        ''' <summary>
        ''' Interface member for saving email settings, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdateEmailSetting(ByVal request As CalteNia.RS_UtilitiesService.UpdateEmailSettingRequest) As CalteNia.RS_UtilitiesService.UpdateEmailSettingResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdateEmailSetting
            Return MyBase.Channel.UpdateEmailSetting(request)
        End Function
        
        ''' <summary>
        ''' Saves email setting rows. It accepts the table from either GetEmailSetting or
        ''' GetEmailSettingbyID, since both return this type.
        ''' </summary>
        Public Sub UpdateEmailSetting(ByVal v_DT As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO._EmailSettingDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateEmailSettingRequest = New CalteNia.RS_UtilitiesService.UpdateEmailSettingRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateEmailSettingResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdateEmailSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member kept under its own name; it overloads the four-parameter sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMailListWithGenerateCrystalReport(ByVal request As CalteNia.RS_UtilitiesService.SendMailListWithGenerateCrystalReportRequest) As CalteNia.RS_UtilitiesService.SendMailListWithGenerateCrystalReportResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.SendMailListWithGenerateCrystalReport
            Return MyBase.Channel.SendMailListWithGenerateCrystalReport(request)
        End Function
        
        ''' <summary>
        ''' The two arrays go on the request as given, with no null or length check. An empty
        ''' clientsEmailContent is sent as an empty array, and the sub returns nothing, whatever the
        ''' service does with the list.
        ''' </summary>
        Public Sub SendMailListWithGenerateCrystalReport(ByVal reportPath As String, ByVal reportName As String, ByVal clientsEmailContent() As CalteNia.RS_UtilitiesService.ClientEmailContent, ByVal additionalAttachments() As CalteNia.RS_UtilitiesService.RemoteFileInfo)
            Dim inValue As CalteNia.RS_UtilitiesService.SendMailListWithGenerateCrystalReportRequest = New CalteNia.RS_UtilitiesService.SendMailListWithGenerateCrystalReportRequest()
            inValue.reportPath = reportPath
            inValue.reportName = reportName
            inValue.clientsEmailContent = clientsEmailContent
            inValue.additionalAttachments = additionalAttachments
            ' The reply is discarded, so success is known only because no exception was raised.
            Dim retVal As CalteNia.RS_UtilitiesService.SendMailListWithGenerateCrystalReportResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).SendMailListWithGenerateCrystalReport(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member kept under its own name; it overloads the three-string function below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateEmailBody(ByVal request As CalteNia.RS_UtilitiesService.PopulateEmailBodyRequest) As CalteNia.RS_UtilitiesService.PopulateEmailBodyResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.PopulateEmailBody
            Return MyBase.Channel.PopulateEmailBody(request)
        End Function
        
        ''' <summary>
        ''' All three parameters are Strings in the order template name, body, footer, so a swap
        ''' still compiles. The service builds the returned text; this method only passes the three
        ''' values along.
        ''' </summary>
        Public Function PopulateEmailBody(ByVal emailTemplateName As String, ByVal emailBody As String, ByVal emailFooter As String) As String
            Dim inValue As CalteNia.RS_UtilitiesService.PopulateEmailBodyRequest = New CalteNia.RS_UtilitiesService.PopulateEmailBodyRequest()
            inValue.emailTemplateName = emailTemplateName
            inValue.emailBody = emailBody
            inValue.emailFooter = emailFooter
            Dim retVal As CalteNia.RS_UtilitiesService.PopulateEmailBodyResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).PopulateEmailBody(inValue)
            ' Returns the String result field directly; a null from the service reaches the caller
            ' unchanged.
            Return retVal.PopulateEmailBodyResult
        End Function
        
        ''' <summary>
        ''' Interface member kept under its own name; it overloads the twelve-parameter sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMailWithAttachments(ByVal request As CalteNia.RS_UtilitiesService.SendMailWithAttachmentsRequest) As CalteNia.RS_UtilitiesService.SendMailWithAttachmentsResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.SendMailWithAttachments
            Return MyBase.Channel.SendMailWithAttachments(request)
        End Function
        
        ''' <summary>
        ''' Nine of the twelve parameters are Strings: Host, Username, Password, MailFrom, MailTo,
        ''' MailCc, Subject, body and AttachmentFileName. Port is the only Integer,
        ''' ov_sAttachmentFiles is a Byte array, and additionalAttachments is a RemoteFileInfo
        ''' array, so most misordered arguments still compile. Keep the declared order when calling
        ''' or editing.
        ''' </summary>
        Public Sub SendMailWithAttachments(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal MailCc As String, ByVal Subject As String, ByVal body As String, ByVal ov_sAttachmentFiles() As Byte, ByVal AttachmentFileName As String, ByVal additionalAttachments() As CalteNia.RS_UtilitiesService.RemoteFileInfo)
            Dim inValue As CalteNia.RS_UtilitiesService.SendMailWithAttachmentsRequest = New CalteNia.RS_UtilitiesService.SendMailWithAttachmentsRequest()
            inValue.Host = Host
            inValue.Username = Username
            inValue.Password = Password
            inValue.MailFrom = MailFrom
            inValue.Port = Port
            inValue.MailTo = MailTo
            inValue.MailCc = MailCc
            inValue.Subject = Subject
            inValue.body = body
            ' The byte array is placed on the request as is. Nothing here checks it for null or
            ' empty, or ties its length to AttachmentFileName.
            inValue.ov_sAttachmentFiles = ov_sAttachmentFiles
            inValue.AttachmentFileName = AttachmentFileName
            inValue.additionalAttachments = additionalAttachments
            ' The reply is stored and never read; delivery errors raised by the service arrive as
            ' exceptions.
            Dim retVal As CalteNia.RS_UtilitiesService.SendMailWithAttachmentsResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).SendMailWithAttachments(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member kept under its own name; it overloads the five-parameter function
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetActiveCampaignCode(ByVal request As CalteNia.RS_UtilitiesService.GetActiveCampaignCodeRequest) As CalteNia.RS_UtilitiesService.GetActiveCampaignCodeResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetActiveCampaignCode
            Return MyBase.Channel.GetActiveCampaignCode(request)
        End Function
        
        ''' <summary>
        ''' The String parameters come in the order fund, plan, agent, account.
        ''' GetUnitOrderChargesDetails puts agent before plan, so copying arguments between the two
        ''' calls without reordering sends an agent code as the plan, and it still compiles.
        ''' </summary>
        Public Function GetActiveCampaignCode(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sPlanCode As String, ByVal v_sAgentCode As String, ByVal v_sAccountCode As String) As String
            Dim inValue As CalteNia.RS_UtilitiesService.GetActiveCampaignCodeRequest = New CalteNia.RS_UtilitiesService.GetActiveCampaignCodeRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPlanCode = v_sPlanCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sAccountCode = v_sAccountCode
            Dim retVal As CalteNia.RS_UtilitiesService.GetActiveCampaignCodeResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetActiveCampaignCode(inValue)
            ' Returns the campaign code String from the response as is. Empty or null results are
            ' not turned into anything else here.
            Return retVal.GetActiveCampaignCodeResult
        End Function
        
        ''' <summary>
        ''' This is the one operation without request and response wrapper classes. The Date goes
        ''' straight to the channel and the Date reply comes straight back, so it needs no plain
        ''' overload or cast through the interface.
        ''' </summary>
        Public Function GetLastMonthCloseDate(ByVal v_dtDate As Date) As Date Implements CalteNia.RS_UtilitiesService.IGeneralService.GetLastMonthCloseDate
            Return MyBase.Channel.GetLastMonthCloseDate(v_dtDate)
        End Function
        
        ''' <summary>
        ''' Interface member kept under its own name; it overloads the two-string function below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByAttriCodeByAttri(ByVal request As CalteNia.RS_UtilitiesService.GetDataByAttriCodeByAttriRequest) As CalteNia.RS_UtilitiesService.GetDataByAttriCodeByAttriResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetDataByAttriCodeByAttri
            Return MyBase.Channel.GetDataByAttriCodeByAttri(request)
        End Function
        
        ''' <summary>
        ''' Takes the attribute code first and the attribute second, both Strings, and returns an
        ''' AttributeCalsavoDataTable, the type UpdateAttribute saves.
        ''' </summary>
        Public Function GetDataByAttriCodeByAttri(ByVal v_sAttributeCode As String, ByVal v_sAttribute As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.AttributeCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetDataByAttriCodeByAttriRequest = New CalteNia.RS_UtilitiesService.GetDataByAttriCodeByAttriRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            inValue.v_sAttribute = v_sAttribute
            Dim retVal As CalteNia.RS_UtilitiesService.GetDataByAttriCodeByAttriResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetDataByAttriCodeByAttri(inValue)
            Return retVal.GetDataByAttriCodeByAttriResult
        End Function
        
        ''' <summary>
        ''' Interface member for saving attribute rows, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdateAttribute(ByVal request As CalteNia.RS_UtilitiesService.UpdateAttributeRequest) As CalteNia.RS_UtilitiesService.UpdateAttributeResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdateAttribute
            Return MyBase.Channel.UpdateAttribute(request)
        End Function
        
        ''' <summary>
        ''' Saves rows of AttributeCalsavoDataTable as returned by GetDataByAttriCodeByAttri. The
        ''' reply is dropped.
        ''' </summary>
        Public Sub UpdateAttribute(ByVal v_DT As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.AttributeCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateAttributeRequest = New CalteNia.RS_UtilitiesService.UpdateAttributeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateAttributeResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdateAttribute(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member for the attribute code lookup, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_GetDataByAttributeCode(ByVal request As CalteNia.RS_UtilitiesService.GetDataByAttributeCodeRequest) As CalteNia.RS_UtilitiesService.GetDataByAttributeCodeResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.GetDataByAttributeCode
            Return MyBase.Channel.GetDataByAttributeCode(request)
        End Function
        
        ''' <summary>
        ''' This call returns AttributeCodeCalsavoDataTable, a different type from
        ''' AttributeCalsavoDataTable. Rows from it are saved with UpdateAttributeCode, not
        ''' UpdateAttribute, and Option Strict rejects a mix-up.
        ''' </summary>
        Public Function GetDataByAttributeCode(ByVal v_sAttributeCode As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.AttributeCodeCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetDataByAttributeCodeRequest = New CalteNia.RS_UtilitiesService.GetDataByAttributeCodeRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            ' The cast routes the call to the prefixed interface member; only the result table is
            ' kept.
            Dim retVal As CalteNia.RS_UtilitiesService.GetDataByAttributeCodeResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).GetDataByAttributeCode(inValue)
            Return retVal.GetDataByAttributeCodeResult
        End Function
        
        ''' <summary>
        ''' Interface member for saving attribute code rows, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IGeneralService_UpdateAttributeCode(ByVal request As CalteNia.RS_UtilitiesService.UpdateAttributeCodeRequest) As CalteNia.RS_UtilitiesService.UpdateAttributeCodeResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.UpdateAttributeCode
            Return MyBase.Channel.UpdateAttributeCode(request)
        End Function
        
        ''' <summary>
        ''' Saves AttributeCodeCalsavoDataTable rows. The call returns nothing, and a service error
        ''' arrives as an exception.
        ''' </summary>
        Public Sub UpdateAttributeCode(ByVal v_DT As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO.AttributeCodeCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateAttributeCodeRequest = New CalteNia.RS_UtilitiesService.UpdateAttributeCodeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateAttributeCodeResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).UpdateAttributeCode(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member kept under its own name; it overloads the five-parameter function
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Email_GetLog(ByVal request As CalteNia.RS_UtilitiesService.Email_GetLogRequest) As CalteNia.RS_UtilitiesService.Email_GetLogResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.Email_GetLog
            Return MyBase.Channel.Email_GetLog(request)
        End Function
        
        ''' <summary>
        ''' The dates come first here, then account code, report type and status. No check is made
        ''' that StartDate is not after EndDate, so a reversed range goes to the service as sent.
        ''' </summary>
        Public Function Email_GetLog(ByVal StartDate As Date, ByVal EndDate As Date, ByVal qAccountCode As String, ByVal ReportType As String, ByVal Status As String) As CalteNia.RS_UtilitiesService.dsGeneralCALSAVO._EmailNotificationDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.Email_GetLogRequest = New CalteNia.RS_UtilitiesService.Email_GetLogRequest()
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            inValue.qAccountCode = qAccountCode
            inValue.ReportType = ReportType
            inValue.Status = Status
            Dim retVal As CalteNia.RS_UtilitiesService.Email_GetLogResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).Email_GetLog(inValue)
            ' Returns the _EmailNotificationDataTable from the response unchanged.
            Return retVal.Email_GetLogResult
        End Function
        
        ''' <summary>
        ''' Interface member kept under its own name; it overloads the four-parameter sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Email_RefreshEmailStatus(ByVal request As CalteNia.RS_UtilitiesService.Email_RefreshEmailStatusRequest) As CalteNia.RS_UtilitiesService.Email_RefreshEmailStatusResponse Implements CalteNia.RS_UtilitiesService.IGeneralService.Email_RefreshEmailStatus
            Return MyBase.Channel.Email_RefreshEmailStatus(request)
        End Function
        
        ''' <summary>
        ''' The parameter order is the reverse of Email_GetLog: account code and report type first,
        ''' then the two dates. For example, Email_GetLog(d1, d2, acc, rt, st) matches
        ''' Email_RefreshEmailStatus(acc, rt, d1, d2). The two Dates share a type, so swapping them
        ''' compiles.
        ''' </summary>
        Public Sub Email_RefreshEmailStatus(ByVal qAccountCode As String, ByVal ReportType As String, ByVal StartDate As Date, ByVal EndDate As Date)
            Dim inValue As CalteNia.RS_UtilitiesService.Email_RefreshEmailStatusRequest = New CalteNia.RS_UtilitiesService.Email_RefreshEmailStatusRequest()
            inValue.qAccountCode = qAccountCode
            inValue.ReportType = ReportType
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            ' The reply is discarded; a caller that wants the refreshed statuses must call
            ' Email_GetLog afterwards.
            Dim retVal As CalteNia.RS_UtilitiesService.Email_RefreshEmailStatusResponse = CType(Me,CalteNia.RS_UtilitiesService.IGeneralService).Email_RefreshEmailStatus(inValue)
        End Sub
    End Class
End Namespace
