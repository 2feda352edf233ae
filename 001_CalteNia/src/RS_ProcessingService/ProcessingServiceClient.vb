' Gives callers a client-side proxy for a remote processing service, with one pair of methods for
' each operation the service offers. The first method of each pair implements the service
' contract: it passes a request message object to the channel that the base class opens and
' returns the reply message. The second method of each pair takes ordinary arguments, copies them
' into a new request object, calls the first method through the contract interface, and unpacks
' the reply. ByRef string parameters travel both ways: the caller's value is sent in the request,
' and the variable is then overwritten with the reply's value. The constructor chosen decides
' which endpoint and binding every later call uses.
Option Strict On
Option Explicit On


Namespace RS_ProcessingService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so stepping into a call
    ''' lands nowhere until the channel raises an exception.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ProcessingServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_ProcessingService.IProcessingService)
        Implements CalteNia.RS_ProcessingService.IProcessingService
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration; no binding or
        ''' address is given in code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configuration endpoint element with this name, which matters when the
        ''' configuration declares more than one endpoint for the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named configuration entry but sends to the given address
        ''' string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the address is already an EndpointAddress, so it can carry
        ''' identity or header details.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code; no configuration entry is read, so the caller must
        ''' supply a binding that matches the service.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this message-level form from IntelliSense so callers see
        ''' the simpler overload below. Channel is created on first use; communication and fault
        ''' errors surface as exceptions from this line, not as values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportUnitPrices(ByVal request As CalteNia.RS_ProcessingService.ImportUnitPricesRequest) As CalteNia.RS_ProcessingService.ImportUnitPricesResponse Implements CalteNia.RS_ProcessingService.IProcessingService.ImportUnitPrices
            Return MyBase.Channel.ImportUnitPrices(request)
        End Function
        
        ''' <summary>
        ''' The caller's r_sMsg is sent to the service and then replaced by the reply's r_sMsg. For
        ''' example, a variable holding a note before the call holds whatever text the service
        ''' returned afterwards, and the original is lost.
        ''' </summary>
        Public Sub ImportUnitPrices(ByVal v_dtStartDate As Date, ByRef r_sMsg As String)
            Dim inValue As CalteNia.RS_ProcessingService.ImportUnitPricesRequest = New CalteNia.RS_ProcessingService.ImportUnitPricesRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.r_sMsg = r_sMsg
            ' The cast to the contract interface routes the call to the interface implementation
            ' above instead of relying on overload resolution among same-named members.
            Dim retVal As CalteNia.RS_ProcessingService.ImportUnitPricesResponse = CType(Me,CalteNia.RS_ProcessingService.IProcessingService).ImportUnitPrices(inValue)
            r_sMsg = retVal.r_sMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateIncomeDistribution(ByVal request As CalteNia.RS_ProcessingService.GenerateIncomeDistributionRequest) As CalteNia.RS_ProcessingService.GenerateIncomeDistributionResponse Implements CalteNia.RS_ProcessingService.IProcessingService.GenerateIncomeDistribution
            Return MyBase.Channel.GenerateIncomeDistribution(request)
        End Function
        
        ''' <summary>
        ''' The request takes the same fields as these parameters: v_sEventID and v_sScr are input
        ''' only, and r_sMsg goes both ways.
        ''' </summary>
        Public Sub GenerateIncomeDistribution(ByVal v_sEventID As String, ByRef r_sMsg As String, ByVal v_sScr As String)
            Dim inValue As CalteNia.RS_ProcessingService.GenerateIncomeDistributionRequest = New CalteNia.RS_ProcessingService.GenerateIncomeDistributionRequest()
            inValue.v_sEventID = v_sEventID
            inValue.r_sMsg = r_sMsg
            inValue.v_sScr = v_sScr
            ' The reply object is kept only so that r_sMsg can be read back from it.
            Dim retVal As CalteNia.RS_ProcessingService.GenerateIncomeDistributionResponse = CType(Me,CalteNia.RS_ProcessingService.IProcessingService).GenerateIncomeDistribution(inValue)
            r_sMsg = retVal.r_sMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseUnitTrn(ByVal request As CalteNia.RS_ProcessingService.ReverseUnitTrnRequest) As CalteNia.RS_ProcessingService.ReverseUnitTrnResponse Implements CalteNia.RS_ProcessingService.IProcessingService.ReverseUnitTrn
            Return MyBase.Channel.ReverseUnitTrn(request)
        End Function
        
        ''' <summary>
        ''' Nothing is returned and nothing is passed ByRef. The reply object is discarded, but the
        ''' call still waits for it, and any service fault is still raised here.
        ''' </summary>
        Public Sub ReverseUnitTrn(ByVal v_sTrnID As String, ByVal v_dtRevDate As Date)
            Dim inValue As CalteNia.RS_ProcessingService.ReverseUnitTrnRequest = New CalteNia.RS_ProcessingService.ReverseUnitTrnRequest()
            inValue.v_sTrnID = v_sTrnID
            inValue.v_dtRevDate = v_dtRevDate
            CType(Me,CalteNia.RS_ProcessingService.IProcessingService).ReverseUnitTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AccountByFundProcess(ByVal request As CalteNia.RS_ProcessingService.AccountByFundProcessRequest) As CalteNia.RS_ProcessingService.AccountByFundProcessResponse Implements CalteNia.RS_ProcessingService.IProcessingService.AccountByFundProcess
            Return MyBase.Channel.AccountByFundProcess(request)
        End Function
        
        ''' <summary>
        ''' All five values are input only and are copied into the request unchanged, including
        ''' v_iRollCost as a plain Integer.
        ''' </summary>
        Public Sub AccountByFundProcess(ByVal v_dtValDate As Date, ByVal v_sFund As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByVal v_iRollCost As Integer)
            Dim inValue As CalteNia.RS_ProcessingService.AccountByFundProcessRequest = New CalteNia.RS_ProcessingService.AccountByFundProcessRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFund = v_sFund
            inValue.v_sAccount = v_sAccount
            inValue.v_sAgent = v_sAgent
            inValue.v_iRollCost = v_iRollCost
            CType(Me,CalteNia.RS_ProcessingService.IProcessingService).AccountByFundProcess(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AgentAccountProcess(ByVal request As CalteNia.RS_ProcessingService.AgentAccountProcessRequest) As CalteNia.RS_ProcessingService.AgentAccountProcessResponse Implements CalteNia.RS_ProcessingService.IProcessingService.AgentAccountProcess
            Return MyBase.Channel.AgentAccountProcess(request)
        End Function
        
        ''' <summary>
        ''' The reply is discarded, so a caller learns of failure only through an exception.
        ''' </summary>
        Public Sub AgentAccountProcess(ByVal v_dtValDate As Date, ByVal v_sAgent As String)
            Dim inValue As CalteNia.RS_ProcessingService.AgentAccountProcessRequest = New CalteNia.RS_ProcessingService.AgentAccountProcessRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sAgent = v_sAgent
            CType(Me,CalteNia.RS_ProcessingService.IProcessingService).AgentAccountProcess(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UnitOrderProcessing(ByVal request As CalteNia.RS_ProcessingService.UnitOrderProcessingRequest) As CalteNia.RS_ProcessingService.UnitOrderProcessingResponse Implements CalteNia.RS_ProcessingService.IProcessingService.UnitOrderProcessing
            Return MyBase.Channel.UnitOrderProcessing(request)
        End Function
        
        ''' <summary>
        ''' r_sWarningMsg is overwritten with the service's warning text after the call.
        ''' </summary>
        Public Sub UnitOrderProcessing(ByVal v_dtValueDate As Date, ByVal v_sFundCode As String, ByRef r_sWarningMsg As String)
            Dim inValue As CalteNia.RS_ProcessingService.UnitOrderProcessingRequest = New CalteNia.RS_ProcessingService.UnitOrderProcessingRequest()
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sFundCode = v_sFundCode
            inValue.r_sWarningMsg = r_sWarningMsg
            Dim retVal As CalteNia.RS_ProcessingService.UnitOrderProcessingResponse = CType(Me,CalteNia.RS_ProcessingService.IProcessingService).UnitOrderProcessing(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MonthEndRecalc(ByVal request As CalteNia.RS_ProcessingService.MonthEndRecalcRequest) As CalteNia.RS_ProcessingService.MonthEndRecalcResponse Implements CalteNia.RS_ProcessingService.IProcessingService.MonthEndRecalc
            Return MyBase.Channel.MonthEndRecalc(request)
        End Function
        
        ''' <summary>
        ''' Only r_sMsg comes back. The five Boolean flags are sent one-for-one to the same-named
        ''' request fields, so their order here must match the order in which callers pass them.
        ''' </summary>
        Public Sub MonthEndRecalc(ByVal v_dtStartDate As Date, ByVal v_sFund As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByRef r_sMsg As String, ByVal v_bAgentAcc As Boolean, ByVal v_bAgentOvr As Boolean, ByVal v_bAgentAUM As Boolean, ByVal v_bAgentTrailer As Boolean, ByVal v_bAgentPmt As Boolean)
            Dim inValue As CalteNia.RS_ProcessingService.MonthEndRecalcRequest = New CalteNia.RS_ProcessingService.MonthEndRecalcRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_sFund = v_sFund
            inValue.v_sAccount = v_sAccount
            inValue.v_sAgent = v_sAgent
            inValue.r_sMsg = r_sMsg
            inValue.v_bAgentAcc = v_bAgentAcc
            inValue.v_bAgentOvr = v_bAgentOvr
            inValue.v_bAgentAUM = v_bAgentAUM
            inValue.v_bAgentTrailer = v_bAgentTrailer
            inValue.v_bAgentPmt = v_bAgentPmt
            ' The reply is read only for r_sMsg; the flags are not echoed back.
            Dim retVal As CalteNia.RS_ProcessingService.MonthEndRecalcResponse = CType(Me,CalteNia.RS_ProcessingService.IProcessingService).MonthEndRecalc(inValue)
            r_sMsg = retVal.r_sMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SODEODProcess(ByVal request As CalteNia.RS_ProcessingService.SODEODProcessRequest) As CalteNia.RS_ProcessingService.SODEODProcessResponse Implements CalteNia.RS_ProcessingService.IProcessingService.SODEODProcess
            Return MyBase.Channel.SODEODProcess(request)
        End Function
        
        ''' <summary>
        ''' v_bMonthEndFlag and the two IDs are input only; r_sWarningMsg is sent and then replaced
        ''' by the reply's value.
        ''' </summary>
        Public Sub SODEODProcess(ByVal v_sRootID As String, ByVal v_sScriptID As String, ByVal v_bMonthEndFlag As Boolean, ByRef r_sWarningMsg As String)
            Dim inValue As CalteNia.RS_ProcessingService.SODEODProcessRequest = New CalteNia.RS_ProcessingService.SODEODProcessRequest()
            inValue.v_sRootID = v_sRootID
            inValue.v_sScriptID = v_sScriptID
            inValue.v_bMonthEndFlag = v_bMonthEndFlag
            inValue.r_sWarningMsg = r_sWarningMsg
            Dim retVal As CalteNia.RS_ProcessingService.SODEODProcessResponse = CType(Me,CalteNia.RS_ProcessingService.IProcessingService).SODEODProcess(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This member implements the contract's FundSwitchProcess under a prefixed name. That
        ''' leaves the plain name FundSwitchProcess free for the Boolean-returning overload below,
        ''' so callers holding the class type see only that overload by that name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ProcessingService_IProcessingService_FundSwitchProcess(ByVal request As CalteNia.RS_ProcessingService.FundSwitchProcessRequest) As CalteNia.RS_ProcessingService.FundSwitchProcessResponse Implements CalteNia.RS_ProcessingService.IProcessingService.FundSwitchProcess
            Return MyBase.Channel.FundSwitchProcess(request)
        End Function
        
        ''' <summary>
        ''' Despite its v_ prefix, v_sErrMsg is ByRef and is overwritten from the reply. The Boolean
        ''' result comes from the reply's FundSwitchProcessResult field.
        ''' </summary>
        Public Function FundSwitchProcess(ByRef v_sErrMsg As String) As Boolean
            Dim inValue As CalteNia.RS_ProcessingService.FundSwitchProcessRequest = New CalteNia.RS_ProcessingService.FundSwitchProcessRequest()
            inValue.v_sErrMsg = v_sErrMsg
            ' The interface cast is required here, because the class has no member named
            ' FundSwitchProcess that accepts a request object; the implementation lives under the
            ' prefixed name.
            Dim retVal As CalteNia.RS_ProcessingService.FundSwitchProcessResponse = CType(Me,CalteNia.RS_ProcessingService.IProcessingService).FundSwitchProcess(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.FundSwitchProcessResult
        End Function
        
        ''' <summary>
        ''' Uses a prefixed name for the same reason as the fund switch member: the plain name
        ''' UnitTransferProcess is taken by the Boolean overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ProcessingService_IProcessingService_UnitTransferProcess(ByVal request As CalteNia.RS_ProcessingService.UnitTransferProcessRequest) As CalteNia.RS_ProcessingService.UnitTransferProcessResponse Implements CalteNia.RS_ProcessingService.IProcessingService.UnitTransferProcess
            Return MyBase.Channel.UnitTransferProcess(request)
        End Function
        
        ''' <summary>
        ''' r_sErrMsg is replaced from the reply, and the Boolean result is taken from
        ''' UnitTransferProcessResult.
        ''' </summary>
        Public Function UnitTransferProcess(ByRef r_sErrMsg As String) As Boolean
            Dim inValue As CalteNia.RS_ProcessingService.UnitTransferProcessRequest = New CalteNia.RS_ProcessingService.UnitTransferProcessRequest()
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As CalteNia.RS_ProcessingService.UnitTransferProcessResponse = CType(Me,CalteNia.RS_ProcessingService.IProcessingService).UnitTransferProcess(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.UnitTransferProcessResult
        End Function
        
        ''' <summary>
        ''' This is the only operation shown whose simple form returns data rather than a message or
        ''' flag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccountByFundProcess(ByVal request As CalteNia.RS_ProcessingService.GetAccountByFundProcessRequest) As CalteNia.RS_ProcessingService.GetAccountByFundProcessResponse Implements CalteNia.RS_ProcessingService.IProcessingService.GetAccountByFundProcess
            Return MyBase.Channel.GetAccountByFundProcess(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed table object carried in the reply as it is; the rows come from the
        ''' service, not from any local query.
        ''' </summary>
        Public Function GetAccountByFundProcess(ByVal v_sFundCode As String, ByVal v_sAccountCode As String, ByVal v_sAgentCode As String, ByVal v_dtDate As Date) As CalteNia.RS_ProcessingService.dsAccount.sp_AccountbyFundProcessDataTable
            Dim inValue As CalteNia.RS_ProcessingService.GetAccountByFundProcessRequest = New CalteNia.RS_ProcessingService.GetAccountByFundProcessRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAccountCode = v_sAccountCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_dtDate = v_dtDate
            Dim retVal As CalteNia.RS_ProcessingService.GetAccountByFundProcessResponse = CType(Me,CalteNia.RS_ProcessingService.IProcessingService).GetAccountByFundProcess(inValue)
            Return retVal.GetAccountByFundProcessResult
        End Function
        
        ''' <summary>
        ''' Forwards the request on the same channel used by every other operation of this client
        ''' instance.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MonthEndExecution(ByVal request As CalteNia.RS_ProcessingService.MonthEndExecutionRequest) As CalteNia.RS_ProcessingService.MonthEndExecutionResponse Implements CalteNia.RS_ProcessingService.IProcessingService.MonthEndExecution
            Return MyBase.Channel.MonthEndExecution(request)
        End Function
        
        ''' <summary>
        ''' v_iSeq and both dates are input only; r_sWarningMsg is the only value copied back.
        ''' </summary>
        Public Sub MonthEndExecution(ByVal v_sRootScript As String, ByVal v_iSeq As Integer, ByVal v_dtCloseDate As Date, ByVal v_dtLastCloseDate As Date, ByRef r_sWarningMsg As String)
            Dim inValue As CalteNia.RS_ProcessingService.MonthEndExecutionRequest = New CalteNia.RS_ProcessingService.MonthEndExecutionRequest()
            inValue.v_sRootScript = v_sRootScript
            inValue.v_iSeq = v_iSeq
            inValue.v_dtCloseDate = v_dtCloseDate
            inValue.v_dtLastCloseDate = v_dtLastCloseDate
            inValue.r_sWarningMsg = r_sWarningMsg
            Dim retVal As CalteNia.RS_ProcessingService.MonthEndExecutionResponse = CType(Me,CalteNia.RS_ProcessingService.IProcessingService).MonthEndExecution(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' Forwards the request on the same channel as the other operations of this client
        ''' instance.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollTransactionCost(ByVal request As CalteNia.RS_ProcessingService.RollTransactionCostRequest) As CalteNia.RS_ProcessingService.RollTransactionCostResponse Implements CalteNia.RS_ProcessingService.IProcessingService.RollTransactionCost
            Return MyBase.Channel.RollTransactionCost(request)
        End Function
        
        ''' <summary>
        ''' The reply is discarded after the call completes, so only exceptions signal failure.
        ''' </summary>
        Public Sub RollTransactionCost(ByVal v_sFundCode As String, ByVal v_sAccountCode As String, ByVal v_sAgentCode As String, ByVal v_dtDate As Date)
            Dim inValue As CalteNia.RS_ProcessingService.RollTransactionCostRequest = New CalteNia.RS_ProcessingService.RollTransactionCostRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAccountCode = v_sAccountCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_dtDate = v_dtDate
            CType(Me,CalteNia.RS_ProcessingService.IProcessingService).RollTransactionCost(inValue)
        End Sub
    End Class
End Namespace
