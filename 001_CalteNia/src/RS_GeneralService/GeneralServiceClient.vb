' Gives the program typed, synchronous calls to a remote general service over WCF. The calls fetch
' and save tables of the dsGeneralCALSAVO dataset by code, and also build email bodies, send mail
' and read email logs. Almost every operation is a pair of members. A hidden member implements the
' IGeneralService contract by handing a request message to the base class's Channel. A public
' wrapper copies its arguments into a new request object, calls the hidden member through the
' interface, and returns one field of the response. The class keeps no state of its own; the
' endpoint, channel and communication state live in ClientBase, so all calls on one instance share
' that channel. GetLastMonthCloseDate is the one operation that passes plain values with no
' request or response message.
Option Strict On
Option Explicit On


Namespace RS_GeneralService
    
    ''' <summary>
    ''' Derives from ClientBase(Of IGeneralService), which owns the channel factory and channel, and
    ''' also implements IGeneralService so that the explicit members below satisfy the contract.
    ''' DebuggerStepThrough makes the debugger step over these members, so to inspect a failing
    ''' call, break on the exception instead of stepping in. After a communication error the
    ''' ClientBase channel enters the Faulted state and the instance cannot be reused. A caller
    ''' should then call Abort on it and create a new client, because Close on a faulted client
    ''' throws.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GeneralServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_GeneralService.IGeneralService)
        Implements CalteNia.RS_GeneralService.IGeneralService
        
        ''' <summary>
        ''' Reads the single endpoint configured for IGeneralService from the application
        ''' configuration. ClientBase throws here if the configuration has no such endpoint or has
        ''' more than one, and then one of the named constructors must be used instead.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element whose name attribute equals endpointConfigurationName, taking
        ''' its binding, address and behaviours from configuration. An unknown name throws when the
        ''' client is built, not when the first call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding and behaviours of the named configuration endpoint but sends to
        ''' remoteAddress instead of the configured address. The string is turned into an
        ''' EndpointAddress, so it must be a valid absolute URI or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, which can also carry an
        ''' endpoint identity and address headers that a plain string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client with no configuration at all. The caller supplies both the binding and
        ''' the address, and the binding must match the one the service exposes, or the first call
        ''' fails.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this member from IntelliSense. It is the actual contract
        ''' implementation, reached by the wrapper below through the interface, and it returns the
        ''' whole response message rather than the table inside it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetCounterPartybyCPCode(ByVal request As CalteNia.RS_GeneralService.GetCounterPartybyCPCodeRequest) As CalteNia.RS_GeneralService.GetCounterPartybyCPCodeResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetCounterPartybyCPCode
            ' Accessing Channel opens the channel on first use. The call blocks until the service
            ' replies or the binding's send timeout elapses. A service fault surfaces as a
            ' FaultException, and a transport failure as a CommunicationException or
            ' TimeoutException.
            Return MyBase.Channel.GetCounterPartybyCPCode(request)
        End Function
        
        ''' <summary>
        ''' The tables are those of CalteNia.RS_GeneralService.dsGeneralCALSAVO, the dataset the
        ''' program's screens name.
        ''' </summary>
        Public Function GetCounterPartybyCPCode(ByVal V_sCPCode As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.CounterPartyCalsavoDataTable
            ' A fresh request object is built for every call, so nothing from an earlier lookup
            ' carries into the next one. A Nothing code is copied into the request as Nothing and
            ' sent as is.
            Dim inValue As CalteNia.RS_GeneralService.GetCounterPartybyCPCodeRequest = New CalteNia.RS_GeneralService.GetCounterPartybyCPCodeRequest()
            inValue.V_sCPCode = V_sCPCode
            ' The implementing member is named
            ' RS_GeneralService_IGeneralService_GetCounterPartybyCPCode, so under the contract
            ' name it is reachable only through the interface. Casting Me to IGeneralService does
            ' that, and Option Strict On requires the explicit CType.
            Dim retVal As CalteNia.RS_GeneralService.GetCounterPartybyCPCodeResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetCounterPartybyCPCode(inValue)
            ' Only the result table is handed back, and the response wrapper is dropped. Callers
            ' that cannot rule out a Nothing result should check for it before reading Rows.
            Return retVal.GetCounterPartybyCPCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateCounterParty(ByVal request As CalteNia.RS_GeneralService.UpdateCounterPartyRequest) As CalteNia.RS_GeneralService.UpdateCounterPartyResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateCounterParty
            Return MyBase.Channel.UpdateCounterParty(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole table v_DT in one request message. The contract returns an
        ''' UpdateCounterPartyResponse rather than being one-way, so the call waits for the
        ''' service's reply. When it returns without an exception, the service has finished handling
        ''' the request. The service works on a serialized copy, so nothing it changes flows back
        ''' into the caller's v_DT.
        ''' </summary>
        Public Sub UpdateCounterParty(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO.CounterPartyCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateCounterPartyRequest = New CalteNia.RS_GeneralService.UpdateCounterPartyRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdateCounterPartyResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateCounterParty(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetCurrencyByCode(ByVal request As CalteNia.RS_GeneralService.GetCurrencyByCodeRequest) As CalteNia.RS_GeneralService.GetCurrencyByCodeResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetCurrencyByCode
            ' Hidden contract member for the currency lookup; like the others it passes the
            ' request straight to Channel and returns the untouched response.
            Return MyBase.Channel.GetCurrencyByCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a CurrencyCalsavoDataTable, the same type that UpdateCurrency takes. A caller
        ''' can fetch by code, edit the typed rows, and pass that same table back for saving.
        ''' </summary>
        Public Function GetCurrencyByCode(ByVal v_sCurr As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.CurrencyCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetCurrencyByCodeRequest = New CalteNia.RS_GeneralService.GetCurrencyByCodeRequest()
            inValue.v_sCurr = v_sCurr
            Dim retVal As CalteNia.RS_GeneralService.GetCurrencyByCodeResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetCurrencyByCode(inValue)
            Return retVal.GetCurrencyByCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateCurrency(ByVal request As CalteNia.RS_GeneralService.UpdateCurrencyRequest) As CalteNia.RS_GeneralService.UpdateCurrencyResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateCurrency
            Return MyBase.Channel.UpdateCurrency(request)
        End Function
        
        ''' <summary>
        ''' Sends the caller's CurrencyCalsavoDataTable unchanged in the request. Like the other
        ''' update wrappers it returns nothing, so success is known only from the absence of an
        ''' exception.
        ''' </summary>
        Public Sub UpdateCurrency(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO.CurrencyCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateCurrencyRequest = New CalteNia.RS_GeneralService.UpdateCurrencyRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdateCurrencyResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateCurrency(inValue)
        End Sub
        
        ''' <summary>
        ''' Unlike most pairs, this implementing member keeps the contract name and overloads the
        ''' wrapper below. The two are told apart only by the single request parameter, so adding a
        ''' wrapper overload with one request-typed argument would clash.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurrRateByDateCommPriceCurr(ByVal request As CalteNia.RS_GeneralService.GetCurrRateByDateCommPriceCurrRequest) As CalteNia.RS_GeneralService.GetCurrRateByDateCommPriceCurrResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetCurrRateByDateCommPriceCurr
            Return MyBase.Channel.GetCurrRateByDateCommPriceCurr(request)
        End Function
        
        ''' <summary>
        ''' Selects a rate by a date, two currency codes and an integer source. Example: with
        ''' v_sCommCurr "USD", v_sPriceCurr "MYR" and v_iFXSource 1, the request carries exactly
        ''' those values plus the date, with no checks or conversion here. v_dtCurrDate cannot be
        ''' Nothing because Date is a value type; passing Nothing from VB sends Date.MinValue.
        ''' </summary>
        Public Function GetCurrRateByDateCommPriceCurr(ByVal v_dtCurrDate As Date, ByVal v_sCommCurr As String, ByVal v_sPriceCurr As String, ByVal v_iFXSource As Integer) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetCurrRateByDateCommPriceCurrRequest = New CalteNia.RS_GeneralService.GetCurrRateByDateCommPriceCurrRequest()
            inValue.v_dtCurrDate = v_dtCurrDate
            inValue.v_sCommCurr = v_sCommCurr
            inValue.v_sPriceCurr = v_sPriceCurr
            inValue.v_iFXSource = v_iFXSource
            ' The call still goes through the interface cast, though overload resolution on the
            ' request type would reach the same member. Keeping the cast matches the other
            ' wrappers.
            Dim retVal As CalteNia.RS_GeneralService.GetCurrRateByDateCommPriceCurrResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetCurrRateByDateCommPriceCurr(inValue)
            ' The returned aaAAACurrencyRateCalsavoDataTable is the type that UpdateCurrencyRate
            ' accepts, so rows read here can be edited and sent back.
            Return retVal.GetCurrRateByDateCommPriceCurrResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateCurrencyRate(ByVal request As CalteNia.RS_GeneralService.UpdateCurrencyRateRequest) As CalteNia.RS_GeneralService.UpdateCurrencyRateResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateCurrencyRate
            Return MyBase.Channel.UpdateCurrencyRate(request)
        End Function
        
        ''' <summary>
        ''' Saves rate rows by sending the whole aaAAACurrencyRateCalsavoDataTable. No date or
        ''' currency parameters are passed separately, so whatever identifies each rate has to be in
        ''' the rows themselves.
        ''' </summary>
        Public Sub UpdateCurrencyRate(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateCurrencyRateRequest = New CalteNia.RS_GeneralService.UpdateCurrencyRateRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdateCurrencyRateResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateCurrencyRate(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetTaxRateDateByTaxCodeNEffectiveDate(ByVal request As CalteNia.RS_GeneralService.GetTaxRateDateByTaxCodeNEffectiveDateRequest) As CalteNia.RS_GeneralService.GetTaxRateDateByTaxCodeNEffectiveDateResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetTaxRateDateByTaxCodeNEffectiveDate
            Return MyBase.Channel.GetTaxRateDateByTaxCodeNEffectiveDate(request)
        End Function
        
        ''' <summary>
        ''' Parameters come date first and tax code second, the reverse of the order in the method
        ''' name, so callers passing arguments by position must pass (date, code).
        ''' </summary>
        Public Function GetTaxRateDateByTaxCodeNEffectiveDate(ByVal v_dtEffectiveDate As Date, ByVal v_sTaxCode As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.aaAAATaxRateCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetTaxRateDateByTaxCodeNEffectiveDateRequest = New CalteNia.RS_GeneralService.GetTaxRateDateByTaxCodeNEffectiveDateRequest()
            inValue.v_dtEffectiveDate = v_dtEffectiveDate
            inValue.v_sTaxCode = v_sTaxCode
            ' Dispatches through the interface to
            ' RS_GeneralService_IGeneralService_GetTaxRateDateByTaxCodeNEffectiveDate, which sends
            ' both fields in one message.
            Dim retVal As CalteNia.RS_GeneralService.GetTaxRateDateByTaxCodeNEffectiveDateResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetTaxRateDateByTaxCodeNEffectiveDate(inValue)
            Return retVal.GetTaxRateDateByTaxCodeNEffectiveDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateTaxRateCalsavo(ByVal request As CalteNia.RS_GeneralService.UpdateTaxRateCalsavoRequest) As CalteNia.RS_GeneralService.UpdateTaxRateCalsavoResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateTaxRateCalsavo
            Return MyBase.Channel.UpdateTaxRateCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends an aaAAATaxRateCalsavoDataTable, the same type
        ''' GetTaxRateDateByTaxCodeNEffectiveDate returns, so the usual order is fetch, edit, then
        ''' call this.
        ''' </summary>
        Public Sub UpdateTaxRateCalsavo(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO.aaAAATaxRateCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateTaxRateCalsavoRequest = New CalteNia.RS_GeneralService.UpdateTaxRateCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdateTaxRateCalsavoResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateTaxRateCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetBenchmarkbyBenchmark(ByVal request As CalteNia.RS_GeneralService.GetBenchmarkbyBenchmarkRequest) As CalteNia.RS_GeneralService.GetBenchmarkbyBenchmarkResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetBenchmarkbyBenchmark
            Return MyBase.Channel.GetBenchmarkbyBenchmark(request)
        End Function
        
        ''' <summary>
        ''' Looks up by one benchmark string and returns a BenchMarkCalsavoDataTable. Note the
        ''' capital M in the table type name, which differs from the spelling in the method names.
        ''' </summary>
        Public Function GetBenchmarkbyBenchmark(ByVal v_sBenchmark As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.BenchMarkCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetBenchmarkbyBenchmarkRequest = New CalteNia.RS_GeneralService.GetBenchmarkbyBenchmarkRequest()
            inValue.v_sBenchmark = v_sBenchmark
            Dim retVal As CalteNia.RS_GeneralService.GetBenchmarkbyBenchmarkResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetBenchmarkbyBenchmark(inValue)
            Return retVal.GetBenchmarkbyBenchmarkResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateBenchmark(ByVal request As CalteNia.RS_GeneralService.UpdateBenchmarkRequest) As CalteNia.RS_GeneralService.UpdateBenchmarkResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateBenchmark
            Return MyBase.Channel.UpdateBenchmark(request)
        End Function
        
        ''' <summary>
        ''' Writes a BenchMarkCalsavoDataTable back. The message is one blocking round trip, so a
        ''' large table is sent whole and costs one wait.
        ''' </summary>
        Public Sub UpdateBenchmark(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO.BenchMarkCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateBenchmarkRequest = New CalteNia.RS_GeneralService.UpdateBenchmarkRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdateBenchmarkResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateBenchmark(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetCampaignSdfbyCampaignCode(ByVal request As CalteNia.RS_GeneralService.GetCampaignSdfbyCampaignCodeRequest) As CalteNia.RS_GeneralService.GetCampaignSdfbyCampaignCodeResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetCampaignSdfbyCampaignCode
            Return MyBase.Channel.GetCampaignSdfbyCampaignCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up by campaign code and returns a CampaignCalsavoDataTable, the type
        ''' UpdateCampaignCalsavo accepts.
        ''' </summary>
        Public Function GetCampaignSdfbyCampaignCode(ByVal v_sCampaignCode As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.CampaignCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetCampaignSdfbyCampaignCodeRequest = New CalteNia.RS_GeneralService.GetCampaignSdfbyCampaignCodeRequest()
            inValue.v_sCampaignCode = v_sCampaignCode
            Dim retVal As CalteNia.RS_GeneralService.GetCampaignSdfbyCampaignCodeResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetCampaignSdfbyCampaignCode(inValue)
            Return retVal.GetCampaignSdfbyCampaignCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateCampaignCalsavo(ByVal request As CalteNia.RS_GeneralService.UpdateCampaignCalsavoRequest) As CalteNia.RS_GeneralService.UpdateCampaignCalsavoResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateCampaignCalsavo
            Return MyBase.Channel.UpdateCampaignCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the CampaignCalsavoDataTable in one request; the response is not passed back to
        ''' the caller.
        ''' </summary>
        Public Sub UpdateCampaignCalsavo(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO.CampaignCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateCampaignCalsavoRequest = New CalteNia.RS_GeneralService.UpdateCampaignCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdateCampaignCalsavoResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateCampaignCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetChargeCodeSdfbyChargeCode(ByVal request As CalteNia.RS_GeneralService.GetChargeCodeSdfbyChargeCodeRequest) As CalteNia.RS_GeneralService.GetChargeCodeSdfbyChargeCodeResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetChargeCodeSdfbyChargeCode
            Return MyBase.Channel.GetChargeCodeSdfbyChargeCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up by charge code and returns a ChargeCodeCalsavoDataTable, the type
        ''' UpdateChargeCode accepts.
        ''' </summary>
        Public Function GetChargeCodeSdfbyChargeCode(ByVal v_sChargeCode As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.ChargeCodeCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetChargeCodeSdfbyChargeCodeRequest = New CalteNia.RS_GeneralService.GetChargeCodeSdfbyChargeCodeRequest()
            inValue.v_sChargeCode = v_sChargeCode
            Dim retVal As CalteNia.RS_GeneralService.GetChargeCodeSdfbyChargeCodeResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetChargeCodeSdfbyChargeCode(inValue)
            Return retVal.GetChargeCodeSdfbyChargeCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateChargeCode(ByVal request As CalteNia.RS_GeneralService.UpdateChargeCodeRequest) As CalteNia.RS_GeneralService.UpdateChargeCodeResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateChargeCode
            Return MyBase.Channel.UpdateChargeCode(request)
        End Function
        
        ''' <summary>
        ''' Sends the ChargeCodeCalsavoDataTable whole; an exception from the cast call below means
        ''' the save was not confirmed.
        ''' </summary>
        Public Sub UpdateChargeCode(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO.ChargeCodeCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateChargeCodeRequest = New CalteNia.RS_GeneralService.UpdateChargeCodeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdateChargeCodeResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateChargeCode(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetPlanSdfbyPlanCode(ByVal request As CalteNia.RS_GeneralService.GetPlanSdfbyPlanCodeRequest) As CalteNia.RS_GeneralService.GetPlanSdfbyPlanCodeResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetPlanSdfbyPlanCode
            Return MyBase.Channel.GetPlanSdfbyPlanCode(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named v_sPlan though the method name says PlanCode; the request field
        ''' is v_sPlan too, so the two names must stay matched.
        ''' </summary>
        Public Function GetPlanSdfbyPlanCode(ByVal v_sPlan As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.PlanCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetPlanSdfbyPlanCodeRequest = New CalteNia.RS_GeneralService.GetPlanSdfbyPlanCodeRequest()
            inValue.v_sPlan = v_sPlan
            Dim retVal As CalteNia.RS_GeneralService.GetPlanSdfbyPlanCodeResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetPlanSdfbyPlanCode(inValue)
            Return retVal.GetPlanSdfbyPlanCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdatePlanCalsavo(ByVal request As CalteNia.RS_GeneralService.UpdatePlanCalsavoRequest) As CalteNia.RS_GeneralService.UpdatePlanCalsavoResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdatePlanCalsavo
            Return MyBase.Channel.UpdatePlanCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the PlanCalsavoDataTable, the same type GetPlanSdfbyPlanCode returns.
        ''' </summary>
        Public Sub UpdatePlanCalsavo(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO.PlanCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdatePlanCalsavoRequest = New CalteNia.RS_GeneralService.UpdatePlanCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdatePlanCalsavoResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdatePlanCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetRunningNoPrefbyPrefix(ByVal request As CalteNia.RS_GeneralService.GetRunningNoPrefbyPrefixRequest) As CalteNia.RS_GeneralService.GetRunningNoPrefbyPrefixResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetRunningNoPrefbyPrefix
            Return MyBase.Channel.GetRunningNoPrefbyPrefix(request)
        End Function
        
        ''' <summary>
        ''' Looks up by prefix string and returns an aaAAARunningNoPrefCalsavoDataTable.
        ''' </summary>
        Public Function GetRunningNoPrefbyPrefix(ByVal v_sPrefix As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetRunningNoPrefbyPrefixRequest = New CalteNia.RS_GeneralService.GetRunningNoPrefbyPrefixRequest()
            inValue.v_sPrefix = v_sPrefix
            Dim retVal As CalteNia.RS_GeneralService.GetRunningNoPrefbyPrefixResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetRunningNoPrefbyPrefix(inValue)
            Return retVal.GetRunningNoPrefbyPrefixResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateRunningNoPrefbyPrefix(ByVal request As CalteNia.RS_GeneralService.UpdateRunningNoPrefbyPrefixRequest) As CalteNia.RS_GeneralService.UpdateRunningNoPrefbyPrefixResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateRunningNoPrefbyPrefix
            Return MyBase.Channel.UpdateRunningNoPrefbyPrefix(request)
        End Function
        
        ''' <summary>
        ''' Despite the "byPrefix" in its name, this takes only the table and no prefix argument, so
        ''' any prefix the service needs must come from the rows of v_DT.
        ''' </summary>
        Public Sub UpdateRunningNoPrefbyPrefix(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO.aaAAARunningNoPrefCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateRunningNoPrefbyPrefixRequest = New CalteNia.RS_GeneralService.UpdateRunningNoPrefbyPrefixRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdateRunningNoPrefbyPrefixResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateRunningNoPrefbyPrefix(inValue)
        End Sub
        
        ''' <summary>
        ''' Another implementing member that keeps the contract name; it overloads the ten-argument
        ''' wrapper below and differs from it only by taking the request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnitOrderChargesDetails(ByVal request As CalteNia.RS_GeneralService.GetUnitOrderChargesDetailsRequest) As CalteNia.RS_GeneralService.GetUnitOrderChargesDetailsResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetUnitOrderChargesDetails
            Return MyBase.Channel.GetUnitOrderChargesDetails(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped System.Data.DataTable, unlike the typed lookups, so callers read
        ''' columns by name and cast values themselves. Example: with v_dGrossProceed 10000.0,
        ''' v_bOvr False and v_dOvrUpfrontRate 3.0, all three are sent unchanged. The rate is not
        ''' dropped when the flag is False; no arithmetic happens here.
        ''' </summary>
        Public Function GetUnitOrderChargesDetails(ByVal v_sFund As String, ByVal v_sAgent As String, ByVal v_dGrossProceed As Double, ByVal v_sPlanCode As String, ByVal v_sCampaign As String, ByVal v_sAccountCode As String, ByVal v_sTranType As String, ByVal v_dOvrUpfrontRate As Double, ByVal v_bOvr As Boolean, ByVal v_dtValueDate As Date) As System.Data.DataTable
            Dim inValue As CalteNia.RS_GeneralService.GetUnitOrderChargesDetailsRequest = New CalteNia.RS_GeneralService.GetUnitOrderChargesDetailsRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sAgent = v_sAgent
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_sPlanCode = v_sPlanCode
            inValue.v_sCampaign = v_sCampaign
            inValue.v_sAccountCode = v_sAccountCode
            inValue.v_sTranType = v_sTranType
            inValue.v_dOvrUpfrontRate = v_dOvrUpfrontRate
            inValue.v_bOvr = v_bOvr
            inValue.v_dtValueDate = v_dtValueDate
            ' All ten fields travel in one request, so the service sees a consistent set of
            ' inputs; a field the caller leaves at Nothing arrives as the type default, for
            ' example 0.0 for a Double.
            Dim retVal As CalteNia.RS_GeneralService.GetUnitOrderChargesDetailsResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetUnitOrderChargesDetails(inValue)
            Return retVal.GetUnitOrderChargesDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetReportTreeView(ByVal request As CalteNia.RS_GeneralService.GetReportTreeViewRequest) As CalteNia.RS_GeneralService.GetReportTreeViewResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetReportTreeView
            ' Hidden contract member; it returns the response message holding the tree-view table.
            Return MyBase.Channel.GetReportTreeView(request)
        End Function
        
        ''' <summary>
        ''' GetReportTreeView, GetReportList, GetReportWizardbyRepGrp, GetReportWizardbyRepID and
        ''' RoleReportPermission_GetByUser all return ReportWizardCalsavoDataTable, so the same typed
        ''' row accessors work on every result.
        ''' </summary>
        Public Function GetReportTreeView(ByVal v_sRepGrp As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            ' Builds the request from the report group string only; no user or permission data is
            ' sent with it.
            Dim inValue As CalteNia.RS_GeneralService.GetReportTreeViewRequest = New CalteNia.RS_GeneralService.GetReportTreeViewRequest()
            inValue.v_sRepGrp = v_sRepGrp
            Dim retVal As CalteNia.RS_GeneralService.GetReportTreeViewResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetReportTreeView(inValue)
            Return retVal.GetReportTreeViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReportList(ByVal request As CalteNia.RS_GeneralService.GetReportListRequest) As CalteNia.RS_GeneralService.GetReportListResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetReportList
            ' The implementing member keeps the contract name here, overloading the parameterless
            ' wrapper below by its request argument.
            Return MyBase.Channel.GetReportList(request)
        End Function
        
        ''' <summary>
        ''' The request has no fields to fill, but it is still built and sent because the contract
        ''' takes a request message.
        ''' </summary>
        Public Function GetReportList() As CalteNia.RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetReportListRequest = New CalteNia.RS_GeneralService.GetReportListRequest()
            Dim retVal As CalteNia.RS_GeneralService.GetReportListResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetReportList(inValue)
            Return retVal.GetReportListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetReportWizardbyRepGrp(ByVal request As CalteNia.RS_GeneralService.GetReportWizardbyRepGrpRequest) As CalteNia.RS_GeneralService.GetReportWizardbyRepGrpResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetReportWizardbyRepGrp
            Return MyBase.Channel.GetReportWizardbyRepGrp(request)
        End Function
        
        ''' <summary>
        ''' Same argument and return type as GetReportTreeView but a separate contract operation, so
        ''' the two can return different rows for the same group string.
        ''' </summary>
        Public Function GetReportWizardbyRepGrp(ByVal v_sRepGrp As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetReportWizardbyRepGrpRequest = New CalteNia.RS_GeneralService.GetReportWizardbyRepGrpRequest()
            inValue.v_sRepGrp = v_sRepGrp
            Dim retVal As CalteNia.RS_GeneralService.GetReportWizardbyRepGrpResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetReportWizardbyRepGrp(inValue)
            Return retVal.GetReportWizardbyRepGrpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetReportWizardbyRepID(ByVal request As CalteNia.RS_GeneralService.GetReportWizardbyRepIDRequest) As CalteNia.RS_GeneralService.GetReportWizardbyRepIDResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetReportWizardbyRepID
            Return MyBase.Channel.GetReportWizardbyRepID(request)
        End Function
        
        ''' <summary>
        ''' The report ID is passed as a String, not a number, so leading zeros or letters in an ID
        ''' are kept.
        ''' </summary>
        Public Function GetReportWizardbyRepID(ByVal v_sRepID As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetReportWizardbyRepIDRequest = New CalteNia.RS_GeneralService.GetReportWizardbyRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Dim retVal As CalteNia.RS_GeneralService.GetReportWizardbyRepIDResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetReportWizardbyRepID(inValue)
            Return retVal.GetReportWizardbyRepIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateReportWizardCalsavo(ByVal request As CalteNia.RS_GeneralService.UpdateReportWizardCalsavoRequest) As CalteNia.RS_GeneralService.UpdateReportWizardCalsavoResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateReportWizardCalsavo
            Return MyBase.Channel.UpdateReportWizardCalsavo(request)
        End Function
        
        ''' <summary>
        ''' This parameter and its request field are named dt rather than v_DT as in the other
        ''' update wrappers, and they must stay matched to keep the request filled.
        ''' </summary>
        Public Sub UpdateReportWizardCalsavo(ByVal dt As CalteNia.RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateReportWizardCalsavoRequest = New CalteNia.RS_GeneralService.UpdateReportWizardCalsavoRequest()
            inValue.dt = dt
            Dim retVal As CalteNia.RS_GeneralService.UpdateReportWizardCalsavoResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateReportWizardCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RoleReportPermission_GetByUser(ByVal request As CalteNia.RS_GeneralService.RoleReportPermission_GetByUserRequest) As CalteNia.RS_GeneralService.RoleReportPermission_GetByUserResponse Implements CalteNia.RS_GeneralService.IGeneralService.RoleReportPermission_GetByUser
            Return MyBase.Channel.RoleReportPermission_GetByUser(request)
        End Function
        
        ''' <summary>
        ''' Sends UserId and ReportType together; both are plain strings copied into the request
        ''' without checking.
        ''' </summary>
        Public Function RoleReportPermission_GetByUser(ByVal UserId As String, ByVal ReportType As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.RoleReportPermission_GetByUserRequest = New CalteNia.RS_GeneralService.RoleReportPermission_GetByUserRequest()
            inValue.UserId = UserId
            inValue.ReportType = ReportType
            Dim retVal As CalteNia.RS_GeneralService.RoleReportPermission_GetByUserResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).RoleReportPermission_GetByUser(inValue)
            Return retVal.RoleReportPermission_GetByUserResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEmailSetting(ByVal request As CalteNia.RS_GeneralService.GetEmailSettingRequest) As CalteNia.RS_GeneralService.GetEmailSettingResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetEmailSetting
            Return MyBase.Channel.GetEmailSetting(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the full _EmailSettingDataTable; GetEmailSettingbyID
        ''' returns the same type filtered by one ID.
        ''' </summary>
        Public Function GetEmailSetting() As CalteNia.RS_GeneralService.dsGeneralCALSAVO._EmailSettingDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetEmailSettingRequest = New CalteNia.RS_GeneralService.GetEmailSettingRequest()
            Dim retVal As CalteNia.RS_GeneralService.GetEmailSettingResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetEmailSetting(inValue)
            Return retVal.GetEmailSettingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetEmailSettingbyID(ByVal request As CalteNia.RS_GeneralService.GetEmailSettingbyIDRequest) As CalteNia.RS_GeneralService.GetEmailSettingbyIDResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetEmailSettingbyID
            Return MyBase.Channel.GetEmailSettingbyID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by setting ID string; the result is the same table type that UpdateEmailSetting
        ''' sends back.
        ''' </summary>
        Public Function GetEmailSettingbyID(ByVal v_sSettID As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO._EmailSettingDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetEmailSettingbyIDRequest = New CalteNia.RS_GeneralService.GetEmailSettingbyIDRequest()
            inValue.v_sSettID = v_sSettID
            Dim retVal As CalteNia.RS_GeneralService.GetEmailSettingbyIDResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetEmailSettingbyID(inValue)
            Return retVal.GetEmailSettingbyIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateEmailSetting(ByVal request As CalteNia.RS_GeneralService.UpdateEmailSettingRequest) As CalteNia.RS_GeneralService.UpdateEmailSettingResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateEmailSetting
            Return MyBase.Channel.UpdateEmailSetting(request)
        End Function
        
        ''' <summary>
        ''' Sends the _EmailSettingDataTable whole in one blocking request, like the other table
        ''' updates.
        ''' </summary>
        Public Sub UpdateEmailSetting(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO._EmailSettingDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateEmailSettingRequest = New CalteNia.RS_GeneralService.UpdateEmailSettingRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdateEmailSettingResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateEmailSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMailListWithGenerateCrystalReport(ByVal request As CalteNia.RS_GeneralService.SendMailListWithGenerateCrystalReportRequest) As CalteNia.RS_GeneralService.SendMailListWithGenerateCrystalReportResponse Implements CalteNia.RS_GeneralService.IGeneralService.SendMailListWithGenerateCrystalReport
            Return MyBase.Channel.SendMailListWithGenerateCrystalReport(request)
        End Function
        
        ''' <summary>
        ''' Both arrays are put into the request as they are and serialized whole into one message.
        ''' Large attachment content therefore grows the message, and the binding's size quotas must
        ''' allow it. An array left as Nothing is sent as Nothing.
        ''' </summary>
        Public Sub SendMailListWithGenerateCrystalReport(ByVal reportPath As String, ByVal reportName As String, ByVal clientsEmailContent() As CalteNia.RS_GeneralService.ClientEmailContent, ByVal additionalAttachments() As CalteNia.RS_GeneralService.FileUploadContent)
            Dim inValue As CalteNia.RS_GeneralService.SendMailListWithGenerateCrystalReportRequest = New CalteNia.RS_GeneralService.SendMailListWithGenerateCrystalReportRequest()
            inValue.reportPath = reportPath
            inValue.reportName = reportName
            inValue.clientsEmailContent = clientsEmailContent
            inValue.additionalAttachments = additionalAttachments
            Dim retVal As CalteNia.RS_GeneralService.SendMailListWithGenerateCrystalReportResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).SendMailListWithGenerateCrystalReport(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateEmailBody(ByVal request As CalteNia.RS_GeneralService.PopulateEmailBodyRequest) As CalteNia.RS_GeneralService.PopulateEmailBodyResponse Implements CalteNia.RS_GeneralService.IGeneralService.PopulateEmailBody
            Return MyBase.Channel.PopulateEmailBody(request)
        End Function
        
        ''' <summary>
        ''' The only wrapper here that returns a String built by the service from three strings: a
        ''' template name, a body and a footer. No text is joined or formatted locally.
        ''' </summary>
        Public Function PopulateEmailBody(ByVal emailTemplateName As String, ByVal emailBody As String, ByVal emailFooter As String) As String
            Dim inValue As CalteNia.RS_GeneralService.PopulateEmailBodyRequest = New CalteNia.RS_GeneralService.PopulateEmailBodyRequest()
            inValue.emailTemplateName = emailTemplateName
            inValue.emailBody = emailBody
            inValue.emailFooter = emailFooter
            Dim retVal As CalteNia.RS_GeneralService.PopulateEmailBodyResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).PopulateEmailBody(inValue)
            Return retVal.PopulateEmailBodyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMailWithAttachments(ByVal request As CalteNia.RS_GeneralService.SendMailWithAttachmentsRequest) As CalteNia.RS_GeneralService.SendMailWithAttachmentsResponse Implements CalteNia.RS_GeneralService.IGeneralService.SendMailWithAttachments
            Return MyBase.Channel.SendMailWithAttachments(request)
        End Function
        
        ''' <summary>
        ''' Host, credentials, sender, port, recipients, subject and body all travel in one request.
        ''' ov_sAttachmentFiles is a single byte array named by AttachmentFileName, and
        ''' additionalAttachments carries any further files. Port is an Integer copied as given, so
        ''' 587 is sent as 587, and Nothing would send 0.
        ''' </summary>
        Public Sub SendMailWithAttachments(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal MailCc As String, ByVal Subject As String, ByVal body As String, ByVal ov_sAttachmentFiles() As Byte, ByVal AttachmentFileName As String, ByVal additionalAttachments() As CalteNia.RS_GeneralService.FileUploadContent)
            Dim inValue As CalteNia.RS_GeneralService.SendMailWithAttachmentsRequest = New CalteNia.RS_GeneralService.SendMailWithAttachmentsRequest()
            inValue.Host = Host
            inValue.Username = Username
            inValue.Password = Password
            inValue.MailFrom = MailFrom
            inValue.Port = Port
            inValue.MailTo = MailTo
            inValue.MailCc = MailCc
            inValue.Subject = Subject
            inValue.body = body
            inValue.ov_sAttachmentFiles = ov_sAttachmentFiles
            inValue.AttachmentFileName = AttachmentFileName
            inValue.additionalAttachments = additionalAttachments
            ' Waits for the reply, so an exception here covers both transport failure and any
            ' fault the service returns while sending.
            Dim retVal As CalteNia.RS_GeneralService.SendMailWithAttachmentsResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).SendMailWithAttachments(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetActiveCampaignCode(ByVal request As CalteNia.RS_GeneralService.GetActiveCampaignCodeRequest) As CalteNia.RS_GeneralService.GetActiveCampaignCodeResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetActiveCampaignCode
            Return MyBase.Channel.GetActiveCampaignCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a single String rather than a table, built from a trade date and four codes. The
        ''' returned String has the same type as the argument of GetCampaignSdfbyCampaignCode.
        ''' </summary>
        Public Function GetActiveCampaignCode(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sPlanCode As String, ByVal v_sAgentCode As String, ByVal v_sAccountCode As String) As String
            Dim inValue As CalteNia.RS_GeneralService.GetActiveCampaignCodeRequest = New CalteNia.RS_GeneralService.GetActiveCampaignCodeRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPlanCode = v_sPlanCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sAccountCode = v_sAccountCode
            Dim retVal As CalteNia.RS_GeneralService.GetActiveCampaignCodeResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetActiveCampaignCode(inValue)
            Return retVal.GetActiveCampaignCodeResult
        End Function
        
        ''' <summary>
        ''' The one operation with no request or response message. A single public member both
        ''' implements the contract and serves callers, passing v_dtDate straight through Channel
        ''' and returning the Date the service sends back.
        ''' </summary>
        Public Function GetLastMonthCloseDate(ByVal v_dtDate As Date) As Date Implements CalteNia.RS_GeneralService.IGeneralService.GetLastMonthCloseDate
            Return MyBase.Channel.GetLastMonthCloseDate(v_dtDate)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByAttriCodeByAttri(ByVal request As CalteNia.RS_GeneralService.GetDataByAttriCodeByAttriRequest) As CalteNia.RS_GeneralService.GetDataByAttriCodeByAttriResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetDataByAttriCodeByAttri
            Return MyBase.Channel.GetDataByAttriCodeByAttri(request)
        End Function
        
        ''' <summary>
        ''' Takes the attribute code first and the attribute second; both are strings, so swapping
        ''' them compiles but sends the wrong lookup.
        ''' </summary>
        Public Function GetDataByAttriCodeByAttri(ByVal v_sAttributeCode As String, ByVal v_sAttribute As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.AttributeCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetDataByAttriCodeByAttriRequest = New CalteNia.RS_GeneralService.GetDataByAttriCodeByAttriRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            inValue.v_sAttribute = v_sAttribute
            Dim retVal As CalteNia.RS_GeneralService.GetDataByAttriCodeByAttriResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetDataByAttriCodeByAttri(inValue)
            Return retVal.GetDataByAttriCodeByAttriResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateAttribute(ByVal request As CalteNia.RS_GeneralService.UpdateAttributeRequest) As CalteNia.RS_GeneralService.UpdateAttributeResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateAttribute
            Return MyBase.Channel.UpdateAttribute(request)
        End Function
        
        ''' <summary>
        ''' Sends an AttributeCalsavoDataTable. That is a different table type from the
        ''' AttributeCodeCalsavoDataTable used by UpdateAttributeCode, and the two are not
        ''' interchangeable.
        ''' </summary>
        Public Sub UpdateAttribute(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO.AttributeCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateAttributeRequest = New CalteNia.RS_GeneralService.UpdateAttributeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdateAttributeResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateAttribute(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_GetDataByAttributeCode(ByVal request As CalteNia.RS_GeneralService.GetDataByAttributeCodeRequest) As CalteNia.RS_GeneralService.GetDataByAttributeCodeResponse Implements CalteNia.RS_GeneralService.IGeneralService.GetDataByAttributeCode
            Return MyBase.Channel.GetDataByAttributeCode(request)
        End Function
        
        ''' <summary>
        ''' Returns an AttributeCodeCalsavoDataTable keyed by one code, unlike
        ''' GetDataByAttriCodeByAttri, which needs both code and attribute and returns
        ''' AttributeCalsavoDataTable.
        ''' </summary>
        Public Function GetDataByAttributeCode(ByVal v_sAttributeCode As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO.AttributeCodeCalsavoDataTable
            Dim inValue As CalteNia.RS_GeneralService.GetDataByAttributeCodeRequest = New CalteNia.RS_GeneralService.GetDataByAttributeCodeRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            Dim retVal As CalteNia.RS_GeneralService.GetDataByAttributeCodeResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).GetDataByAttributeCode(inValue)
            Return retVal.GetDataByAttributeCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GeneralService_IGeneralService_UpdateAttributeCode(ByVal request As CalteNia.RS_GeneralService.UpdateAttributeCodeRequest) As CalteNia.RS_GeneralService.UpdateAttributeCodeResponse Implements CalteNia.RS_GeneralService.IGeneralService.UpdateAttributeCode
            Return MyBase.Channel.UpdateAttributeCode(request)
        End Function
        
        ''' <summary>
        ''' Sends the AttributeCodeCalsavoDataTable whole; no code parameter is sent alongside it.
        ''' </summary>
        Public Sub UpdateAttributeCode(ByVal v_DT As CalteNia.RS_GeneralService.dsGeneralCALSAVO.AttributeCodeCalsavoDataTable)
            Dim inValue As CalteNia.RS_GeneralService.UpdateAttributeCodeRequest = New CalteNia.RS_GeneralService.UpdateAttributeCodeRequest()
            inValue.v_DT = v_DT
            Dim retVal As CalteNia.RS_GeneralService.UpdateAttributeCodeResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).UpdateAttributeCode(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Email_GetLog(ByVal request As CalteNia.RS_GeneralService.Email_GetLogRequest) As CalteNia.RS_GeneralService.Email_GetLogResponse Implements CalteNia.RS_GeneralService.IGeneralService.Email_GetLog
            Return MyBase.Channel.Email_GetLog(request)
        End Function
        
        ''' <summary>
        ''' Arguments run StartDate, EndDate, qAccountCode, ReportType, Status.
        ''' Email_RefreshEmailStatus takes the account and type first and the dates last, so the
        ''' same argument list cannot be reused between them.
        ''' </summary>
        Public Function Email_GetLog(ByVal StartDate As Date, ByVal EndDate As Date, ByVal qAccountCode As String, ByVal ReportType As String, ByVal Status As String) As CalteNia.RS_GeneralService.dsGeneralCALSAVO._EmailNotificationDataTable
            Dim inValue As CalteNia.RS_GeneralService.Email_GetLogRequest = New CalteNia.RS_GeneralService.Email_GetLogRequest()
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            inValue.qAccountCode = qAccountCode
            inValue.ReportType = ReportType
            inValue.Status = Status
            Dim retVal As CalteNia.RS_GeneralService.Email_GetLogResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).Email_GetLog(inValue)
            ' Returns an _EmailNotificationDataTable, a type no update wrapper here accepts, so
            ' this log is read-only through this client.
            Return retVal.Email_GetLogResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Email_RefreshEmailStatus(ByVal request As CalteNia.RS_GeneralService.Email_RefreshEmailStatusRequest) As CalteNia.RS_GeneralService.Email_RefreshEmailStatusResponse Implements CalteNia.RS_GeneralService.IGeneralService.Email_RefreshEmailStatus
            Return MyBase.Channel.Email_RefreshEmailStatus(request)
        End Function
        
        ''' <summary>
        ''' Returns nothing but waits for the service's reply. Calling it before Email_GetLog with
        ''' the same account, type and date range means the log is requested only after the refresh
        ''' call has completed.
        ''' </summary>
        Public Sub Email_RefreshEmailStatus(ByVal qAccountCode As String, ByVal ReportType As String, ByVal StartDate As Date, ByVal EndDate As Date)
            Dim inValue As CalteNia.RS_GeneralService.Email_RefreshEmailStatusRequest = New CalteNia.RS_GeneralService.Email_RefreshEmailStatusRequest()
            inValue.qAccountCode = qAccountCode
            inValue.ReportType = ReportType
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            Dim retVal As CalteNia.RS_GeneralService.Email_RefreshEmailStatusResponse = CType(Me,CalteNia.RS_GeneralService.IGeneralService).Email_RefreshEmailStatus(inValue)
        End Sub
    End Class
End Namespace
