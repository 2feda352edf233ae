' Acts as a client for a remote transaction service. Each operation of ITransactionService
' implemented here comes in two forms: a request-object method that passes its argument straight
' to the channel owned by ClientBase, and a convenience method that takes plain parameters. A
' convenience method builds a new request, copies each argument into the request member of the
' same name, and calls the request-object form through the interface. It then returns the
' response's result member and copies any ByRef values back from the response. The channel is the
' only shared state, so the constructor used decides the endpoint, no call here needs another to
' run first, and exceptions from the channel are not caught.
Option Strict On
Option Explicit On


Namespace RS_TransactionService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them, so to
    ''' follow a call, break on the service side or after the call returns. ClientBase(Of
    ''' ITransactionService) owns the channel and its open, close and abort lifecycle; an instance
    ''' is meant to be closed, or aborted after a fault, once the caller is done with it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TransactionServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_TransactionService.ITransactionService)
        Implements CalteNia.RS_TransactionService.ITransactionService
        
        ''' <summary>
        ''' Takes the endpoint for ITransactionService from the application configuration.
        ''' ClientBase throws here if the configuration has no such endpoint or has more than one,
        ''' in which case the named overload below is needed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint element whose name matches endpointConfigurationName; an
        ''' unknown name makes ClientBase throw at construction rather than at the first operation.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviours but replaces its address with
        ''' remoteAddress. The string is turned into an EndpointAddress, so a malformed URI fails
        ''' here.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, which can also carry
        ''' identity and headers that a bare string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from the given binding and address alone and reads no endpoint from
        ''' configuration. Both must match what the service exposes, or calls fail once the channel
        ''' opens.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Request-object form of SaveUnitOrder. It hands the request to MyBase.Channel and returns
        ''' the response unchanged. EditorBrowsable Advanced hides it from default IntelliSense
        ''' lists, so most callers see the plain-parameter overload instead, although this method
        ''' stays public.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveUnitOrder(ByVal request As CalteNia.RS_TransactionService.SaveUnitOrderRequest) As CalteNia.RS_TransactionService.SaveUnitOrderResponse Implements CalteNia.RS_TransactionService.ITransactionService.SaveUnitOrder
            Return MyBase.Channel.SaveUnitOrder(request)
        End Function
        
        ''' <summary>
        ''' Sends a whole DataTable in one request and returns the service's Boolean. r_sErrMsg
        ''' works in both directions: its current value goes into the request, and afterwards it is
        ''' replaced by the response's r_sErrMsg. Example: sErr holds "old" before the call and the
        ''' response carries "bad row"; after the call sErr is "bad row" and the return value is
        ''' SaveUnitOrderResult.
        ''' </summary>
        Public Function SaveUnitOrder(ByVal v_DT As System.Data.DataTable, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As CalteNia.RS_TransactionService.SaveUnitOrderRequest = New CalteNia.RS_TransactionService.SaveUnitOrderRequest()
            inValue.v_DT = v_DT
            inValue.r_sErrMsg = r_sErrMsg
            ' Casting Me to the interface reaches the request-object implementation whatever name
            ' it has in this class, so every convenience method enters MyBase.Channel by the same
            ' path.
            Dim retVal As CalteNia.RS_TransactionService.SaveUnitOrderResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).SaveUnitOrder(inValue)
            ' Runs only if the call returned. If the channel throws, the exception leaves the
            ' method before this line, and the caller's variable keeps the value it passed in.
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.SaveUnitOrderResult
        End Function
        
        ''' <summary>
        ''' Request-object form of ReUnitisationProcess; it passes the request to the channel with
        ''' no checks or changes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReUnitisationProcess(ByVal request As CalteNia.RS_TransactionService.ReUnitisationProcessRequest) As CalteNia.RS_TransactionService.ReUnitisationProcessResponse Implements CalteNia.RS_TransactionService.ITransactionService.ReUnitisationProcess
            Return MyBase.Channel.ReUnitisationProcess(request)
        End Function
        
        ''' <summary>
        ''' Sends a fund code and a Date and returns the service's Boolean. Two ByRef strings,
        ''' r_sMsg and r_sErrmsg, are sent with their current values and then both replaced from the
        ''' response. Both assignments happen after the call, so on an exception neither changes. On
        ''' success both are overwritten, even if the caller only reads one of them.
        ''' </summary>
        Public Function ReUnitisationProcess(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByRef r_sMsg As String, ByRef r_sErrmsg As String) As Boolean
            Dim inValue As CalteNia.RS_TransactionService.ReUnitisationProcessRequest = New CalteNia.RS_TransactionService.ReUnitisationProcessRequest()
            inValue.v_sFundCode = v_sFundCode
            ' Date is a value type, so a caller cannot send "no date". Passing Nothing yields the
            ' default Date value, which the service receives as an ordinary date.
            inValue.v_dtAccDate = v_dtAccDate
            inValue.r_sMsg = r_sMsg
            inValue.r_sErrmsg = r_sErrmsg
            Dim retVal As CalteNia.RS_TransactionService.ReUnitisationProcessResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).ReUnitisationProcess(inValue)
            r_sMsg = retVal.r_sMsg
            r_sErrmsg = retVal.r_sErrmsg
            Return retVal.ReUnitisationProcessResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetCrCnSummaryByValueDate; it forwards to the channel and returns
        ''' the response object as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCrCnSummaryByValueDate(ByVal request As CalteNia.RS_TransactionService.GetCrCnSummaryByValueDateRequest) As CalteNia.RS_TransactionService.GetCrCnSummaryByValueDateResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetCrCnSummaryByValueDate
            Return MyBase.Channel.GetCrCnSummaryByValueDate(request)
        End Function
        
        ''' <summary>
        ''' Sends two Dates and two strings and returns
        ''' dsTransaction.pGetCrCnSumbyValueDateDataTable straight from the response. Nothing here
        ''' checks that v_dtStartDate is not after v_dtEndDate or that the strings are set; the
        ''' values go out exactly as given.
        ''' </summary>
        Public Function GetCrCnSummaryByValueDate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundUniverse As String, ByVal v_sFundCode As String) As dsTransaction.pGetCrCnSumbyValueDateDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetCrCnSummaryByValueDateRequest = New CalteNia.RS_TransactionService.GetCrCnSummaryByValueDateRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundUniverse = v_sFundUniverse
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As CalteNia.RS_TransactionService.GetCrCnSummaryByValueDateResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetCrCnSummaryByValueDate(inValue)
            Return retVal.GetCrCnSummaryByValueDateResult
        End Function
        
        ''' <summary>
        ''' Request-object form of UploadCRCNToOP, forwarding unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UploadCRCNToOP(ByVal request As CalteNia.RS_TransactionService.UploadCRCNToOPRequest) As CalteNia.RS_TransactionService.UploadCRCNToOPResponse Implements CalteNia.RS_TransactionService.ITransactionService.UploadCRCNToOP
            Return MyBase.Channel.UploadCRCNToOP(request)
        End Function
        
        ''' <summary>
        ''' Uploads a DataTable and returns the service's Boolean. v_sMsg has the v_ prefix used
        ''' elsewhere for input-only values, but it is ByRef and is overwritten with the response's
        ''' v_sMsg after a successful call. Code that reuses the variable must therefore expect it
        ''' to change.
        ''' </summary>
        Public Function UploadCRCNToOP(ByVal v_DT As System.Data.DataTable, ByRef v_sMsg As String) As Boolean
            Dim inValue As CalteNia.RS_TransactionService.UploadCRCNToOPRequest = New CalteNia.RS_TransactionService.UploadCRCNToOPRequest()
            inValue.v_DT = v_DT
            inValue.v_sMsg = v_sMsg
            Dim retVal As CalteNia.RS_TransactionService.UploadCRCNToOPResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).UploadCRCNToOP(inValue)
            v_sMsg = retVal.v_sMsg
            Return retVal.UploadCRCNToOPResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetPerfFeeEqualisationData; it passes the request through and
        ''' returns the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPerfFeeEqualisationData(ByVal request As CalteNia.RS_TransactionService.GetPerfFeeEqualisationDataRequest) As CalteNia.RS_TransactionService.GetPerfFeeEqualisationDataResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetPerfFeeEqualisationData
            Return MyBase.Channel.GetPerfFeeEqualisationData(request)
        End Function
        
        ''' <summary>
        ''' Sends v_dtValDate and a fund code and returns
        ''' dsTransaction.pvPerfFeeEqualisationTrnDataTable exactly as the response holds it, with
        ''' no copying or filtering in between.
        ''' </summary>
        Public Function GetPerfFeeEqualisationData(ByVal v_dtValDate As Date, ByVal v_sFundCode As String) As dsTransaction.pvPerfFeeEqualisationTrnDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetPerfFeeEqualisationDataRequest = New CalteNia.RS_TransactionService.GetPerfFeeEqualisationDataRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As CalteNia.RS_TransactionService.GetPerfFeeEqualisationDataResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetPerfFeeEqualisationData(inValue)
            Return retVal.GetPerfFeeEqualisationDataResult
        End Function
        
        ''' <summary>
        ''' The interface form of GenPerfFeeEqualisation still returns a response object, even
        ''' though the convenience overload below is a Sub that ignores it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenPerfFeeEqualisation(ByVal request As CalteNia.RS_TransactionService.GenPerfFeeEqualisationRequest) As CalteNia.RS_TransactionService.GenPerfFeeEqualisationResponse Implements CalteNia.RS_TransactionService.ITransactionService.GenPerfFeeEqualisation
            Return MyBase.Channel.GenPerfFeeEqualisation(request)
        End Function
        
        ''' <summary>
        ''' Sends two Dates, two strings and three Doubles, and returns nothing. The interface
        ''' call's response is dropped, so an exception from the channel is the only sign of
        ''' failure. The Doubles are binary floating point, so a value such as 1.1 is sent as the
        ''' nearest Double, not as an exact decimal.
        ''' </summary>
        Public Sub GenPerfFeeEqualisation(ByVal v_dtValDate As Date, ByVal v_dtAccDate As Date, ByVal v_sFundCode As String, ByVal v_sMasterID As String, ByVal v_dOvrFundHWM As Double, ByVal v_dOvrGrossPerfFeePrice As Double, ByVal v_dNAVPrice As Double)
            Dim inValue As CalteNia.RS_TransactionService.GenPerfFeeEqualisationRequest = New CalteNia.RS_TransactionService.GenPerfFeeEqualisationRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sMasterID = v_sMasterID
            inValue.v_dOvrFundHWM = v_dOvrFundHWM
            inValue.v_dOvrGrossPerfFeePrice = v_dOvrGrossPerfFeePrice
            inValue.v_dNAVPrice = v_dNAVPrice
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).GenPerfFeeEqualisation(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-object form of SaveNProcessPerfFeeEqual; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveNProcessPerfFeeEqual(ByVal request As CalteNia.RS_TransactionService.SaveNProcessPerfFeeEqualRequest) As CalteNia.RS_TransactionService.SaveNProcessPerfFeeEqualResponse Implements CalteNia.RS_TransactionService.ITransactionService.SaveNProcessPerfFeeEqual
            Return MyBase.Channel.SaveNProcessPerfFeeEqual(request)
        End Function
        
        ''' <summary>
        ''' Sends a DataTable together with two Dates, a fund code and v_sMasterID, and drops the
        ''' response, so success means only that no exception was raised. Nothing from the service
        ''' comes back into the caller's table through this method.
        ''' </summary>
        Public Sub SaveNProcessPerfFeeEqual(ByVal v_DT As System.Data.DataTable, ByVal v_dtValDate As Date, ByVal v_dtAccDate As Date, ByVal v_sFundCode As String, ByVal v_sMasterID As String)
            Dim inValue As CalteNia.RS_TransactionService.SaveNProcessPerfFeeEqualRequest = New CalteNia.RS_TransactionService.SaveNProcessPerfFeeEqualRequest()
            inValue.v_DT = v_DT
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sMasterID = v_sMasterID
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).SaveNProcessPerfFeeEqual(inValue)
        End Sub
        
        ''' <summary>
        ''' Carries the interface-prefixed name instead of CancelPerfFeeEqualTrn so that the Public
        ''' Sub below can use the short name. The Implements clause, not the method name, binds it
        ''' to the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_CancelPerfFeeEqualTrn(ByVal request As CalteNia.RS_TransactionService.CancelPerfFeeEqualTrnRequest) As CalteNia.RS_TransactionService.CancelPerfFeeEqualTrnResponse Implements CalteNia.RS_TransactionService.ITransactionService.CancelPerfFeeEqualTrn
            Return MyBase.Channel.CancelPerfFeeEqualTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes only a DataTable and ignores the response; the caller learns of failure only
        ''' through an exception thrown by the channel.
        ''' </summary>
        Public Sub CancelPerfFeeEqualTrn(ByVal v_DT As System.Data.DataTable)
            Dim inValue As CalteNia.RS_TransactionService.CancelPerfFeeEqualTrnRequest = New CalteNia.RS_TransactionService.CancelPerfFeeEqualTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).CancelPerfFeeEqualTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-object form of RevPerfFeeEqualUploadedTrn, passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RevPerfFeeEqualUploadedTrn(ByVal request As CalteNia.RS_TransactionService.RevPerfFeeEqualUploadedTrnRequest) As CalteNia.RS_TransactionService.RevPerfFeeEqualUploadedTrnResponse Implements CalteNia.RS_TransactionService.ITransactionService.RevPerfFeeEqualUploadedTrn
            Return MyBase.Channel.RevPerfFeeEqualUploadedTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a DataTable plus v_dtRevDate and ignores the response. Like the other Subs here,
        ''' it returns once the service replies, with no status value to check.
        ''' </summary>
        Public Sub RevPerfFeeEqualUploadedTrn(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevDate As Date)
            Dim inValue As CalteNia.RS_TransactionService.RevPerfFeeEqualUploadedTrnRequest = New CalteNia.RS_TransactionService.RevPerfFeeEqualUploadedTrnRequest()
            inValue.v_DT = v_DT
            inValue.v_dtRevDate = v_dtRevDate
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).RevPerfFeeEqualUploadedTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-object form of GetUnitOrderByValueDateNFilterOutStatus; it forwards to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitOrderByValueDateNFilterOutStatus(ByVal request As CalteNia.RS_TransactionService.GetUnitOrderByValueDateNFilterOutStatusRequest) As CalteNia.RS_TransactionService.GetUnitOrderByValueDateNFilterOutStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetUnitOrderByValueDateNFilterOutStatus
            Return MyBase.Channel.GetUnitOrderByValueDateNFilterOutStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends a Date, a status string and a fund code and returns
        ''' dsTransaction.pvUnitOrderDetailsDataTable. v_sStatus is sent unchanged: this method does
        ''' not split, trim or validate it, so whatever format the service expects must already be
        ''' in the string.
        ''' </summary>
        Public Function GetUnitOrderByValueDateNFilterOutStatus(ByVal v_dtValueDate As Date, ByVal v_sStatus As String, ByVal v_sFundCode As String) As dsTransaction.pvUnitOrderDetailsDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetUnitOrderByValueDateNFilterOutStatusRequest = New CalteNia.RS_TransactionService.GetUnitOrderByValueDateNFilterOutStatusRequest()
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sStatus = v_sStatus
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As CalteNia.RS_TransactionService.GetUnitOrderByValueDateNFilterOutStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetUnitOrderByValueDateNFilterOutStatus(inValue)
            Return retVal.GetUnitOrderByValueDateNFilterOutStatusResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed name so the public overload can take the short name
        ''' GetUnitOrderFilterOutbyStatus; the Implements clause ties it to the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetUnitOrderFilterOutbyStatus(ByVal request As CalteNia.RS_TransactionService.GetUnitOrderFilterOutbyStatusRequest) As CalteNia.RS_TransactionService.GetUnitOrderFilterOutbyStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetUnitOrderFilterOutbyStatus
            Return MyBase.Channel.GetUnitOrderFilterOutbyStatus(request)
        End Function
        
        ''' <summary>
        ''' Single-argument query returning dsTransaction.UnitOrderDataTable. The same table type
        ''' comes back from GetUnitOrderbyOrderID, GetOrdersbyStatus and
        ''' GetOrdersbyAccFundAgentTradeDateStatus, and UpdateUnitOrder accepts it, so rows from any
        ''' of these can be edited and sent back through that Sub.
        ''' </summary>
        Public Function GetUnitOrderFilterOutbyStatus(ByVal v_sStatus As String) As dsTransaction.UnitOrderDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetUnitOrderFilterOutbyStatusRequest = New CalteNia.RS_TransactionService.GetUnitOrderFilterOutbyStatusRequest()
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetUnitOrderFilterOutbyStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetUnitOrderFilterOutbyStatus(inValue)
            Return retVal.GetUnitOrderFilterOutbyStatusResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetUnitOrderbyOrderID, forwarding to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetUnitOrderbyOrderID(ByVal request As CalteNia.RS_TransactionService.GetUnitOrderbyOrderIDRequest) As CalteNia.RS_TransactionService.GetUnitOrderbyOrderIDResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetUnitOrderbyOrderID
            Return MyBase.Channel.GetUnitOrderbyOrderID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by v_sOrderID and returns a UnitOrderDataTable. The result is passed back
        ''' unchecked, so callers must handle whatever table the service sends, including one with
        ''' no rows.
        ''' </summary>
        Public Function GetUnitOrderbyOrderID(ByVal v_sOrderID As String) As dsTransaction.UnitOrderDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetUnitOrderbyOrderIDRequest = New CalteNia.RS_TransactionService.GetUnitOrderbyOrderIDRequest()
            inValue.v_sOrderID = v_sOrderID
            Dim retVal As CalteNia.RS_TransactionService.GetUnitOrderbyOrderIDResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetUnitOrderbyOrderID(inValue)
            Return retVal.GetUnitOrderbyOrderIDResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetUnitOrderforOrderScreen; it passes the request through
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitOrderforOrderScreen(ByVal request As CalteNia.RS_TransactionService.GetUnitOrderforOrderScreenRequest) As CalteNia.RS_TransactionService.GetUnitOrderforOrderScreenResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetUnitOrderforOrderScreen
            Return MyBase.Channel.GetUnitOrderforOrderScreen(request)
        End Function
        
        ''' <summary>
        ''' Takes fund, account and agent strings, then a start and end Date, and returns
        ''' dsTransaction.pUnitOrderViewDataTable. With three String parameters in a row, swapping
        ''' two of them still compiles under Option Strict and silently sends the wrong filter, so
        ''' named arguments are the safer way to call it.
        ''' </summary>
        Public Function GetUnitOrderforOrderScreen(ByVal v_sFund As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsTransaction.pUnitOrderViewDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetUnitOrderforOrderScreenRequest = New CalteNia.RS_TransactionService.GetUnitOrderforOrderScreenRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sAccount = v_sAccount
            inValue.v_sAgent = v_sAgent
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As CalteNia.RS_TransactionService.GetUnitOrderforOrderScreenResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetUnitOrderforOrderScreen(inValue)
            Return retVal.GetUnitOrderforOrderScreenResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of UpdateUnitOrder; the longer name frees the
        ''' short one for the Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_UpdateUnitOrder(ByVal request As CalteNia.RS_TransactionService.UpdateUnitOrderRequest) As CalteNia.RS_TransactionService.UpdateUnitOrderResponse Implements CalteNia.RS_TransactionService.ITransactionService.UpdateUnitOrder
            Return MyBase.Channel.UpdateUnitOrder(request)
        End Function
        
        ''' <summary>
        ''' Sends a typed dsTransaction.UnitOrderDataTable and ignores the response. The parameter
        ''' is the typed table, not System.Data.DataTable, so Option Strict rejects a plain
        ''' DataTable unless it is explicitly cast.
        ''' </summary>
        Public Sub UpdateUnitOrder(ByVal v_DT As dsTransaction.UnitOrderDataTable)
            Dim inValue As CalteNia.RS_TransactionService.UpdateUnitOrderRequest = New CalteNia.RS_TransactionService.UpdateUnitOrderRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).UpdateUnitOrder(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface-prefixed request-object form of UpdateSwitchPadwrk, forwarding to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_UpdateSwitchPadwrk(ByVal request As CalteNia.RS_TransactionService.UpdateSwitchPadwrkRequest) As CalteNia.RS_TransactionService.UpdateSwitchPadwrkResponse Implements CalteNia.RS_TransactionService.ITransactionService.UpdateSwitchPadwrk
            Return MyBase.Channel.UpdateSwitchPadwrk(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern as UpdateUnitOrder for dsTransaction.SwitchPadWrkDataTable.
        ''' That type is returned by the GetSwitchpad queries other than GetSwitchpadview and
        ''' GetSwitchpadviewwithStatus, which return SwitchPadWrkViewDataTable and so cannot be
        ''' passed here.
        ''' </summary>
        Public Sub UpdateSwitchPadwrk(ByVal v_DT As dsTransaction.SwitchPadWrkDataTable)
            Dim inValue As CalteNia.RS_TransactionService.UpdateSwitchPadwrkRequest = New CalteNia.RS_TransactionService.UpdateSwitchPadwrkRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).UpdateSwitchPadwrk(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface-prefixed request-object form of UpdateUnitTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_UpdateUnitTrn(ByVal request As CalteNia.RS_TransactionService.UpdateUnitTrnRequest) As CalteNia.RS_TransactionService.UpdateUnitTrnResponse Implements CalteNia.RS_TransactionService.ITransactionService.UpdateUnitTrn
            Return MyBase.Channel.UpdateUnitTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a dsTransaction.UnitTrnDataTable and ignores the response. UnitTrnDataTable is
        ''' returned by GetUnitTrnbyTrnID, GetUnitTrnsByAccountCodeXReversal,
        ''' GetUnitTrnForEditingScreen, GetDataByqFundCode, GetTrnsByFundAccountAccDateXReversal and
        ''' GetTrnsByFundAccountAgent. GetUnitTrnReversalView returns a different type that this Sub
        ''' does not accept.
        ''' </summary>
        Public Sub UpdateUnitTrn(ByVal v_DT As dsTransaction.UnitTrnDataTable)
            Dim inValue As CalteNia.RS_TransactionService.UpdateUnitTrnRequest = New CalteNia.RS_TransactionService.UpdateUnitTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).UpdateUnitTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface-prefixed request-object form of UpdateTransferPad.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_UpdateTransferPad(ByVal request As CalteNia.RS_TransactionService.UpdateTransferPadRequest) As CalteNia.RS_TransactionService.UpdateTransferPadResponse Implements CalteNia.RS_TransactionService.ITransactionService.UpdateTransferPad
            Return MyBase.Channel.UpdateTransferPad(request)
        End Function
        
        ''' <summary>
        ''' Sends a dsTransaction.TransferPadDataTable, the type returned by the GetTransferPad
        ''' queries other than GetTransferPadView, and ignores the response. Failure shows only as
        ''' an exception.
        ''' </summary>
        Public Sub UpdateTransferPad(ByVal v_DT As dsTransaction.TransferPadDataTable)
            Dim inValue As CalteNia.RS_TransactionService.UpdateTransferPadRequest = New CalteNia.RS_TransactionService.UpdateTransferPadRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).UpdateTransferPad(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-object form of UpdateOrderSwitchTransferStatusbyIDArray; it forwards to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateOrderSwitchTransferStatusbyIDArray(ByVal request As CalteNia.RS_TransactionService.UpdateOrderSwitchTransferStatusbyIDArrayRequest) As CalteNia.RS_TransactionService.UpdateOrderSwitchTransferStatusbyIDArrayResponse Implements CalteNia.RS_TransactionService.ITransactionService.UpdateOrderSwitchTransferStatusbyIDArray
            Return MyBase.Channel.UpdateOrderSwitchTransferStatusbyIDArray(request)
        End Function
        
        ''' <summary>
        ''' Sends four strings in one request and ignores the response. v_sIDList is a single
        ''' String, not an array: the separator between IDs is a matter between caller and service,
        ''' and this method neither splits nor checks it.
        ''' </summary>
        Public Sub UpdateOrderSwitchTransferStatusbyIDArray(ByVal v_sIDList As String, ByVal v_sStatus As String, ByVal v_sType As String, ByVal v_sPaymentReference As String)
            Dim inValue As CalteNia.RS_TransactionService.UpdateOrderSwitchTransferStatusbyIDArrayRequest = New CalteNia.RS_TransactionService.UpdateOrderSwitchTransferStatusbyIDArrayRequest()
            inValue.v_sIDList = v_sIDList
            inValue.v_sStatus = v_sStatus
            inValue.v_sType = v_sType
            inValue.v_sPaymentReference = v_sPaymentReference
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).UpdateOrderSwitchTransferStatusbyIDArray(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetUnitTrnbyTrnID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetUnitTrnbyTrnID(ByVal request As CalteNia.RS_TransactionService.GetUnitTrnbyTrnIDRequest) As CalteNia.RS_TransactionService.GetUnitTrnbyTrnIDResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetUnitTrnbyTrnID
            Return MyBase.Channel.GetUnitTrnbyTrnID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by v_sTrnID and returns a dsTransaction.UnitTrnDataTable, which can be edited
        ''' and passed to UpdateUnitTrn.
        ''' </summary>
        Public Function GetUnitTrnbyTrnID(ByVal v_sTrnID As String) As dsTransaction.UnitTrnDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetUnitTrnbyTrnIDRequest = New CalteNia.RS_TransactionService.GetUnitTrnbyTrnIDRequest()
            inValue.v_sTrnID = v_sTrnID
            Dim retVal As CalteNia.RS_TransactionService.GetUnitTrnbyTrnIDResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetUnitTrnbyTrnID(inValue)
            Return retVal.GetUnitTrnbyTrnIDResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetUnitTrnsByAccountCodeXReversal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetUnitTrnsByAccountCodeXReversal(ByVal request As CalteNia.RS_TransactionService.GetUnitTrnsByAccountCodeXReversalRequest) As CalteNia.RS_TransactionService.GetUnitTrnsByAccountCodeXReversalResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetUnitTrnsByAccountCodeXReversal
            Return MyBase.Channel.GetUnitTrnsByAccountCodeXReversal(request)
        End Function
        
        ''' <summary>
        ''' Sends one account string and returns a UnitTrnDataTable from the response, with no
        ''' filtering here.
        ''' </summary>
        Public Function GetUnitTrnsByAccountCodeXReversal(ByVal v_sAccount As String) As dsTransaction.UnitTrnDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetUnitTrnsByAccountCodeXReversalRequest = New CalteNia.RS_TransactionService.GetUnitTrnsByAccountCodeXReversalRequest()
            inValue.v_sAccount = v_sAccount
            Dim retVal As CalteNia.RS_TransactionService.GetUnitTrnsByAccountCodeXReversalResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetUnitTrnsByAccountCodeXReversal(inValue)
            Return retVal.GetUnitTrnsByAccountCodeXReversalResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetUnitTrnReversalView, passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitTrnReversalView(ByVal request As CalteNia.RS_TransactionService.GetUnitTrnReversalViewRequest) As CalteNia.RS_TransactionService.GetUnitTrnReversalViewResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetUnitTrnReversalView
            Return MyBase.Channel.GetUnitTrnReversalView(request)
        End Function
        
        ''' <summary>
        ''' Sends six filters and returns dsTransaction.UnitTrnReversalViewDataTable. The agent
        ''' parameter is sAgent, without the v_ prefix, and the request member has that same name,
        ''' so renaming one without the other breaks the assignment below.
        ''' </summary>
        Public Function GetUnitTrnReversalView(ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date, ByVal v_dtEndDate As Date, ByVal v_sAccount As String, ByVal sAgent As String, ByVal v_sFund As String) As dsTransaction.UnitTrnReversalViewDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetUnitTrnReversalViewRequest = New CalteNia.RS_TransactionService.GetUnitTrnReversalViewRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sAccount = v_sAccount
            inValue.sAgent = sAgent
            inValue.v_sFund = v_sFund
            Dim retVal As CalteNia.RS_TransactionService.GetUnitTrnReversalViewResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetUnitTrnReversalView(inValue)
            Return retVal.GetUnitTrnReversalViewResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetUnitTrnForEditingScreen; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitTrnForEditingScreen(ByVal request As CalteNia.RS_TransactionService.GetUnitTrnForEditingScreenRequest) As CalteNia.RS_TransactionService.GetUnitTrnForEditingScreenResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetUnitTrnForEditingScreen
            Return MyBase.Channel.GetUnitTrnForEditingScreen(request)
        End Function
        
        ''' <summary>
        ''' Takes the same six parameters in the same order as GetUnitTrnReversalView but returns
        ''' UnitTrnDataTable. Its rows can therefore go to UpdateUnitTrn, while the reversal view's
        ''' rows cannot.
        ''' </summary>
        Public Function GetUnitTrnForEditingScreen(ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date, ByVal v_dtEndDate As Date, ByVal v_sAccount As String, ByVal sAgent As String, ByVal v_sFund As String) As dsTransaction.UnitTrnDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetUnitTrnForEditingScreenRequest = New CalteNia.RS_TransactionService.GetUnitTrnForEditingScreenRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sAccount = v_sAccount
            inValue.sAgent = sAgent
            inValue.v_sFund = v_sFund
            Dim retVal As CalteNia.RS_TransactionService.GetUnitTrnForEditingScreenResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetUnitTrnForEditingScreen(inValue)
            Return retVal.GetUnitTrnForEditingScreenResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetDataByqFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetDataByqFundCode(ByVal request As CalteNia.RS_TransactionService.GetDataByqFundCodeRequest) As CalteNia.RS_TransactionService.GetDataByqFundCodeResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetDataByqFundCode
            Return MyBase.Channel.GetDataByqFundCode(request)
        End Function
        
        ''' <summary>
        ''' Sends only v_sFund and returns a UnitTrnDataTable as the response holds it.
        ''' </summary>
        Public Function GetDataByqFundCode(ByVal v_sFund As String) As dsTransaction.UnitTrnDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetDataByqFundCodeRequest = New CalteNia.RS_TransactionService.GetDataByqFundCodeRequest()
            inValue.v_sFund = v_sFund
            Dim retVal As CalteNia.RS_TransactionService.GetDataByqFundCodeResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetDataByqFundCode(inValue)
            Return retVal.GetDataByqFundCodeResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetTrnsByFundAccountAccDateXReversal; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTrnsByFundAccountAccDateXReversal(ByVal request As CalteNia.RS_TransactionService.GetTrnsByFundAccountAccDateXReversalRequest) As CalteNia.RS_TransactionService.GetTrnsByFundAccountAccDateXReversalResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetTrnsByFundAccountAccDateXReversal
            Return MyBase.Channel.GetTrnsByFundAccountAccDateXReversal(request)
        End Function
        
        ''' <summary>
        ''' Takes only an account and a fund string, account first, and sets no date on the request,
        ''' whatever the method name suggests. Returns a UnitTrnDataTable.
        ''' </summary>
        Public Function GetTrnsByFundAccountAccDateXReversal(ByVal v_sAccount As String, ByVal v_sFund As String) As dsTransaction.UnitTrnDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetTrnsByFundAccountAccDateXReversalRequest = New CalteNia.RS_TransactionService.GetTrnsByFundAccountAccDateXReversalRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sFund = v_sFund
            Dim retVal As CalteNia.RS_TransactionService.GetTrnsByFundAccountAccDateXReversalResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetTrnsByFundAccountAccDateXReversal(inValue)
            Return retVal.GetTrnsByFundAccountAccDateXReversalResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetUnsettleUnitTrn, forwarding unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnsettleUnitTrn(ByVal request As CalteNia.RS_TransactionService.GetUnsettleUnitTrnRequest) As CalteNia.RS_TransactionService.GetUnsettleUnitTrnResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetUnsettleUnitTrn
            Return MyBase.Channel.GetUnsettleUnitTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends account, fund and agent strings, a Date and a transaction code, and returns
        ''' dsTransaction.UnsettleUnitTranDataTable. Note the order: the Date sits between the agent
        ''' and the code, so positional calls must follow it exactly.
        ''' </summary>
        Public Function GetUnsettleUnitTrn(ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_sAgent As String, ByVal v_dtDate As Date, ByVal v_sTrnCode As String) As dsTransaction.UnsettleUnitTranDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetUnsettleUnitTrnRequest = New CalteNia.RS_TransactionService.GetUnsettleUnitTrnRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sFund = v_sFund
            inValue.v_sAgent = v_sAgent
            inValue.v_dtDate = v_dtDate
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As CalteNia.RS_TransactionService.GetUnsettleUnitTrnResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetUnsettleUnitTrn(inValue)
            Return retVal.GetUnsettleUnitTrnResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetOrdersbyStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetOrdersbyStatus(ByVal request As CalteNia.RS_TransactionService.GetOrdersbyStatusRequest) As CalteNia.RS_TransactionService.GetOrdersbyStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetOrdersbyStatus
            Return MyBase.Channel.GetOrdersbyStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends one status string and returns a UnitOrderDataTable. It has the same signature as
        ''' GetUnitOrderFilterOutbyStatus but calls a different service operation, so the two are
        ''' not interchangeable even though both compile with the same arguments.
        ''' </summary>
        Public Function GetOrdersbyStatus(ByVal v_sStatus As String) As dsTransaction.UnitOrderDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetOrdersbyStatusRequest = New CalteNia.RS_TransactionService.GetOrdersbyStatusRequest()
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetOrdersbyStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetOrdersbyStatus(inValue)
            Return retVal.GetOrdersbyStatusResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetOrdersbyAccFundAgentTradeDateStatus; it passes the request to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetOrdersbyAccFundAgentTradeDateStatus(ByVal request As CalteNia.RS_TransactionService.GetOrdersbyAccFundAgentTradeDateStatusRequest) As CalteNia.RS_TransactionService.GetOrdersbyAccFundAgentTradeDateStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetOrdersbyAccFundAgentTradeDateStatus
            Return MyBase.Channel.GetOrdersbyAccFundAgentTradeDateStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends account, fund and agent strings, v_dtTradeDate and a status, and returns a
        ''' UnitOrderDataTable that UpdateUnitOrder can take back.
        ''' </summary>
        Public Function GetOrdersbyAccFundAgentTradeDateStatus(ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_sAgent As String, ByVal v_dtTradeDate As Date, ByVal v_sStatus As String) As dsTransaction.UnitOrderDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetOrdersbyAccFundAgentTradeDateStatusRequest = New CalteNia.RS_TransactionService.GetOrdersbyAccFundAgentTradeDateStatusRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sFund = v_sFund
            inValue.v_sAgent = v_sAgent
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetOrdersbyAccFundAgentTradeDateStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetOrdersbyAccFundAgentTradeDateStatus(inValue)
            Return retVal.GetOrdersbyAccFundAgentTradeDateStatusResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetSwitchpadbySwitchID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetSwitchpadbySwitchID(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadbySwitchIDRequest) As CalteNia.RS_TransactionService.GetSwitchpadbySwitchIDResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetSwitchpadbySwitchID
            Return MyBase.Channel.GetSwitchpadbySwitchID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by v_sSwitchID and returns a SwitchPadWrkDataTable, the type UpdateSwitchPadwrk
        ''' accepts.
        ''' </summary>
        Public Function GetSwitchpadbySwitchID(ByVal v_sSwitchID As String) As dsTransaction.SwitchPadWrkDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetSwitchpadbySwitchIDRequest = New CalteNia.RS_TransactionService.GetSwitchpadbySwitchIDRequest()
            inValue.v_sSwitchID = v_sSwitchID
            Dim retVal As CalteNia.RS_TransactionService.GetSwitchpadbySwitchIDResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetSwitchpadbySwitchID(inValue)
            Return retVal.GetSwitchpadbySwitchIDResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetSwitchpadbyAccFundFromToAccdateStatus; it forwards to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSwitchpadbyAccFundFromToAccdateStatus(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadbyAccFundFromToAccdateStatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadbyAccFundFromToAccdateStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetSwitchpadbyAccFundFromToAccdateStatus
            Return MyBase.Channel.GetSwitchpadbyAccFundFromToAccdateStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends an account, two fund strings (v_sFundFrom, then v_sFundTo), a Date and a status.
        ''' Swapping the two fund arguments still compiles and silently queries the reverse pair.
        ''' Returns a SwitchPadWrkDataTable.
        ''' </summary>
        Public Function GetSwitchpadbyAccFundFromToAccdateStatus(ByVal v_sAccount As String, ByVal v_sFundFrom As String, ByVal v_sFundTo As String, ByVal v_dtAccDate As Date, ByVal v_sStatus As String) As dsTransaction.SwitchPadWrkDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetSwitchpadbyAccFundFromToAccdateStatusRequest = New CalteNia.RS_TransactionService.GetSwitchpadbyAccFundFromToAccdateStatusRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sFundFrom = v_sFundFrom
            inValue.v_sFundTo = v_sFundTo
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetSwitchpadbyAccFundFromToAccdateStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetSwitchpadbyAccFundFromToAccdateStatus(inValue)
            Return retVal.GetSwitchpadbyAccFundFromToAccdateStatusResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetSwitchpadbyAccdateXinStatus, passed through unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSwitchpadbyAccdateXinStatus(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadbyAccdateXinStatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadbyAccdateXinStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetSwitchpadbyAccdateXinStatus
            Return MyBase.Channel.GetSwitchpadbyAccdateXinStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends v_dtAccdate and a status string and returns a SwitchPadWrkDataTable. The status
        ''' string is sent as is, with no parsing on this side.
        ''' </summary>
        Public Function GetSwitchpadbyAccdateXinStatus(ByVal v_dtAccdate As Date, ByVal v_sStatus As String) As dsTransaction.SwitchPadWrkDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetSwitchpadbyAccdateXinStatusRequest = New CalteNia.RS_TransactionService.GetSwitchpadbyAccdateXinStatusRequest()
            inValue.v_dtAccdate = v_dtAccdate
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetSwitchpadbyAccdateXinStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetSwitchpadbyAccdateXinStatus(inValue)
            Return retVal.GetSwitchpadbyAccdateXinStatusResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetSwitchpadview; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSwitchpadview(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadviewRequest) As CalteNia.RS_TransactionService.GetSwitchpadviewResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetSwitchpadview
            Return MyBase.Channel.GetSwitchpadview(request)
        End Function
        
        ''' <summary>
        ''' Takes the same first four parameters as GetSwitchpadbyAccFundFromToAccdateStatus but no
        ''' status, and returns SwitchPadWrkViewDataTable, a type UpdateSwitchPadwrk does not
        ''' accept.
        ''' </summary>
        Public Function GetSwitchpadview(ByVal v_sAccount As String, ByVal v_sFundFrom As String, ByVal v_sFundTo As String, ByVal v_dtAccDate As Date) As dsTransaction.SwitchPadWrkViewDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetSwitchpadviewRequest = New CalteNia.RS_TransactionService.GetSwitchpadviewRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sFundFrom = v_sFundFrom
            inValue.v_sFundTo = v_sFundTo
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As CalteNia.RS_TransactionService.GetSwitchpadviewResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetSwitchpadview(inValue)
            Return retVal.GetSwitchpadviewResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetSwitchpadviewwithStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSwitchpadviewwithStatus(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadviewwithStatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadviewwithStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetSwitchpadviewwithStatus
            Return MyBase.Channel.GetSwitchpadviewwithStatus(request)
        End Function
        
        ''' <summary>
        ''' Same as GetSwitchpadview plus a trailing v_sStatus, sent to a separate service
        ''' operation. Returns a SwitchPadWrkViewDataTable.
        ''' </summary>
        Public Function GetSwitchpadviewwithStatus(ByVal v_sAccount As String, ByVal v_sFundFrom As String, ByVal v_sFundTo As String, ByVal v_dtAccDate As Date, ByVal v_sStatus As String) As dsTransaction.SwitchPadWrkViewDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetSwitchpadviewwithStatusRequest = New CalteNia.RS_TransactionService.GetSwitchpadviewwithStatusRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sFundFrom = v_sFundFrom
            inValue.v_sFundTo = v_sFundTo
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetSwitchpadviewwithStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetSwitchpadviewwithStatus(inValue)
            Return retVal.GetSwitchpadviewwithStatusResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetUnitPricesTrnbyFundValuedate; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricesTrnbyFundValuedate(ByVal request As CalteNia.RS_TransactionService.GetUnitPricesTrnbyFundValuedateRequest) As CalteNia.RS_TransactionService.GetUnitPricesTrnbyFundValuedateResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetUnitPricesTrnbyFundValuedate
            Return MyBase.Channel.GetUnitPricesTrnbyFundValuedate(request)
        End Function
        
        ''' <summary>
        ''' Sends a fund string and v_dtValueDate and returns dsTransaction.UnitPricesTrnDataTable,
        ''' the type UpdateUnitPrices takes.
        ''' </summary>
        Public Function GetUnitPricesTrnbyFundValuedate(ByVal v_sFund As String, ByVal v_dtValueDate As Date) As dsTransaction.UnitPricesTrnDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetUnitPricesTrnbyFundValuedateRequest = New CalteNia.RS_TransactionService.GetUnitPricesTrnbyFundValuedateRequest()
            inValue.v_sFund = v_sFund
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As CalteNia.RS_TransactionService.GetUnitPricesTrnbyFundValuedateResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetUnitPricesTrnbyFundValuedate(inValue)
            Return retVal.GetUnitPricesTrnbyFundValuedateResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetFundPriceView, passed straight through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundPriceView(ByVal request As CalteNia.RS_TransactionService.GetFundPriceViewRequest) As CalteNia.RS_TransactionService.GetFundPriceViewResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetFundPriceView
            Return MyBase.Channel.GetFundPriceView(request)
        End Function
        
        ''' <summary>
        ''' Sends two Dates and then the fund, and returns dsTransaction.sp_GetFundPriceDataTable.
        ''' The two Dates are adjacent, so swapping v_dtValueDate and v_dtLastValDate compiles
        ''' without warning.
        ''' </summary>
        Public Function GetFundPriceView(ByVal v_dtValueDate As Date, ByVal v_dtLastValDate As Date, ByVal v_sFund As String) As dsTransaction.sp_GetFundPriceDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetFundPriceViewRequest = New CalteNia.RS_TransactionService.GetFundPriceViewRequest()
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtLastValDate = v_dtLastValDate
            inValue.v_sFund = v_sFund
            Dim retVal As CalteNia.RS_TransactionService.GetFundPriceViewResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetFundPriceView(inValue)
            Return retVal.GetFundPriceViewResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetUnitPricesbyFundValueDtRange; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricesbyFundValueDtRange(ByVal request As CalteNia.RS_TransactionService.GetUnitPricesbyFundValueDtRangeRequest) As CalteNia.RS_TransactionService.GetUnitPricesbyFundValueDtRangeResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetUnitPricesbyFundValueDtRange
            Return MyBase.Channel.GetUnitPricesbyFundValueDtRange(request)
        End Function
        
        ''' <summary>
        ''' Sends a fund and a start and end Date and returns a UnitPricesTrnDataTable. No check
        ''' here that v_dtStart is on or before v_dtEnd.
        ''' </summary>
        Public Function GetUnitPricesbyFundValueDtRange(ByVal v_sFund As String, ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As dsTransaction.UnitPricesTrnDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetUnitPricesbyFundValueDtRangeRequest = New CalteNia.RS_TransactionService.GetUnitPricesbyFundValueDtRangeRequest()
            inValue.v_sFund = v_sFund
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            Dim retVal As CalteNia.RS_TransactionService.GetUnitPricesbyFundValueDtRangeResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetUnitPricesbyFundValueDtRange(inValue)
            Return retVal.GetUnitPricesbyFundValueDtRangeResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetAgentTransaction.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentTransaction(ByVal request As CalteNia.RS_TransactionService.GetAgentTransactionRequest) As CalteNia.RS_TransactionService.GetAgentTransactionResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetAgentTransaction
            Return MyBase.Channel.GetAgentTransaction(request)
        End Function
        
        ''' <summary>
        ''' Sends v_dtLstCloseDate and v_dtCloseDate, in that order, and returns
        ''' dsTransaction.AgentTransbyCloseDateDataTable.
        ''' </summary>
        Public Function GetAgentTransaction(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDate As Date) As dsTransaction.AgentTransbyCloseDateDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetAgentTransactionRequest = New CalteNia.RS_TransactionService.GetAgentTransactionRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDate = v_dtCloseDate
            Dim retVal As CalteNia.RS_TransactionService.GetAgentTransactionResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetAgentTransaction(inValue)
            Return retVal.GetAgentTransactionResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetCurrentUnitsValueforRedemption; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurrentUnitsValueforRedemption(ByVal request As CalteNia.RS_TransactionService.GetCurrentUnitsValueforRedemptionRequest) As CalteNia.RS_TransactionService.GetCurrentUnitsValueforRedemptionResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetCurrentUnitsValueforRedemption
            Return MyBase.Channel.GetCurrentUnitsValueforRedemption(request)
        End Function
        
        ''' <summary>
        ''' Sends a Date and five strings and returns
        ''' dsTransaction.sp_GetCurrentUnitnValueForRedeemptionDataTable. v_StatusList is one String
        ''' sent unchanged; any list format inside it is not built or checked here.
        ''' </summary>
        Public Function GetCurrentUnitsValueforRedemption(ByVal v_dtAccDate As Date, ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_StatusList As String, ByVal v_sOrderID As String, ByVal v_sAgent As String) As dsTransaction.sp_GetCurrentUnitnValueForRedeemptionDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetCurrentUnitsValueforRedemptionRequest = New CalteNia.RS_TransactionService.GetCurrentUnitsValueforRedemptionRequest()
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sAccount = v_sAccount
            inValue.v_sFund = v_sFund
            inValue.v_StatusList = v_StatusList
            inValue.v_sOrderID = v_sOrderID
            inValue.v_sAgent = v_sAgent
            Dim retVal As CalteNia.RS_TransactionService.GetCurrentUnitsValueforRedemptionResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetCurrentUnitsValueforRedemption(inValue)
            Return retVal.GetCurrentUnitsValueforRedemptionResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetSwitchpadbyXStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetSwitchpadbyXStatus(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadbyXStatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadbyXStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetSwitchpadbyXStatus
            Return MyBase.Channel.GetSwitchpadbyXStatus(request)
        End Function
        
        ''' <summary>
        ''' v_sStatus is typed Object, and the assignment below compiles under Option Strict, so the
        ''' request member is Object too. Any value is accepted and sent unconverted, and a value of
        ''' a type the serializer does not know can fail when the channel sends the request. Returns
        ''' a SwitchPadWrkDataTable.
        ''' </summary>
        Public Function GetSwitchpadbyXStatus(ByVal v_sStatus As Object) As dsTransaction.SwitchPadWrkDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetSwitchpadbyXStatusRequest = New CalteNia.RS_TransactionService.GetSwitchpadbyXStatusRequest()
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetSwitchpadbyXStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetSwitchpadbyXStatus(inValue)
            Return retVal.GetSwitchpadbyXStatusResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetSwitchpadbyStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetSwitchpadbyStatus(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadbyStatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadbyStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetSwitchpadbyStatus
            Return MyBase.Channel.GetSwitchpadbyStatus(request)
        End Function
        
        ''' <summary>
        ''' Also takes v_sStatus as Object and places it into the request unconverted, so the same
        ''' serialization caveat as GetSwitchpadbyXStatus applies. It calls a separate service
        ''' operation and returns a SwitchPadWrkDataTable.
        ''' </summary>
        Public Function GetSwitchpadbyStatus(ByVal v_sStatus As Object) As dsTransaction.SwitchPadWrkDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetSwitchpadbyStatusRequest = New CalteNia.RS_TransactionService.GetSwitchpadbyStatusRequest()
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetSwitchpadbyStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetSwitchpadbyStatus(inValue)
            Return retVal.GetSwitchpadbyStatusResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetSwitchpadby2AccDaten2Status; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSwitchpadby2AccDaten2Status(ByVal request As CalteNia.RS_TransactionService.GetSwitchpadby2AccDaten2StatusRequest) As CalteNia.RS_TransactionService.GetSwitchpadby2AccDaten2StatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetSwitchpadby2AccDaten2Status
            Return MyBase.Channel.GetSwitchpadby2AccDaten2Status(request)
        End Function
        
        ''' <summary>
        ''' Takes the status string first and the Date second; despite its prefix, v_sAccDate is a
        ''' Date. Returns a SwitchPadWrkDataTable.
        ''' </summary>
        Public Function GetSwitchpadby2AccDaten2Status(ByVal v_sStatus As String, ByVal v_sAccDate As Date) As dsTransaction.SwitchPadWrkDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetSwitchpadby2AccDaten2StatusRequest = New CalteNia.RS_TransactionService.GetSwitchpadby2AccDaten2StatusRequest()
            inValue.v_sStatus = v_sStatus
            inValue.v_sAccDate = v_sAccDate
            Dim retVal As CalteNia.RS_TransactionService.GetSwitchpadby2AccDaten2StatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetSwitchpadby2AccDaten2Status(inValue)
            Return retVal.GetSwitchpadby2AccDaten2StatusResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetSwitchCount, passed through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSwitchCount(ByVal request As CalteNia.RS_TransactionService.GetSwitchCountRequest) As CalteNia.RS_TransactionService.GetSwitchCountResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetSwitchCount
            Return MyBase.Channel.GetSwitchCount(request)
        End Function
        
        ''' <summary>
        ''' Sends a fund code and a Date and returns dsTransaction.sp_GetSwitchCountDataTable. Any
        ''' count is read from that table's rows, not from a scalar return value.
        ''' </summary>
        Public Function GetSwitchCount(ByVal v_sFundCode As String, ByVal v_sAccDate As Date) As dsTransaction.sp_GetSwitchCountDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetSwitchCountRequest = New CalteNia.RS_TransactionService.GetSwitchCountRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAccDate = v_sAccDate
            Dim retVal As CalteNia.RS_TransactionService.GetSwitchCountResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetSwitchCount(inValue)
            Return retVal.GetSwitchCountResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetTransferPad; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTransferPad(ByVal request As CalteNia.RS_TransactionService.GetTransferPadRequest) As CalteNia.RS_TransactionService.GetTransferPadResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetTransferPad
            Return MyBase.Channel.GetTransferPad(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. An empty request is still built because the interface member
        ''' requires one. Returns a TransferPadDataTable.
        ''' </summary>
        Public Function GetTransferPad() As dsTransaction.TransferPadDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetTransferPadRequest = New CalteNia.RS_TransactionService.GetTransferPadRequest()
            Dim retVal As CalteNia.RS_TransactionService.GetTransferPadResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetTransferPad(inValue)
            Return retVal.GetTransferPadResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetTransferPadByAccDatenStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTransferPadByAccDatenStatus(ByVal request As CalteNia.RS_TransactionService.GetTransferPadByAccDatenStatusRequest) As CalteNia.RS_TransactionService.GetTransferPadByAccDatenStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetTransferPadByAccDatenStatus
            Return MyBase.Channel.GetTransferPadByAccDatenStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends a Date (named v_sAccDate) and a status and returns a TransferPadDataTable.
        ''' GetTransferPadByAccDateXStatus has the identical signature but calls a different
        ''' operation, so choosing the wrong one compiles cleanly.
        ''' </summary>
        Public Function GetTransferPadByAccDatenStatus(ByVal v_sAccDate As Date, ByVal v_sStatus As String) As dsTransaction.TransferPadDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetTransferPadByAccDatenStatusRequest = New CalteNia.RS_TransactionService.GetTransferPadByAccDatenStatusRequest()
            inValue.v_sAccDate = v_sAccDate
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetTransferPadByAccDatenStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetTransferPadByAccDatenStatus(inValue)
            Return retVal.GetTransferPadByAccDatenStatusResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetTransferPadByAccDateXStatus; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTransferPadByAccDateXStatus(ByVal request As CalteNia.RS_TransactionService.GetTransferPadByAccDateXStatusRequest) As CalteNia.RS_TransactionService.GetTransferPadByAccDateXStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetTransferPadByAccDateXStatus
            Return MyBase.Channel.GetTransferPadByAccDateXStatus(request)
        End Function
        
        ''' <summary>
        ''' Same parameters and return type as GetTransferPadByAccDatenStatus, routed to the
        ''' separate GetTransferPadByAccDateXStatus operation.
        ''' </summary>
        Public Function GetTransferPadByAccDateXStatus(ByVal v_sAccDate As Date, ByVal v_sStatus As String) As dsTransaction.TransferPadDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetTransferPadByAccDateXStatusRequest = New CalteNia.RS_TransactionService.GetTransferPadByAccDateXStatusRequest()
            inValue.v_sAccDate = v_sAccDate
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetTransferPadByAccDateXStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetTransferPadByAccDateXStatus(inValue)
            Return retVal.GetTransferPadByAccDateXStatusResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetTransferPadByFundAccountAgentAccDateStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTransferPadByFundAccountAgentAccDateStatus(ByVal request As CalteNia.RS_TransactionService.GetTransferPadByFundAccountAgentAccDateStatusRequest) As CalteNia.RS_TransactionService.GetTransferPadByFundAccountAgentAccDateStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetTransferPadByFundAccountAgentAccDateStatus
            Return MyBase.Channel.GetTransferPadByFundAccountAgentAccDateStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends fund, account and agent strings, then a Date and a status, and returns a
        ''' TransferPadDataTable that UpdateTransferPad accepts.
        ''' </summary>
        Public Function GetTransferPadByFundAccountAgentAccDateStatus(ByVal v_sFundCode As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByVal v_sAccDate As Date, ByVal v_sStatus As String) As dsTransaction.TransferPadDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetTransferPadByFundAccountAgentAccDateStatusRequest = New CalteNia.RS_TransactionService.GetTransferPadByFundAccountAgentAccDateStatusRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAccount = v_sAccount
            inValue.v_sAgent = v_sAgent
            inValue.v_sAccDate = v_sAccDate
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetTransferPadByFundAccountAgentAccDateStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetTransferPadByFundAccountAgentAccDateStatus(inValue)
            Return retVal.GetTransferPadByFundAccountAgentAccDateStatusResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetTransferPadByStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetTransferPadByStatus(ByVal request As CalteNia.RS_TransactionService.GetTransferPadByStatusRequest) As CalteNia.RS_TransactionService.GetTransferPadByStatusResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetTransferPadByStatus
            Return MyBase.Channel.GetTransferPadByStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends one status string and returns a TransferPadDataTable from the response.
        ''' </summary>
        Public Function GetTransferPadByStatus(ByVal v_sStatus As String) As dsTransaction.TransferPadDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetTransferPadByStatusRequest = New CalteNia.RS_TransactionService.GetTransferPadByStatusRequest()
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetTransferPadByStatusResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetTransferPadByStatus(inValue)
            Return retVal.GetTransferPadByStatusResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetTransferPadByTranID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetTransferPadByTranID(ByVal request As CalteNia.RS_TransactionService.GetTransferPadByTranIDRequest) As CalteNia.RS_TransactionService.GetTransferPadByTranIDResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetTransferPadByTranID
            Return MyBase.Channel.GetTransferPadByTranID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by v_sTranID and returns a TransferPadDataTable, which can be edited and sent
        ''' back through UpdateTransferPad.
        ''' </summary>
        Public Function GetTransferPadByTranID(ByVal v_sTranID As String) As dsTransaction.TransferPadDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetTransferPadByTranIDRequest = New CalteNia.RS_TransactionService.GetTransferPadByTranIDRequest()
            inValue.v_sTranID = v_sTranID
            Dim retVal As CalteNia.RS_TransactionService.GetTransferPadByTranIDResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetTransferPadByTranID(inValue)
            Return retVal.GetTransferPadByTranIDResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetTransferPadView; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTransferPadView(ByVal request As CalteNia.RS_TransactionService.GetTransferPadViewRequest) As CalteNia.RS_TransactionService.GetTransferPadViewResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetTransferPadView
            Return MyBase.Channel.GetTransferPadView(request)
        End Function
        
        ''' <summary>
        ''' Takes the same five parameters as GetTransferPadByFundAccountAgentAccDateStatus but
        ''' returns dsTransaction.TransferPadViewDataTable, which UpdateTransferPad does not accept.
        ''' </summary>
        Public Function GetTransferPadView(ByVal v_sFundCode As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByVal v_sAccDate As Date, ByVal v_sStatus As String) As dsTransaction.TransferPadViewDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetTransferPadViewRequest = New CalteNia.RS_TransactionService.GetTransferPadViewRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAccount = v_sAccount
            inValue.v_sAgent = v_sAgent
            inValue.v_sAccDate = v_sAccDate
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_TransactionService.GetTransferPadViewResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetTransferPadView(inValue)
            Return retVal.GetTransferPadViewResult
        End Function
        
        ''' <summary>
        ''' Request-object form of PriceUpload, passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function PriceUpload(ByVal request As CalteNia.RS_TransactionService.PriceUploadRequest) As CalteNia.RS_TransactionService.PriceUploadResponse Implements CalteNia.RS_TransactionService.ITransactionService.PriceUpload
            Return MyBase.Channel.PriceUpload(request)
        End Function
        
        ''' <summary>
        ''' Sends sFileLoc, sType and a DataTable and returns the service's String. sFileLoc is only
        ''' a string in the request: nothing here opens or reads a file, so if it names a path, the
        ''' service side is where it would be used.
        ''' </summary>
        Public Function PriceUpload(ByVal sFileLoc As String, ByVal sType As String, ByVal dtManual As System.Data.DataTable) As String
            Dim inValue As CalteNia.RS_TransactionService.PriceUploadRequest = New CalteNia.RS_TransactionService.PriceUploadRequest()
            inValue.sFileLoc = sFileLoc
            inValue.sType = sType
            inValue.dtManual = dtManual
            Dim retVal As CalteNia.RS_TransactionService.PriceUploadResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).PriceUpload(inValue)
            Return retVal.PriceUploadResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of UpdateUnitPrices.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_UpdateUnitPrices(ByVal request As CalteNia.RS_TransactionService.UpdateUnitPricesRequest) As CalteNia.RS_TransactionService.UpdateUnitPricesResponse Implements CalteNia.RS_TransactionService.ITransactionService.UpdateUnitPrices
            Return MyBase.Channel.UpdateUnitPrices(request)
        End Function
        
        ''' <summary>
        ''' Sends a dsTransaction.UnitPricesTrnDataTable, the type returned by
        ''' GetUnitPricesTrnbyFundValuedate and GetUnitPricesbyFundValueDtRange, and ignores the
        ''' response.
        ''' </summary>
        Public Sub UpdateUnitPrices(ByVal v_DT As dsTransaction.UnitPricesTrnDataTable)
            Dim inValue As CalteNia.RS_TransactionService.UpdateUnitPricesRequest = New CalteNia.RS_TransactionService.UpdateUnitPricesRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).UpdateUnitPrices(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-object form of GetIncomeDistMethod; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIncomeDistMethod(ByVal request As CalteNia.RS_TransactionService.GetIncomeDistMethodRequest) As CalteNia.RS_TransactionService.GetIncomeDistMethodResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetIncomeDistMethod
            Return MyBase.Channel.GetIncomeDistMethod(request)
        End Function
        
        ''' <summary>
        ''' Sends account then fund and returns dsTransaction.IncomeDistMethodCalsavoDataTable, the
        ''' type UpdateIncomeDisMethod accepts.
        ''' </summary>
        Public Function GetIncomeDistMethod(ByVal v_sAccount As String, ByVal v_sFund As String) As dsTransaction.IncomeDistMethodCalsavoDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetIncomeDistMethodRequest = New CalteNia.RS_TransactionService.GetIncomeDistMethodRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sFund = v_sFund
            Dim retVal As CalteNia.RS_TransactionService.GetIncomeDistMethodResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetIncomeDistMethod(inValue)
            Return retVal.GetIncomeDistMethodResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetIncomeDistEventbyID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetIncomeDistEventbyID(ByVal request As CalteNia.RS_TransactionService.GetIncomeDistEventbyIDRequest) As CalteNia.RS_TransactionService.GetIncomeDistEventbyIDResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetIncomeDistEventbyID
            Return MyBase.Channel.GetIncomeDistEventbyID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by v_sEventID and returns dsTransaction.IncomeDistributionEventDataTable, which
        ''' UpdateIncomeDistEvent takes back.
        ''' </summary>
        Public Function GetIncomeDistEventbyID(ByVal v_sEventID As String) As dsTransaction.IncomeDistributionEventDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetIncomeDistEventbyIDRequest = New CalteNia.RS_TransactionService.GetIncomeDistEventbyIDRequest()
            inValue.v_sEventID = v_sEventID
            Dim retVal As CalteNia.RS_TransactionService.GetIncomeDistEventbyIDResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetIncomeDistEventbyID(inValue)
            Return retVal.GetIncomeDistEventbyIDResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetIncomeDistEventbyExDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetIncomeDistEventbyExDate(ByVal request As CalteNia.RS_TransactionService.GetIncomeDistEventbyExDateRequest) As CalteNia.RS_TransactionService.GetIncomeDistEventbyExDateResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetIncomeDistEventbyExDate
            Return MyBase.Channel.GetIncomeDistEventbyExDate(request)
        End Function
        
        ''' <summary>
        ''' Sends one Date and returns an IncomeDistributionEventDataTable of the same type as
        ''' GetIncomeDistEventbyID.
        ''' </summary>
        Public Function GetIncomeDistEventbyExDate(ByVal v_dtExDate As Date) As dsTransaction.IncomeDistributionEventDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetIncomeDistEventbyExDateRequest = New CalteNia.RS_TransactionService.GetIncomeDistEventbyExDateRequest()
            inValue.v_dtExDate = v_dtExDate
            Dim retVal As CalteNia.RS_TransactionService.GetIncomeDistEventbyExDateResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetIncomeDistEventbyExDate(inValue)
            Return retVal.GetIncomeDistEventbyExDateResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetIncomeDistUnitbyFund; the response it returns carries the two
        ''' output values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIncomeDistUnitbyFund(ByVal request As CalteNia.RS_TransactionService.GetIncomeDistUnitbyFundRequest) As CalteNia.RS_TransactionService.GetIncomeDistUnitbyFundResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetIncomeDistUnitbyFund
            Return MyBase.Channel.GetIncomeDistUnitbyFund(request)
        End Function
        
        ''' <summary>
        ''' A Sub despite its name: results arrive through the ByRef Doubles r_DistUnit and
        ''' r_DistWTHUnit. Their incoming values are sent too, then both are overwritten from the
        ''' response. Example: going in with 0 and 0 and a response of 1500.25 and 1200.5, the
        ''' caller's variables hold 1500.25 and 1200.5 afterwards; on an exception both stay 0.
        ''' </summary>
        Public Sub GetIncomeDistUnitbyFund(ByVal v_sFund As String, ByVal v_dtExDate As Date, ByVal v_sDistMethod As String, ByVal v_dDistPerUnit As Double, ByRef r_DistUnit As Double, ByRef r_DistWTHUnit As Double)
            Dim inValue As CalteNia.RS_TransactionService.GetIncomeDistUnitbyFundRequest = New CalteNia.RS_TransactionService.GetIncomeDistUnitbyFundRequest()
            inValue.v_sFund = v_sFund
            inValue.v_dtExDate = v_dtExDate
            inValue.v_sDistMethod = v_sDistMethod
            inValue.v_dDistPerUnit = v_dDistPerUnit
            inValue.r_DistUnit = r_DistUnit
            inValue.r_DistWTHUnit = r_DistWTHUnit
            Dim retVal As CalteNia.RS_TransactionService.GetIncomeDistUnitbyFundResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetIncomeDistUnitbyFund(inValue)
            r_DistUnit = retVal.r_DistUnit
            r_DistWTHUnit = retVal.r_DistWTHUnit
        End Sub
        
        ''' <summary>
        ''' Interface-prefixed request-object form of UpdateIncomeDisMethod.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_UpdateIncomeDisMethod(ByVal request As CalteNia.RS_TransactionService.UpdateIncomeDisMethodRequest) As CalteNia.RS_TransactionService.UpdateIncomeDisMethodResponse Implements CalteNia.RS_TransactionService.ITransactionService.UpdateIncomeDisMethod
            Return MyBase.Channel.UpdateIncomeDisMethod(request)
        End Function
        
        ''' <summary>
        ''' Sends an IncomeDistMethodCalsavoDataTable and ignores the response; failure shows only
        ''' as an exception.
        ''' </summary>
        Public Sub UpdateIncomeDisMethod(ByVal v_DT As dsTransaction.IncomeDistMethodCalsavoDataTable)
            Dim inValue As CalteNia.RS_TransactionService.UpdateIncomeDisMethodRequest = New CalteNia.RS_TransactionService.UpdateIncomeDisMethodRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).UpdateIncomeDisMethod(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface-prefixed request-object form of UpdateIncomeDistEvent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_UpdateIncomeDistEvent(ByVal request As CalteNia.RS_TransactionService.UpdateIncomeDistEventRequest) As CalteNia.RS_TransactionService.UpdateIncomeDistEventResponse Implements CalteNia.RS_TransactionService.ITransactionService.UpdateIncomeDistEvent
            Return MyBase.Channel.UpdateIncomeDistEvent(request)
        End Function
        
        ''' <summary>
        ''' Sends an IncomeDistributionEventDataTable and ignores the response, following the same
        ''' pattern as the other Update Subs.
        ''' </summary>
        Public Sub UpdateIncomeDistEvent(ByVal v_DT As dsTransaction.IncomeDistributionEventDataTable)
            Dim inValue As CalteNia.RS_TransactionService.UpdateIncomeDistEventRequest = New CalteNia.RS_TransactionService.UpdateIncomeDistEventRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).UpdateIncomeDistEvent(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-object form of ResetIncomeDistribution; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ResetIncomeDistribution(ByVal request As CalteNia.RS_TransactionService.ResetIncomeDistributionRequest) As CalteNia.RS_TransactionService.ResetIncomeDistributionResponse Implements CalteNia.RS_TransactionService.ITransactionService.ResetIncomeDistribution
            Return MyBase.Channel.ResetIncomeDistribution(request)
        End Function
        
        ''' <summary>
        ''' Sends an event ID, a fund and a Date. r_sMsg is sent with its current value and replaced
        ''' from the response once the call returns; on an exception it keeps the caller's value.
        ''' </summary>
        Public Sub ResetIncomeDistribution(ByVal v_sEventID As String, ByVal v_sFund As String, ByVal v_dtExDate As Date, ByRef r_sMsg As String)
            Dim inValue As CalteNia.RS_TransactionService.ResetIncomeDistributionRequest = New CalteNia.RS_TransactionService.ResetIncomeDistributionRequest()
            inValue.v_sEventID = v_sEventID
            inValue.v_sFund = v_sFund
            inValue.v_dtExDate = v_dtExDate
            inValue.r_sMsg = r_sMsg
            Dim retVal As CalteNia.RS_TransactionService.ResetIncomeDistributionResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).ResetIncomeDistribution(inValue)
            r_sMsg = retVal.r_sMsg
        End Sub
        
        ''' <summary>
        ''' Request-object form of GetTrnsByFundAccountAgent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTrnsByFundAccountAgent(ByVal request As CalteNia.RS_TransactionService.GetTrnsByFundAccountAgentRequest) As CalteNia.RS_TransactionService.GetTrnsByFundAccountAgentResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetTrnsByFundAccountAgent
            Return MyBase.Channel.GetTrnsByFundAccountAgent(request)
        End Function
        
        ''' <summary>
        ''' Takes account, fund and agent in that order and returns a UnitTrnDataTable. The order
        ''' differs from GetHoldingByFundAccountAgent, which puts fund first, and a swap still
        ''' compiles under Option Strict because all three are Strings.
        ''' </summary>
        Public Function GetTrnsByFundAccountAgent(ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_sAgent As String) As dsTransaction.UnitTrnDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetTrnsByFundAccountAgentRequest = New CalteNia.RS_TransactionService.GetTrnsByFundAccountAgentRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sFund = v_sFund
            inValue.v_sAgent = v_sAgent
            Dim retVal As CalteNia.RS_TransactionService.GetTrnsByFundAccountAgentResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetTrnsByFundAccountAgent(inValue)
            Return retVal.GetTrnsByFundAccountAgentResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetDetailsByFundAccountAgent; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDetailsByFundAccountAgent(ByVal request As CalteNia.RS_TransactionService.GetDetailsByFundAccountAgentRequest) As CalteNia.RS_TransactionService.GetDetailsByFundAccountAgentResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetDetailsByFundAccountAgent
            Return MyBase.Channel.GetDetailsByFundAccountAgent(request)
        End Function
        
        ''' <summary>
        ''' Same account, fund, agent order as GetTrnsByFundAccountAgent, but returns
        ''' dsTransaction.sp_ClientViewDataTable from a separate operation.
        ''' </summary>
        Public Function GetDetailsByFundAccountAgent(ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_sAgent As String) As dsTransaction.sp_ClientViewDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetDetailsByFundAccountAgentRequest = New CalteNia.RS_TransactionService.GetDetailsByFundAccountAgentRequest()
            inValue.v_sAccount = v_sAccount
            inValue.v_sFund = v_sFund
            inValue.v_sAgent = v_sAgent
            Dim retVal As CalteNia.RS_TransactionService.GetDetailsByFundAccountAgentResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetDetailsByFundAccountAgent(inValue)
            Return retVal.GetDetailsByFundAccountAgentResult
        End Function
        
        ''' <summary>
        ''' Request-object form of ReverseUnitTrn, passed through unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseUnitTrn(ByVal request As CalteNia.RS_TransactionService.ReverseUnitTrnRequest) As CalteNia.RS_TransactionService.ReverseUnitTrnResponse Implements CalteNia.RS_TransactionService.ITransactionService.ReverseUnitTrn
            Return MyBase.Channel.ReverseUnitTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends v_sTrnID and v_dtRevDate and returns the service's Boolean. ErrMsg is ByRef: sent
        ''' as is, then replaced by the response's ErrMsg. Example: ErrMsg holds "x" and the
        ''' response carries "y" with a False result; the caller then sees "y" and False.
        ''' </summary>
        Public Function ReverseUnitTrn(ByVal v_sTrnID As String, ByVal v_dtRevDate As Date, ByRef ErrMsg As String) As Boolean
            Dim inValue As CalteNia.RS_TransactionService.ReverseUnitTrnRequest = New CalteNia.RS_TransactionService.ReverseUnitTrnRequest()
            inValue.v_sTrnID = v_sTrnID
            inValue.v_dtRevDate = v_dtRevDate
            inValue.ErrMsg = ErrMsg
            Dim retVal As CalteNia.RS_TransactionService.ReverseUnitTrnResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).ReverseUnitTrn(inValue)
            ErrMsg = retVal.ErrMsg
            Return retVal.ReverseUnitTrnResult
        End Function
        
        ''' <summary>
        ''' Request-object form of EditUnitTrn; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EditUnitTrn(ByVal request As CalteNia.RS_TransactionService.EditUnitTrnRequest) As CalteNia.RS_TransactionService.EditUnitTrnResponse Implements CalteNia.RS_TransactionService.ITransactionService.EditUnitTrn
            Return MyBase.Channel.EditUnitTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a plain DataTable named v_sDT and returns a Boolean, with ErrMsg copied back from
        ''' the response the same way as in ReverseUnitTrn. Unlike UpdateUnitTrn, the table is
        ''' untyped, so Option Strict does not check its columns.
        ''' </summary>
        Public Function EditUnitTrn(ByVal v_sDT As System.Data.DataTable, ByRef ErrMsg As String) As Boolean
            Dim inValue As CalteNia.RS_TransactionService.EditUnitTrnRequest = New CalteNia.RS_TransactionService.EditUnitTrnRequest()
            inValue.v_sDT = v_sDT
            inValue.ErrMsg = ErrMsg
            Dim retVal As CalteNia.RS_TransactionService.EditUnitTrnResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).EditUnitTrn(inValue)
            ErrMsg = retVal.ErrMsg
            Return retVal.EditUnitTrnResult
        End Function
        
        ''' <summary>
        ''' Request-object form of CancelUnitTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CancelUnitTrn(ByVal request As CalteNia.RS_TransactionService.CancelUnitTrnRequest) As CalteNia.RS_TransactionService.CancelUnitTrnResponse Implements CalteNia.RS_TransactionService.ITransactionService.CancelUnitTrn
            Return MyBase.Channel.CancelUnitTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a DataTable and v_dtCancelDate and returns the service's Boolean. ErrMsg is
        ''' overwritten from the response only when the call returns normally.
        ''' </summary>
        Public Function CancelUnitTrn(ByVal v_sDT As System.Data.DataTable, ByVal v_dtCancelDate As Date, ByRef ErrMsg As String) As Boolean
            Dim inValue As CalteNia.RS_TransactionService.CancelUnitTrnRequest = New CalteNia.RS_TransactionService.CancelUnitTrnRequest()
            inValue.v_sDT = v_sDT
            inValue.v_dtCancelDate = v_dtCancelDate
            inValue.ErrMsg = ErrMsg
            Dim retVal As CalteNia.RS_TransactionService.CancelUnitTrnResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).CancelUnitTrn(inValue)
            ErrMsg = retVal.ErrMsg
            Return retVal.CancelUnitTrnResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of EPF_LoadTransaction.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_EPF_LoadTransaction(ByVal request As CalteNia.RS_TransactionService.EPF_LoadTransactionRequest) As CalteNia.RS_TransactionService.EPF_LoadTransactionResponse Implements CalteNia.RS_TransactionService.ITransactionService.EPF_LoadTransaction
            Return MyBase.Channel.EPF_LoadTransaction(request)
        End Function
        
        ''' <summary>
        ''' Sends only userId and returns dsTransaction.EPF_LoadTransactionDataTable. userId is
        ''' passed exactly as given, with no check here.
        ''' </summary>
        Public Function EPF_LoadTransaction(ByVal userId As String) As dsTransaction.EPF_LoadTransactionDataTable
            Dim inValue As CalteNia.RS_TransactionService.EPF_LoadTransactionRequest = New CalteNia.RS_TransactionService.EPF_LoadTransactionRequest()
            inValue.userId = userId
            Dim retVal As CalteNia.RS_TransactionService.EPF_LoadTransactionResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).EPF_LoadTransaction(inValue)
            Return retVal.EPF_LoadTransactionResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of GetTrnCodeSdfbyTrnCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_GetTrnCodeSdfbyTrnCode(ByVal request As CalteNia.RS_TransactionService.GetTrnCodeSdfbyTrnCodeRequest) As CalteNia.RS_TransactionService.GetTrnCodeSdfbyTrnCodeResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetTrnCodeSdfbyTrnCode
            Return MyBase.Channel.GetTrnCodeSdfbyTrnCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up by v_sTrnCode and returns dsTransaction.TransactionCodeCalsavoDataTable, the
        ''' type UpdateTransactionCodeCalsavo accepts.
        ''' </summary>
        Public Function GetTrnCodeSdfbyTrnCode(ByVal v_sTrnCode As String) As dsTransaction.TransactionCodeCalsavoDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetTrnCodeSdfbyTrnCodeRequest = New CalteNia.RS_TransactionService.GetTrnCodeSdfbyTrnCodeRequest()
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As CalteNia.RS_TransactionService.GetTrnCodeSdfbyTrnCodeResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetTrnCodeSdfbyTrnCode(inValue)
            Return retVal.GetTrnCodeSdfbyTrnCodeResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of UpdateTransactionCodeCalsavo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_UpdateTransactionCodeCalsavo(ByVal request As CalteNia.RS_TransactionService.UpdateTransactionCodeCalsavoRequest) As CalteNia.RS_TransactionService.UpdateTransactionCodeCalsavoResponse Implements CalteNia.RS_TransactionService.ITransactionService.UpdateTransactionCodeCalsavo
            Return MyBase.Channel.UpdateTransactionCodeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends a TransactionCodeCalsavoDataTable and ignores the response; failure shows only as
        ''' an exception.
        ''' </summary>
        Public Sub UpdateTransactionCodeCalsavo(ByVal v_DT As dsTransaction.TransactionCodeCalsavoDataTable)
            Dim inValue As CalteNia.RS_TransactionService.UpdateTransactionCodeCalsavoRequest = New CalteNia.RS_TransactionService.UpdateTransactionCodeCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_TransactionService.ITransactionService).UpdateTransactionCodeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-object form of ComplianceCheck; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ComplianceCheck(ByVal request As CalteNia.RS_TransactionService.ComplianceCheckRequest) As CalteNia.RS_TransactionService.ComplianceCheckResponse Implements CalteNia.RS_TransactionService.ITransactionService.ComplianceCheck
            Return MyBase.Channel.ComplianceCheck(request)
        End Function
        
        ''' <summary>
        ''' Sends four strings, v_dtValDate and two Decimals and returns
        ''' dsTransaction.spComplianceCheckDataTable. Decimal keeps base-10 digits exactly, so an
        ''' amount such as 0.1 arrives unchanged, unlike the Doubles in GenPerfFeeEqualisation. Any
        ''' outcome of the check is read from the returned rows.
        ''' </summary>
        Public Function ComplianceCheck(ByVal v_sFundCode As String, ByVal v_sAccountCode As String, ByVal v_sAgentCode As String, ByVal v_sTrnCode As String, ByVal v_dtValDate As Date, ByVal v_dAmount As Decimal, ByVal v_dUnits As Decimal) As dsTransaction.spComplianceCheckDataTable
            Dim inValue As CalteNia.RS_TransactionService.ComplianceCheckRequest = New CalteNia.RS_TransactionService.ComplianceCheckRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAccountCode = v_sAccountCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dAmount = v_dAmount
            inValue.v_dUnits = v_dUnits
            Dim retVal As CalteNia.RS_TransactionService.ComplianceCheckResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).ComplianceCheck(inValue)
            Return retVal.ComplianceCheckResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetApprovalScreenView.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetApprovalScreenView(ByVal request As CalteNia.RS_TransactionService.GetApprovalScreenViewRequest) As CalteNia.RS_TransactionService.GetApprovalScreenViewResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetApprovalScreenView
            Return MyBase.Channel.GetApprovalScreenView(request)
        End Function
        
        ''' <summary>
        ''' Despite their prefixes, v_sStartDate and v_sEndDate are Dates and v_sBreachFlag is a
        ''' Boolean. Option Strict therefore rejects passing strings for them without conversion.
        ''' Returns dsTransaction.sp_GetApprovalScreenViewDataTable.
        ''' </summary>
        Public Function GetApprovalScreenView(ByVal v_sFundCode As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByVal v_sStartDate As Date, ByVal v_sEndDate As Date, ByVal v_sStatus As String, ByVal v_sBreachFlag As Boolean) As dsTransaction.sp_GetApprovalScreenViewDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetApprovalScreenViewRequest = New CalteNia.RS_TransactionService.GetApprovalScreenViewRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAccount = v_sAccount
            inValue.v_sAgent = v_sAgent
            inValue.v_sStartDate = v_sStartDate
            inValue.v_sEndDate = v_sEndDate
            inValue.v_sStatus = v_sStatus
            inValue.v_sBreachFlag = v_sBreachFlag
            Dim retVal As CalteNia.RS_TransactionService.GetApprovalScreenViewResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetApprovalScreenView(inValue)
            Return retVal.GetApprovalScreenViewResult
        End Function
        
        ''' <summary>
        ''' Interface-prefixed request-object form of TransactionApproval; its response carries a
        ''' DataTable back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_TransactionApproval(ByVal request As CalteNia.RS_TransactionService.TransactionApprovalRequest) As CalteNia.RS_TransactionService.TransactionApprovalResponse Implements CalteNia.RS_TransactionService.ITransactionService.TransactionApproval
            Return MyBase.Channel.TransactionApproval(request)
        End Function
        
        ''' <summary>
        ''' v_sDT is ByRef. After the call, the caller's variable is reassigned to the table in the
        ''' response, so any other reference the caller kept to the table it passed in is not
        ''' updated by this assignment. On an exception the variable still points at the original
        ''' table.
        ''' </summary>
        Public Sub TransactionApproval(ByRef v_sDT As System.Data.DataTable)
            Dim inValue As CalteNia.RS_TransactionService.TransactionApprovalRequest = New CalteNia.RS_TransactionService.TransactionApprovalRequest()
            inValue.v_sDT = v_sDT
            Dim retVal As CalteNia.RS_TransactionService.TransactionApprovalResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).TransactionApproval(inValue)
            v_sDT = retVal.v_sDT
        End Sub
        
        ''' <summary>
        ''' Interface-prefixed request-object form of TransactionRejection.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_TransactionService_ITransactionService_TransactionRejection(ByVal request As CalteNia.RS_TransactionService.TransactionRejectionRequest) As CalteNia.RS_TransactionService.TransactionRejectionResponse Implements CalteNia.RS_TransactionService.ITransactionService.TransactionRejection
            Return MyBase.Channel.TransactionRejection(request)
        End Function
        
        ''' <summary>
        ''' Mirrors TransactionApproval: sends the DataTable and, once the call returns, reassigns
        ''' the caller's ByRef variable to the response's v_sDT.
        ''' </summary>
        Public Sub TransactionRejection(ByRef v_sDT As System.Data.DataTable)
            Dim inValue As CalteNia.RS_TransactionService.TransactionRejectionRequest = New CalteNia.RS_TransactionService.TransactionRejectionRequest()
            inValue.v_sDT = v_sDT
            Dim retVal As CalteNia.RS_TransactionService.TransactionRejectionResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).TransactionRejection(inValue)
            v_sDT = retVal.v_sDT
        End Sub
        
        ''' <summary>
        ''' Request-object form of GetSettDate; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettDate(ByVal request As CalteNia.RS_TransactionService.GetSettDateRequest) As CalteNia.RS_TransactionService.GetSettDateResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetSettDate
            Return MyBase.Channel.GetSettDate(request)
        End Function
        
        ''' <summary>
        ''' Sends three strings, v_dtValueDate and the Integer v_iActual, unchanged, and returns the
        ''' Date the service computes. This is the only convenience method here whose result is a
        ''' Date.
        ''' </summary>
        Public Function GetSettDate(ByVal v_sFundCode As String, ByVal v_sAgentCode As String, ByVal v_sTrnCode As String, ByVal v_dtValueDate As Date, ByVal v_iActual As Integer) As Date
            Dim inValue As CalteNia.RS_TransactionService.GetSettDateRequest = New CalteNia.RS_TransactionService.GetSettDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_iActual = v_iActual
            Dim retVal As CalteNia.RS_TransactionService.GetSettDateResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetSettDate(inValue)
            Return retVal.GetSettDateResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetHoldingByFundAccountAgent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetHoldingByFundAccountAgent(ByVal request As CalteNia.RS_TransactionService.GetHoldingByFundAccountAgentRequest) As CalteNia.RS_TransactionService.GetHoldingByFundAccountAgentResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetHoldingByFundAccountAgent
            Return MyBase.Channel.GetHoldingByFundAccountAgent(request)
        End Function
        
        ''' <summary>
        ''' Returns dsAccount.AccountByFundHstDataTable, a type from dsAccount rather than
        ''' dsTransaction and the only such return here. Parameters run fund, account, agent.
        ''' </summary>
        Public Function GetHoldingByFundAccountAgent(ByVal v_sFundCode As String, ByVal v_sAccountCode As String, ByVal v_sAgentCode As String) As dsAccount.AccountByFundHstDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetHoldingByFundAccountAgentRequest = New CalteNia.RS_TransactionService.GetHoldingByFundAccountAgentRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAccountCode = v_sAccountCode
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As CalteNia.RS_TransactionService.GetHoldingByFundAccountAgentResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetHoldingByFundAccountAgent(inValue)
            Return retVal.GetHoldingByFundAccountAgentResult
        End Function
        
        ''' <summary>
        ''' Request-object form of GetDistUnitByFundAccDetails; it forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDistUnitByFundAccDetails(ByVal request As CalteNia.RS_TransactionService.GetDistUnitByFundAccDetailsRequest) As CalteNia.RS_TransactionService.GetDistUnitByFundAccDetailsResponse Implements CalteNia.RS_TransactionService.ITransactionService.GetDistUnitByFundAccDetails
            Return MyBase.Channel.GetDistUnitByFundAccDetails(request)
        End Function
        
        ''' <summary>
        ''' Sends a fund code, a Date and v_sDistMethod and returns
        ''' dsTransaction.spIncomeDistAccUnitsDetailsDataTable as the response holds it.
        ''' </summary>
        Public Function GetDistUnitByFundAccDetails(ByVal v_sFundCode As String, ByVal v_dtDate As Date, ByVal v_sDistMethod As String) As dsTransaction.spIncomeDistAccUnitsDetailsDataTable
            Dim inValue As CalteNia.RS_TransactionService.GetDistUnitByFundAccDetailsRequest = New CalteNia.RS_TransactionService.GetDistUnitByFundAccDetailsRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtDate = v_dtDate
            inValue.v_sDistMethod = v_sDistMethod
            Dim retVal As CalteNia.RS_TransactionService.GetDistUnitByFundAccDetailsResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).GetDistUnitByFundAccDetails(inValue)
            Return retVal.GetDistUnitByFundAccDetailsResult
        End Function
        
        ''' <summary>
        ''' Request-object form of CancelIncomeDistEvent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CancelIncomeDistEvent(ByVal request As CalteNia.RS_TransactionService.CancelIncomeDistEventRequest) As CalteNia.RS_TransactionService.CancelIncomeDistEventResponse Implements CalteNia.RS_TransactionService.ITransactionService.CancelIncomeDistEvent
            Return MyBase.Channel.CancelIncomeDistEvent(request)
        End Function
        
        ''' <summary>
        ''' Sends v_sEventID; r_sMsg goes out with its current value and is replaced from the
        ''' response after a normal return, the same pattern as ResetIncomeDistribution.
        ''' </summary>
        Public Sub CancelIncomeDistEvent(ByVal v_sEventID As String, ByRef r_sMsg As String)
            Dim inValue As CalteNia.RS_TransactionService.CancelIncomeDistEventRequest = New CalteNia.RS_TransactionService.CancelIncomeDistEventRequest()
            inValue.v_sEventID = v_sEventID
            inValue.r_sMsg = r_sMsg
            Dim retVal As CalteNia.RS_TransactionService.CancelIncomeDistEventResponse = CType(Me,CalteNia.RS_TransactionService.ITransactionService).CancelIncomeDistEvent(inValue)
            r_sMsg = retVal.r_sMsg
        End Sub
    End Class
End Namespace
