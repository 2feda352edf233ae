' Client proxy through which the program calls a remote utilities service over the platform's
' service-model stack: lookups, row deletes, closing-date history, global and company settings,
' holidays, process sequences, tax and date helpers, raw SQL, file transfer and table inserts.
' Most operations come as a pair of members. One is hidden from IntelliSense and implements the
' service interface by handing a request message object to the inherited Channel. The other is a
' public overload that takes plain parameters, packs them into a new request, calls the first
' member through a cast of Me to the interface, and unwraps one result field. A few operations
' take plain values and forward straight to Channel. Every call shares the one channel owned by
' the ClientBase instance, so a constructor must succeed before any call, and once that channel
' faults, later calls on the same instance fail.
Option Strict On
Option Explicit On


Namespace RS_UtilitiesService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so Step Into from a caller
    ''' does not stop inside them. The class inherits ClientBase typed to IUtilitiesService, which
    ''' makes MyBase.Channel a proxy for that contract. It also implements the same interface, so an
    ''' instance can be passed wherever IUtilitiesService is expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UtilitiesServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_UtilitiesService.IUtilitiesService)
        Implements CalteNia.RS_UtilitiesService.IUtilitiesService
        
        ''' <summary>
        ''' Reads the client endpoint for the IUtilitiesService contract from configuration.
        ''' ClientBase throws InvalidOperationException when configuration holds no endpoint for
        ''' that contract, or holds several and none is named.
        ''' </summary>
        Public Sub New()
            ' Constructing only prepares the channel factory. The channel opens on the first
            ' operation call, or earlier if Open is called.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must equal the name attribute of a client endpoint element for
        ''' this contract; otherwise construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Binding, address and behaviors all come from that named configuration element.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named configuration element but replaces its
        ''' address. The string is turned into an EndpointAddress, so it must be a valid absolute
        ''' URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' A malformed remoteAddress string fails here, before any network traffic.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous overload, but the address object is built by the caller, which lets
        ''' it carry an identity or address headers that a bare URI string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: binding and address are both given in code. Use this form
        ''' when the configuration file has no endpoint for this contract.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The binding must match what the service endpoint expects, or the first call fails
            ' when the channel opens.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this member from IntelliSense under default settings. The
        ''' Implements clause binds it to IUtilitiesService.GetLookUpData, and the overload with six
        ''' strings reaches it through that interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLookUpData(ByVal request As CalteNia.RS_UtilitiesService.GetLookUpDataRequest) As CalteNia.RS_UtilitiesService.GetLookUpDataResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetLookUpData
            ' Forwards the request object unchanged and returns the whole response message, so a
            ' caller working with messages can read every field the response carries.
            Return MyBase.Channel.GetLookUpData(request)
        End Function
        
        ''' <summary>
        ''' Each of the six strings is copied field by field into a fresh request, with no trimming
        ''' or checks. How the columns, table, key, criteria, filter and ordering combine into a
        ''' query is decided on the service side. Only the typed lookup table is handed back.
        ''' </summary>
        Public Function GetLookUpData(ByVal v_sColumnsList As String, ByVal v_sTableName As String, ByVal v_sKey As String, ByVal v_sCriteria As String, ByVal v_sFilterBy As String, ByVal v_sOrderBy As String) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.sp_ComponentDefaultLookUpDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetLookUpDataRequest = New CalteNia.RS_UtilitiesService.GetLookUpDataRequest()
            inValue.v_sColumnsList = v_sColumnsList
            inValue.v_sTableName = v_sTableName
            inValue.v_sKey = v_sKey
            inValue.v_sCriteria = v_sCriteria
            inValue.v_sFilterBy = v_sFilterBy
            inValue.v_sOrderBy = v_sOrderBy
            ' Calling through CType(Me, IUtilitiesService) dispatches by interface mapping, not by
            ' member name. The same pattern therefore works for operations whose implementing
            ' member is renamed RS_UtilitiesService_IUtilitiesService_..., and it cannot bind back
            ' to this overload itself.
            Dim retVal As CalteNia.RS_UtilitiesService.GetLookUpDataResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetLookUpData(inValue)
            ' Every field of the response except GetLookUpDataResult is dropped here.
            Return retVal.GetLookUpDataResult
        End Function
        
        ''' <summary>
        ''' Interface implementation for GetALLColDT; it takes and returns message objects and is
        ''' hidden from IntelliSense like the other request-typed members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetALLColDT(ByVal request As CalteNia.RS_UtilitiesService.GetALLColDTRequest) As CalteNia.RS_UtilitiesService.GetALLColDTResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetALLColDT
            ' Straight pass-through to the channel, with no handling of errors or timeouts.
            Return MyBase.Channel.GetALLColDT(request)
        End Function
        
        ''' <summary>
        ''' Takes the same six strings as GetLookUpData, but sends a different operation and returns
        ''' sp_DynamicLoopUpDataTable. On the client the two differ only in which operation runs and
        ''' in the result type.
        ''' </summary>
        Public Function GetALLColDT(ByVal v_sColumnsList As String, ByVal v_sTableName As String, ByVal v_sKey As String, ByVal v_sCriteria As String, ByVal v_sFilterBy As String, ByVal v_sOrderBy As String) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.sp_DynamicLoopUpDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetALLColDTRequest = New CalteNia.RS_UtilitiesService.GetALLColDTRequest()
            inValue.v_sColumnsList = v_sColumnsList
            inValue.v_sTableName = v_sTableName
            inValue.v_sKey = v_sKey
            inValue.v_sCriteria = v_sCriteria
            inValue.v_sFilterBy = v_sFilterBy
            inValue.v_sOrderBy = v_sOrderBy
            ' A communication failure or service fault during this call surfaces as an exception
            ' from here, because nothing in the wrapper catches it.
            Dim retVal As CalteNia.RS_UtilitiesService.GetALLColDTResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetALLColDT(inValue)
            ' Only the table is returned to the caller.
            Return retVal.GetALLColDTResult
        End Function
        
        ''' <summary>
        ''' Interface member for DeleteTableRow. Unlike the Sub overload, it still returns the
        ''' response message to a caller that wants it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteTableRow(ByVal request As CalteNia.RS_UtilitiesService.DeleteTableRowRequest) As CalteNia.RS_UtilitiesService.DeleteTableRowResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.DeleteTableRow
            ' Forwards the request as is.
            Return MyBase.Channel.DeleteTableRow(request)
        End Function
        
        ''' <summary>
        ''' Sends table name, column, key and criteria as four separate strings. Which rows the
        ''' service removes depends on how it combines them, so the wrapper does nothing to narrow
        ''' the criteria.
        ''' </summary>
        Public Sub DeleteTableRow(ByVal v_sTableName As String, ByVal v_sCol As String, ByVal v_skey As String, ByVal v_sCriteria As String)
            Dim inValue As CalteNia.RS_UtilitiesService.DeleteTableRowRequest = New CalteNia.RS_UtilitiesService.DeleteTableRowRequest()
            inValue.v_sTableName = v_sTableName
            inValue.v_sCol = v_sCol
            inValue.v_skey = v_skey
            inValue.v_sCriteria = v_sCriteria
            ' The response is discarded. The caller learns of failure only through an exception
            ' thrown by this call.
            CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).DeleteTableRow(inValue)
        End Sub
        
        ''' <summary>
        ''' The Implements clause, not the member name, binds this member to
        ''' IUtilitiesService.GetClosingDateHstInString. Callers holding the interface reach it,
        ''' while callers of the class use the overload with a single string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetClosingDateHstInString(ByVal request As CalteNia.RS_UtilitiesService.GetClosingDateHstInStringRequest) As CalteNia.RS_UtilitiesService.GetClosingDateHstInStringResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetClosingDateHstInString
            ' Pass-through of the request message.
            Return MyBase.Channel.GetClosingDateHstInString(request)
        End Function
        
        ''' <summary>
        ''' Takes one filter string and returns sp_ClosingDateHstFormatDataTable, a different table
        ''' type from the ClosingDateHstDataTable that GetClosingDateHst returns.
        ''' </summary>
        Public Function GetClosingDateHstInString(ByVal v_sFilter As String) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.sp_ClosingDateHstFormatDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetClosingDateHstInStringRequest = New CalteNia.RS_UtilitiesService.GetClosingDateHstInStringRequest()
            inValue.v_sFilter = v_sFilter
            ' Goes through the interface, because the member implementing
            ' GetClosingDateHstInString carries a different name.
            Dim retVal As CalteNia.RS_UtilitiesService.GetClosingDateHstInStringResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetClosingDateHstInString(inValue)
            Return retVal.GetClosingDateHstInStringResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of GlobalData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GlobalData(ByVal request As CalteNia.RS_UtilitiesService.GlobalDataRequest) As CalteNia.RS_UtilitiesService.GlobalDataResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GlobalData
            ' Forwards to the channel.
            Return MyBase.Channel.GlobalData(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, but the operation is defined on a request message, so an empty
        ''' request object is still built and sent.
        ''' </summary>
        Public Function GlobalData() As CalteNia.RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GlobalDataRequest = New CalteNia.RS_UtilitiesService.GlobalDataRequest()
            Dim retVal As CalteNia.RS_UtilitiesService.GlobalDataResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GlobalData(inValue)
            ' Returns a GlobalCalsavoDataTable, the same type that GetGlobalCalsavo returns and
            ' that UpdateGlobalCalsavo accepts.
            Return retVal.GlobalDataResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.GetGlobalCalsavo; the Implements clause maps
        ''' it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetGlobalCalsavo(ByVal request As CalteNia.RS_UtilitiesService.GetGlobalCalsavoRequest) As CalteNia.RS_UtilitiesService.GetGlobalCalsavoResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetGlobalCalsavo
            ' Pass-through to the channel.
            Return MyBase.Channel.GetGlobalCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Same result type as GlobalData, but filtered by the v_ComID string. Either result can be
        ''' edited and handed to UpdateGlobalCalsavo without conversion.
        ''' </summary>
        Public Function GetGlobalCalsavo(ByVal v_ComID As String) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetGlobalCalsavoRequest = New CalteNia.RS_UtilitiesService.GetGlobalCalsavoRequest()
            inValue.v_ComID = v_ComID
            Dim retVal As CalteNia.RS_UtilitiesService.GetGlobalCalsavoResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetGlobalCalsavo(inValue)
            Return retVal.GetGlobalCalsavoResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of GetGlobalCustomColumn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGlobalCustomColumn(ByVal request As CalteNia.RS_UtilitiesService.GetGlobalCustomColumnRequest) As CalteNia.RS_UtilitiesService.GetGlobalCustomColumnResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetGlobalCustomColumn
            ' Forwards the empty request.
            Return MyBase.Channel.GetGlobalCustomColumn(request)
        End Function
        
        ''' <summary>
        ''' Returns GlobalCalsavoViewDataTable, a distinct class from GlobalCalsavoDataTable. With
        ''' Option Strict On it cannot be passed to UpdateGlobalCalsavo without an explicit
        ''' conversion.
        ''' </summary>
        Public Function GetGlobalCustomColumn() As CalteNia.RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoViewDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetGlobalCustomColumnRequest = New CalteNia.RS_UtilitiesService.GetGlobalCustomColumnRequest()
            Dim retVal As CalteNia.RS_UtilitiesService.GetGlobalCustomColumnResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetGlobalCustomColumn(inValue)
            Return retVal.GetGlobalCustomColumnResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of GetGlobalSequenceView.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGlobalSequenceView(ByVal request As CalteNia.RS_UtilitiesService.GetGlobalSequenceViewRequest) As CalteNia.RS_UtilitiesService.GetGlobalSequenceViewResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetGlobalSequenceView
            ' Pass-through.
            Return MyBase.Channel.GetGlobalSequenceView(request)
        End Function
        
        ''' <summary>
        ''' No parameters. The returned v_GlobalSequenceDataTable is its own type, not shared with
        ''' the other global-data calls.
        ''' </summary>
        Public Function GetGlobalSequenceView() As CalteNia.RS_UtilitiesService.dsCommonCalsavo.v_GlobalSequenceDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetGlobalSequenceViewRequest = New CalteNia.RS_UtilitiesService.GetGlobalSequenceViewRequest()
            Dim retVal As CalteNia.RS_UtilitiesService.GetGlobalSequenceViewResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetGlobalSequenceView(inValue)
            Return retVal.GetGlobalSequenceViewResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.UpdateGlobalCalsavo, reached by the Sub
        ''' below through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_UpdateGlobalCalsavo(ByVal request As CalteNia.RS_UtilitiesService.UpdateGlobalCalsavoRequest) As CalteNia.RS_UtilitiesService.UpdateGlobalCalsavoResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.UpdateGlobalCalsavo
            ' Forwards the request holding the table.
            Return MyBase.Channel.UpdateGlobalCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole table in the request. The wrapper never calls AcceptChanges, so the
        ''' caller's rows keep their row states after the call. A table that is sent again later
        ''' still shows the same pending changes.
        ''' </summary>
        Public Sub UpdateGlobalCalsavo(ByVal v_DT As CalteNia.RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateGlobalCalsavoRequest = New CalteNia.RS_UtilitiesService.UpdateGlobalCalsavoRequest()
            inValue.v_DT = v_DT
            ' The response is discarded; errors arrive only as exceptions.
            CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).UpdateGlobalCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Operations such as this one are defined with plain parameters, not request messages, so
        ''' a single member both implements the interface and serves callers. It returns the Double
        ''' from the service for the given tax code and date.
        ''' </summary>
        Public Function g_dGSTRate(ByVal v_sTaxCode As String, ByVal v_dtDate As Date) As Double Implements CalteNia.RS_UtilitiesService.IUtilitiesService.g_dGSTRate
            ' Both arguments go straight to the channel, with no local caching. Two calls with the
            ' same code and date make two remote calls.
            Return MyBase.Channel.g_dGSTRate(v_sTaxCode, v_dtDate)
        End Function
        
        ''' <summary>
        ''' Same shape as g_dGSTRate, but calls the fixed-amount operation. Callers must pick the
        ''' right one of the two; they are not combined here.
        ''' </summary>
        Public Function g_dGSTFixAmt(ByVal v_sTaxCode As String, ByVal v_dtDate As Date) As Double Implements CalteNia.RS_UtilitiesService.IUtilitiesService.g_dGSTFixAmt
            Return MyBase.Channel.g_dGSTFixAmt(v_sTaxCode, v_dtDate)
        End Function
        
        ''' <summary>
        ''' v_iRange is passed through as is. How a negative or zero range is treated is up to the
        ''' service.
        ''' </summary>
        Public Function GetBizDate(ByVal v_iRange As Integer) As Date Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetBizDate
            ' Returns the Date produced by the service.
            Return MyBase.Channel.GetBizDate(v_iRange)
        End Function
        
        ''' <summary>
        ''' Message-level implementation of GetWorkDay.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWorkDay(ByVal request As CalteNia.RS_UtilitiesService.GetWorkDayRequest) As CalteNia.RS_UtilitiesService.GetWorkDayResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetWorkDay
            ' Pass-through.
            Return MyBase.Channel.GetWorkDay(request)
        End Function
        
        ''' <summary>
        ''' Packs the start date, the interval, the country code and a Boolean weekend switch into
        ''' the request. The date is computed by the service, not locally, so the holiday and
        ''' country data on the server decide the result.
        ''' </summary>
        Public Function GetWorkDay(ByVal v_dtDate As Date, ByVal v_iInterval As Integer, ByVal v_sCountry As String, ByVal v_bIncludeWeekend As Boolean) As Date
            Dim inValue As CalteNia.RS_UtilitiesService.GetWorkDayRequest = New CalteNia.RS_UtilitiesService.GetWorkDayRequest()
            inValue.v_dtDate = v_dtDate
            inValue.v_iInterval = v_iInterval
            inValue.v_sCountry = v_sCountry
            inValue.v_bIncludeWeekend = v_bIncludeWeekend
            Dim retVal As CalteNia.RS_UtilitiesService.GetWorkDayResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetWorkDay(inValue)
            ' Only the computed Date is returned.
            Return retVal.GetWorkDayResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of GetDesc.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDesc(ByVal request As CalteNia.RS_UtilitiesService.GetDescRequest) As CalteNia.RS_UtilitiesService.GetDescResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetDesc
            ' Forwards the request.
            Return MyBase.Channel.GetDesc(request)
        End Function
        
        ''' <summary>
        ''' Returns a single string read from v_Field in v_Table for the row whose v_PKey column
        ''' matches v_KeyRecord, with v_ExtraCondition passed along as well. All five strings reach
        ''' the service exactly as given.
        ''' </summary>
        Public Function GetDesc(ByVal v_Field As String, ByVal v_Table As String, ByVal v_PKey As String, ByVal v_KeyRecord As String, ByVal v_ExtraCondition As String) As String
            Dim inValue As CalteNia.RS_UtilitiesService.GetDescRequest = New CalteNia.RS_UtilitiesService.GetDescRequest()
            inValue.v_Field = v_Field
            inValue.v_Table = v_Table
            inValue.v_PKey = v_PKey
            inValue.v_KeyRecord = v_KeyRecord
            inValue.v_ExtraCondition = v_ExtraCondition
            Dim retVal As CalteNia.RS_UtilitiesService.GetDescResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetDesc(inValue)
            ' A missing row yields whatever the service puts in GetDescResult; the wrapper adds no
            ' default.
            Return retVal.GetDescResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of RunSQL. Its response carries both the DataSet and the
        ''' error-message field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RunSQL(ByVal request As CalteNia.RS_UtilitiesService.RunSQLRequest) As CalteNia.RS_UtilitiesService.RunSQLResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.RunSQL
            ' Pass-through.
            Return MyBase.Channel.RunSQL(request)
        End Function
        
        ''' <summary>
        ''' v_sErrMsg is ByRef, and the request carries it in both directions: the caller's current
        ''' value goes out, and the service's value replaces it on return.
        ''' </summary>
        Public Function RunSQL(ByVal v_SQL As String, ByRef v_sErrMsg As String) As System.Data.DataSet
            Dim inValue As CalteNia.RS_UtilitiesService.RunSQLRequest = New CalteNia.RS_UtilitiesService.RunSQLRequest()
            inValue.v_SQL = v_SQL
            ' The current value is sent as well, so whatever the variable held before the call
            ' reaches the service.
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As CalteNia.RS_UtilitiesService.RunSQLResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).RunSQL(inValue)
            ' Runs only after a successful reply. If the call on the line above throws, this line
            ' is skipped and the caller's variable keeps the value it had before.
            v_sErrMsg = retVal.v_sErrMsg
            ' Returns the DataSet from the response. Check v_sErrMsg alongside it, since both come
            ' from the same reply.
            Return retVal.RunSQLResult
        End Function
        
        ''' <summary>
        ''' Takes no parameters and returns the Date the service reports. The local clock is never
        ''' read here, so the value reflects the server's time plus the network delay.
        ''' </summary>
        Public Function G_dtSysNow() As Date Implements CalteNia.RS_UtilitiesService.IUtilitiesService.G_dtSysNow
            ' Forwards to the channel.
            Return MyBase.Channel.G_dtSysNow
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.GetCompanySetting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetCompanySetting(ByVal request As CalteNia.RS_UtilitiesService.GetCompanySettingRequest) As CalteNia.RS_UtilitiesService.GetCompanySettingResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetCompanySetting
            ' Pass-through.
            Return MyBase.Channel.GetCompanySetting(request)
        End Function
        
        ''' <summary>
        ''' Looks up one setting by name and returns it as a string. Any conversion to a number or
        ''' flag is left to the caller.
        ''' </summary>
        Public Function GetCompanySetting(ByVal v_strSettingName As String) As String
            Dim inValue As CalteNia.RS_UtilitiesService.GetCompanySettingRequest = New CalteNia.RS_UtilitiesService.GetCompanySettingRequest()
            inValue.v_strSettingName = v_strSettingName
            Dim retVal As CalteNia.RS_UtilitiesService.GetCompanySettingResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetCompanySetting(inValue)
            ' Only the setting value is returned.
            Return retVal.GetCompanySettingResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of FendarenRunningNo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FendarenRunningNo(ByVal request As CalteNia.RS_UtilitiesService.FendarenRunningNoRequest) As CalteNia.RS_UtilitiesService.FendarenRunningNoResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.FendarenRunningNo
            ' Forwards the request.
            Return MyBase.Channel.FendarenRunningNo(request)
        End Function
        
        ''' <summary>
        ''' Sends the module code and transaction code and returns the string from the reply.
        ''' Nothing is cached or reserved locally, so each call makes a fresh request to the
        ''' service.
        ''' </summary>
        Public Function FendarenRunningNo(ByVal ModCode As String, ByVal v_sTrnCode As String) As String
            Dim inValue As CalteNia.RS_UtilitiesService.FendarenRunningNoRequest = New CalteNia.RS_UtilitiesService.FendarenRunningNoRequest()
            inValue.ModCode = ModCode
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As CalteNia.RS_UtilitiesService.FendarenRunningNoResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).FendarenRunningNo(inValue)
            ' Returns the string exactly as received.
            Return retVal.FendarenRunningNoResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.GetClosingDateHst.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetClosingDateHst(ByVal request As CalteNia.RS_UtilitiesService.GetClosingDateHstRequest) As CalteNia.RS_UtilitiesService.GetClosingDateHstResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetClosingDateHst
            ' Pass-through.
            Return MyBase.Channel.GetClosingDateHst(request)
        End Function
        
        ''' <summary>
        ''' Takes a single date and returns ClosingDateHstDataTable, the same type that
        ''' GetPrevClosingDateHst returns, so both results can be handled by the same code.
        ''' </summary>
        Public Function GetClosingDateHst(ByVal v_dtDate As Date) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.ClosingDateHstDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetClosingDateHstRequest = New CalteNia.RS_UtilitiesService.GetClosingDateHstRequest()
            inValue.v_dtDate = v_dtDate
            Dim retVal As CalteNia.RS_UtilitiesService.GetClosingDateHstResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetClosingDateHst(inValue)
            ' Only the table is handed back.
            Return retVal.GetClosingDateHstResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.GetProcessSequecebyRootScript.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetProcessSequecebyRootScript(ByVal request As CalteNia.RS_UtilitiesService.GetProcessSequecebyRootScriptRequest) As CalteNia.RS_UtilitiesService.GetProcessSequecebyRootScriptResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetProcessSequecebyRootScript
            ' Forwards the request.
            Return MyBase.Channel.GetProcessSequecebyRootScript(request)
        End Function
        
        ''' <summary>
        ''' This call and the two after it each take one root-script string and return
        ''' ProcessSequenceCalsavoDataTable. They differ only in which remote operation they invoke,
        ''' and so in which rows the service returns.
        ''' </summary>
        Public Function GetProcessSequecebyRootScript(ByVal v_sRootScript As String) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.ProcessSequenceCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetProcessSequecebyRootScriptRequest = New CalteNia.RS_UtilitiesService.GetProcessSequecebyRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As CalteNia.RS_UtilitiesService.GetProcessSequecebyRootScriptResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetProcessSequecebyRootScript(inValue)
            ' Returns the table from the response.
            Return retVal.GetProcessSequecebyRootScriptResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.GetNonSelectedScriptByRootScript.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetNonSelectedScriptByRootScript(ByVal request As CalteNia.RS_UtilitiesService.GetNonSelectedScriptByRootScriptRequest) As CalteNia.RS_UtilitiesService.GetNonSelectedScriptByRootScriptResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetNonSelectedScriptByRootScript
            ' Pass-through.
            Return MyBase.Channel.GetNonSelectedScriptByRootScript(request)
        End Function
        
        ''' <summary>
        ''' Same argument and result type as GetProcessSequecebyRootScript, but calls the operation
        ''' for non-selected scripts.
        ''' </summary>
        Public Function GetNonSelectedScriptByRootScript(ByVal v_sRootScript As String) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.ProcessSequenceCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetNonSelectedScriptByRootScriptRequest = New CalteNia.RS_UtilitiesService.GetNonSelectedScriptByRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As CalteNia.RS_UtilitiesService.GetNonSelectedScriptByRootScriptResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetNonSelectedScriptByRootScript(inValue)
            ' Only the table is returned.
            Return retVal.GetNonSelectedScriptByRootScriptResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.GetAllProcessSequecebyRootScript.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetAllProcessSequecebyRootScript(ByVal request As CalteNia.RS_UtilitiesService.GetAllProcessSequecebyRootScriptRequest) As CalteNia.RS_UtilitiesService.GetAllProcessSequecebyRootScriptResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetAllProcessSequecebyRootScript
            ' Forwards the request.
            Return MyBase.Channel.GetAllProcessSequecebyRootScript(request)
        End Function
        
        ''' <summary>
        ''' Third variant of the root-script lookup; it calls the operation that returns all
        ''' sequences.
        ''' </summary>
        Public Function GetAllProcessSequecebyRootScript(ByVal v_sRootScript As String) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.ProcessSequenceCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetAllProcessSequecebyRootScriptRequest = New CalteNia.RS_UtilitiesService.GetAllProcessSequecebyRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As CalteNia.RS_UtilitiesService.GetAllProcessSequecebyRootScriptResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetAllProcessSequecebyRootScript(inValue)
            ' Returns the table.
            Return retVal.GetAllProcessSequecebyRootScriptResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of UpdateProcessSequenceCalsavo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateProcessSequenceCalsavo(ByVal request As CalteNia.RS_UtilitiesService.UpdateProcessSequenceCalsavoRequest) As CalteNia.RS_UtilitiesService.UpdateProcessSequenceCalsavoResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.UpdateProcessSequenceCalsavo
            ' Pass-through.
            Return MyBase.Channel.UpdateProcessSequenceCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes an untyped DataTable, unlike the other update calls, which take typed tables, plus
        ''' a process type ID. It returns the Boolean status from the service instead of discarding
        ''' the response.
        ''' </summary>
        Public Function UpdateProcessSequenceCalsavo(ByVal v_DT As System.Data.DataTable, ByVal v_sProcessTypeID As String) As Boolean
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateProcessSequenceCalsavoRequest = New CalteNia.RS_UtilitiesService.UpdateProcessSequenceCalsavoRequest()
            inValue.v_DT = v_DT
            inValue.v_sProcessTypeID = v_sProcessTypeID
            Dim retVal As CalteNia.RS_UtilitiesService.UpdateProcessSequenceCalsavoResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).UpdateProcessSequenceCalsavo(inValue)
            ' The Boolean is the only sign of success apart from exceptions. A False return does
            ' not throw here.
            Return retVal.UpdateProcessSequenceCalsavoResult
        End Function
        
        ''' <summary>
        ''' Plain-parameter operation returning the Boolean the service reports.
        ''' </summary>
        Public Function UseFendarenServerAuthentication() As Boolean Implements CalteNia.RS_UtilitiesService.IUtilitiesService.UseFendarenServerAuthentication
            ' Each call queries the service again; the answer is not stored on this instance.
            Return MyBase.Channel.UseFendarenServerAuthentication
        End Function
        
        ''' <summary>
        ''' Message-level implementation of UploadFile. Its request type is RemoteFileInfo1, which
        ''' carries the file metadata and the byte stream together.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadFile(ByVal request As CalteNia.RS_UtilitiesService.RemoteFileInfo1) As CalteNia.RS_UtilitiesService.UploadFileResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.UploadFile
            ' Forwards the file message.
            Return MyBase.Channel.UploadFile(request)
        End Function
        
        ''' <summary>
        ''' Packs the file name, an option string, the user ID and the content stream into one
        ''' RemoteFileInfo1 message.
        ''' </summary>
        Public Sub UploadFile(ByVal FileName As String, ByVal FileOption As String, ByVal UserId As String, ByVal FileByteStream As System.IO.Stream)
            Dim inValue As CalteNia.RS_UtilitiesService.RemoteFileInfo1 = New CalteNia.RS_UtilitiesService.RemoteFileInfo1()
            inValue.FileName = FileName
            inValue.FileOption = FileOption
            inValue.UserId = UserId
            ' The stream is assigned, not read here. The wrapper neither rewinds nor closes it, so
            ' its position and lifetime stay the caller's concern.
            inValue.FileByteStream = FileByteStream
            ' The response is discarded; an upload failure shows up only as an exception from this
            ' call.
            CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).UploadFile(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation of DownloadFile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadFile(ByVal request As CalteNia.RS_UtilitiesService.DownloadFileRequest) As CalteNia.RS_UtilitiesService.DownloadFileResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.DownloadFile
            ' Pass-through.
            Return MyBase.Channel.DownloadFile(request)
        End Function
        
        ''' <summary>
        ''' Sends a download type and a file name and returns the content as a Stream.
        ''' </summary>
        Public Function DownloadFile(ByVal DownloadType As String, ByVal fileName As String) As System.IO.Stream
            Dim inValue As CalteNia.RS_UtilitiesService.DownloadFileRequest = New CalteNia.RS_UtilitiesService.DownloadFileRequest()
            inValue.DownloadType = DownloadType
            inValue.fileName = fileName
            Dim retVal As CalteNia.RS_UtilitiesService.DownloadFileResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).DownloadFile(inValue)
            ' The stream is returned unread and unclosed. The caller reads it and disposes it.
            Return retVal.DownloadFileResult
        End Function
        
        ''' <summary>
        ''' Plain-parameter operation: the given date goes to the service, and the close date it
        ''' reports comes back.
        ''' </summary>
        Public Function GetLastMthCloseDate(ByVal v_dtDate As Date) As Date Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetLastMthCloseDate
            ' No local date arithmetic happens here.
            Return MyBase.Channel.GetLastMthCloseDate(v_dtDate)
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.GetPrevClosingDateHst.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetPrevClosingDateHst(ByVal request As CalteNia.RS_UtilitiesService.GetPrevClosingDateHstRequest) As CalteNia.RS_UtilitiesService.GetPrevClosingDateHstResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetPrevClosingDateHst
            ' Forwards the request.
            Return MyBase.Channel.GetPrevClosingDateHst(request)
        End Function
        
        ''' <summary>
        ''' Same date argument and result type as GetClosingDateHst, but calls the previous-closing
        ''' operation.
        ''' </summary>
        Public Function GetPrevClosingDateHst(ByVal v_dtDate As Date) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.ClosingDateHstDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetPrevClosingDateHstRequest = New CalteNia.RS_UtilitiesService.GetPrevClosingDateHstRequest()
            inValue.v_dtDate = v_dtDate
            Dim retVal As CalteNia.RS_UtilitiesService.GetPrevClosingDateHstResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetPrevClosingDateHst(inValue)
            ' Returns the table.
            Return retVal.GetPrevClosingDateHstResult
        End Function
        
        ''' <summary>
        ''' Takes no parameters and returns the Date from the service.
        ''' </summary>
        Public Function GetGlobalCloseDate() As Date Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetGlobalCloseDate
            ' Forwards to the channel.
            Return MyBase.Channel.GetGlobalCloseDate
        End Function
        
        ''' <summary>
        ''' Plain-parameter Sub: the close date and sequence number go straight to the channel.
        ''' Nothing comes back except an exception on failure.
        ''' </summary>
        Public Sub UpdateEOMGloablData(ByVal v_dtCloseDate As Date, ByVal v_iSeq As Integer) Implements CalteNia.RS_UtilitiesService.IUtilitiesService.UpdateEOMGloablData
            ' Pass-through.
            MyBase.Channel.UpdateEOMGloablData(v_dtCloseDate, v_iSeq)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation of GetWeekDay.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWeekDay(ByVal request As CalteNia.RS_UtilitiesService.GetWeekDayRequest) As CalteNia.RS_UtilitiesService.GetWeekDayResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetWeekDay
            ' Forwards the request.
            Return MyBase.Channel.GetWeekDay(request)
        End Function
        
        ''' <summary>
        ''' v_bIncludeHoliday is declared As String, not Boolean, and is passed on as text. The
        ''' caller must send the form the service expects, because no conversion from True or False
        ''' happens here.
        ''' </summary>
        Public Function GetWeekDay(ByVal v_dtDate As Date, ByVal v_iInterval As Integer, ByVal v_bIncludeHoliday As String) As Date
            Dim inValue As CalteNia.RS_UtilitiesService.GetWeekDayRequest = New CalteNia.RS_UtilitiesService.GetWeekDayRequest()
            inValue.v_dtDate = v_dtDate
            inValue.v_iInterval = v_iInterval
            inValue.v_bIncludeHoliday = v_bIncludeHoliday
            Dim retVal As CalteNia.RS_UtilitiesService.GetWeekDayResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetWeekDay(inValue)
            ' Only the resulting Date is returned.
            Return retVal.GetWeekDayResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of GetEPFTrnCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEPFTrnCode(ByVal request As CalteNia.RS_UtilitiesService.GetEPFTrnCodeRequest) As CalteNia.RS_UtilitiesService.GetEPFTrnCodeResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetEPFTrnCode
            ' Pass-through.
            Return MyBase.Channel.GetEPFTrnCode(request)
        End Function
        
        ''' <summary>
        ''' Sends a transaction code with an Integer reversal flag and returns the code string from
        ''' the service. Which flag values are meaningful is decided by the service.
        ''' </summary>
        Public Function GetEPFTrnCode(ByVal v_sTrnCode As String, ByVal v_iReversalFlag As Integer) As String
            Dim inValue As CalteNia.RS_UtilitiesService.GetEPFTrnCodeRequest = New CalteNia.RS_UtilitiesService.GetEPFTrnCodeRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_iReversalFlag = v_iReversalFlag
            Dim retVal As CalteNia.RS_UtilitiesService.GetEPFTrnCodeResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetEPFTrnCode(inValue)
            ' Returns the string from the response.
            Return retVal.GetEPFTrnCodeResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.GetCompanysdfbyCompanyID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetCompanysdfbyCompanyID(ByVal request As CalteNia.RS_UtilitiesService.GetCompanysdfbyCompanyIDRequest) As CalteNia.RS_UtilitiesService.GetCompanysdfbyCompanyIDResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetCompanysdfbyCompanyID
            ' Forwards the request.
            Return MyBase.Channel.GetCompanysdfbyCompanyID(request)
        End Function
        
        ''' <summary>
        ''' Returns the company settings table for the given ID. The returned table can be edited
        ''' and sent back through UpdatecompanyCalsavo.
        ''' </summary>
        Public Function GetCompanysdfbyCompanyID(ByVal v_sID As String) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.aaAAACompanyCalsavoDataTable
            ' The ID string is the only field set on the request.
            Dim inValue As CalteNia.RS_UtilitiesService.GetCompanysdfbyCompanyIDRequest = New CalteNia.RS_UtilitiesService.GetCompanysdfbyCompanyIDRequest()
            inValue.v_sID = v_sID
            Dim retVal As CalteNia.RS_UtilitiesService.GetCompanysdfbyCompanyIDResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetCompanysdfbyCompanyID(inValue)
            ' Returns the typed aaAAACompanyCalsavoDataTable, the type that UpdatecompanyCalsavo
            ' accepts.
            Return retVal.GetCompanysdfbyCompanyIDResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.UpdatecompanyCalsavo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_UpdatecompanyCalsavo(ByVal request As CalteNia.RS_UtilitiesService.UpdatecompanyCalsavoRequest) As CalteNia.RS_UtilitiesService.UpdatecompanyCalsavoResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.UpdatecompanyCalsavo
            ' Pass-through.
            Return MyBase.Channel.UpdatecompanyCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the typed company table. As with the other update Subs, row states in the caller's
        ''' table are left untouched by the wrapper.
        ''' </summary>
        Public Sub UpdatecompanyCalsavo(ByVal v_DT As CalteNia.RS_UtilitiesService.dsCommonCalsavo.aaAAACompanyCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdatecompanyCalsavoRequest = New CalteNia.RS_UtilitiesService.UpdatecompanyCalsavoRequest()
            inValue.v_DT = v_DT
            ' The response is discarded.
            CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).UpdatecompanyCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.GetCommonHoliday.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetCommonHoliday(ByVal request As CalteNia.RS_UtilitiesService.GetCommonHolidayRequest) As CalteNia.RS_UtilitiesService.GetCommonHolidayResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetCommonHoliday
            ' Forwards the request.
            Return MyBase.Channel.GetCommonHoliday(request)
        End Function
        
        ''' <summary>
        ''' Common holidays are keyed by country alone, with no state parameter, unlike the
        ''' public-holiday calls further down.
        ''' </summary>
        Public Function GetCommonHoliday(ByVal v_CountryID As String) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.aaAAACommonHolidayCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetCommonHolidayRequest = New CalteNia.RS_UtilitiesService.GetCommonHolidayRequest()
            inValue.v_CountryID = v_CountryID
            Dim retVal As CalteNia.RS_UtilitiesService.GetCommonHolidayResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetCommonHoliday(inValue)
            ' Returns aaAAACommonHolidayCalsavoDataTable, the type that UpdateCommonHolidayCalsavo
            ' takes.
            Return retVal.GetCommonHolidayResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of GetSingleCommonHoliday.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSingleCommonHoliday(ByVal request As CalteNia.RS_UtilitiesService.GetSingleCommonHolidayRequest) As CalteNia.RS_UtilitiesService.GetSingleCommonHolidayResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetSingleCommonHoliday
            ' Pass-through.
            Return MyBase.Channel.GetSingleCommonHoliday(request)
        End Function
        
        ''' <summary>
        ''' Narrows the common-holiday lookup to one country and one date, but still returns a table
        ''' rather than a single row.
        ''' </summary>
        Public Function GetSingleCommonHoliday(ByVal v_CountryID As String, ByVal v_Date As Date) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.aaAAACommonHolidayCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetSingleCommonHolidayRequest = New CalteNia.RS_UtilitiesService.GetSingleCommonHolidayRequest()
            inValue.v_CountryID = v_CountryID
            inValue.v_Date = v_Date
            Dim retVal As CalteNia.RS_UtilitiesService.GetSingleCommonHolidayResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetSingleCommonHoliday(inValue)
            ' An empty table is passed back as received; the wrapper does not turn it into an
            ' error.
            Return retVal.GetSingleCommonHolidayResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of AddCommonHoliday.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCommonHoliday(ByVal request As CalteNia.RS_UtilitiesService.AddCommonHolidayRequest) As CalteNia.RS_UtilitiesService.AddCommonHolidayResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.AddCommonHoliday
            ' Forwards the request.
            Return MyBase.Channel.AddCommonHoliday(request)
        End Function
        
        ''' <summary>
        ''' Adds one holiday from its country, date and description. Nothing is checked locally for
        ''' duplicates; any rejection comes from the service as an exception.
        ''' </summary>
        Public Sub AddCommonHoliday(ByVal v_CountryID As String, ByVal v_HolidayDate As Date, ByVal v_Description As String)
            Dim inValue As CalteNia.RS_UtilitiesService.AddCommonHolidayRequest = New CalteNia.RS_UtilitiesService.AddCommonHolidayRequest()
            inValue.v_CountryID = v_CountryID
            inValue.v_HolidayDate = v_HolidayDate
            inValue.v_Description = v_Description
            ' The response is discarded.
            CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).AddCommonHoliday(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.UpdateCommonHolidayCalsavo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_UpdateCommonHolidayCalsavo(ByVal request As CalteNia.RS_UtilitiesService.UpdateCommonHolidayCalsavoRequest) As CalteNia.RS_UtilitiesService.UpdateCommonHolidayCalsavoResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.UpdateCommonHolidayCalsavo
            ' Pass-through.
            Return MyBase.Channel.UpdateCommonHolidayCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Bulk alternative to AddCommonHoliday and DeleteCommonHoliday: the whole typed table is
        ''' sent in one call.
        ''' </summary>
        Public Sub UpdateCommonHolidayCalsavo(ByVal v_DT As CalteNia.RS_UtilitiesService.dsCommonCalsavo.aaAAACommonHolidayCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdateCommonHolidayCalsavoRequest = New CalteNia.RS_UtilitiesService.UpdateCommonHolidayCalsavoRequest()
            inValue.v_DT = v_DT
            ' No result is returned.
            CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).UpdateCommonHolidayCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation of DeleteCommonHoliday.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteCommonHoliday(ByVal request As CalteNia.RS_UtilitiesService.DeleteCommonHolidayRequest) As CalteNia.RS_UtilitiesService.DeleteCommonHolidayResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.DeleteCommonHoliday
            ' Forwards the request.
            Return MyBase.Channel.DeleteCommonHoliday(request)
        End Function
        
        ''' <summary>
        ''' Identifies the holiday by country and date, the same pair that GetSingleCommonHoliday
        ''' uses.
        ''' </summary>
        Public Sub DeleteCommonHoliday(ByVal v_CountryID As String, ByVal v_HolidayDate As Date)
            Dim inValue As CalteNia.RS_UtilitiesService.DeleteCommonHolidayRequest = New CalteNia.RS_UtilitiesService.DeleteCommonHolidayRequest()
            inValue.v_CountryID = v_CountryID
            inValue.v_HolidayDate = v_HolidayDate
            ' The response is discarded.
            CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).DeleteCommonHoliday(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation of GetHoliday.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHoliday(ByVal request As CalteNia.RS_UtilitiesService.GetHolidayRequest) As CalteNia.RS_UtilitiesService.GetHolidayResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetHoliday
            ' Pass-through.
            Return MyBase.Channel.GetHoliday(request)
        End Function
        
        ''' <summary>
        ''' Public holidays are keyed by country and state, and this lookup adds an Integer year.
        ''' </summary>
        Public Function GetHoliday(ByVal v_CountryID As String, ByVal v_StateID As String, ByVal v_Year As Integer) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.aaAAAHolidayCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetHolidayRequest = New CalteNia.RS_UtilitiesService.GetHolidayRequest()
            inValue.v_CountryID = v_CountryID
            inValue.v_StateID = v_StateID
            inValue.v_Year = v_Year
            Dim retVal As CalteNia.RS_UtilitiesService.GetHolidayResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetHoliday(inValue)
            ' Returns aaAAAHolidayCalsavoDataTable, the type that UpdatePublicHolidayCalsavo
            ' accepts.
            Return retVal.GetHolidayResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of GetSingleHoliday.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSingleHoliday(ByVal request As CalteNia.RS_UtilitiesService.GetSingleHolidayRequest) As CalteNia.RS_UtilitiesService.GetSingleHolidayResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetSingleHoliday
            ' Forwards the request.
            Return MyBase.Channel.GetSingleHoliday(request)
        End Function
        
        ''' <summary>
        ''' Swaps the year for an exact date but keeps the country and state key, and returns the
        ''' same table type as GetHoliday.
        ''' </summary>
        Public Function GetSingleHoliday(ByVal v_CountryID As String, ByVal v_StateID As String, ByVal v_Date As Date) As CalteNia.RS_UtilitiesService.dsCommonCalsavo.aaAAAHolidayCalsavoDataTable
            Dim inValue As CalteNia.RS_UtilitiesService.GetSingleHolidayRequest = New CalteNia.RS_UtilitiesService.GetSingleHolidayRequest()
            inValue.v_CountryID = v_CountryID
            inValue.v_StateID = v_StateID
            inValue.v_Date = v_Date
            Dim retVal As CalteNia.RS_UtilitiesService.GetSingleHolidayResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetSingleHoliday(inValue)
            ' Returns the table as received.
            Return retVal.GetSingleHolidayResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of AddPublicHoliday.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddPublicHoliday(ByVal request As CalteNia.RS_UtilitiesService.AddPublicHolidayRequest) As CalteNia.RS_UtilitiesService.AddPublicHolidayResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.AddPublicHoliday
            ' Pass-through.
            Return MyBase.Channel.AddPublicHoliday(request)
        End Function
        
        ''' <summary>
        ''' Adds one public holiday. Besides country, date and description it needs a state ID,
        ''' which AddCommonHoliday does not.
        ''' </summary>
        Public Sub AddPublicHoliday(ByVal v_CountryID As String, ByVal v_StateID As String, ByVal v_HolidayDate As Date, ByVal v_Description As String)
            Dim inValue As CalteNia.RS_UtilitiesService.AddPublicHolidayRequest = New CalteNia.RS_UtilitiesService.AddPublicHolidayRequest()
            inValue.v_CountryID = v_CountryID
            inValue.v_StateID = v_StateID
            inValue.v_HolidayDate = v_HolidayDate
            inValue.v_Description = v_Description
            ' The response is discarded.
            CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).AddPublicHoliday(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.UpdatePublicHolidayCalsavo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_UpdatePublicHolidayCalsavo(ByVal request As CalteNia.RS_UtilitiesService.UpdatePublicHolidayCalsavoRequest) As CalteNia.RS_UtilitiesService.UpdatePublicHolidayCalsavoResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.UpdatePublicHolidayCalsavo
            ' Forwards the request.
            Return MyBase.Channel.UpdatePublicHolidayCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole public-holiday table, such as one filled by GetHoliday and then edited.
        ''' </summary>
        Public Sub UpdatePublicHolidayCalsavo(ByVal v_DT As CalteNia.RS_UtilitiesService.dsCommonCalsavo.aaAAAHolidayCalsavoDataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.UpdatePublicHolidayCalsavoRequest = New CalteNia.RS_UtilitiesService.UpdatePublicHolidayCalsavoRequest()
            inValue.v_DT = v_DT
            ' No result is returned.
            CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).UpdatePublicHolidayCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation of DeletePublicHoliday.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeletePublicHoliday(ByVal request As CalteNia.RS_UtilitiesService.DeletePublicHolidayRequest) As CalteNia.RS_UtilitiesService.DeletePublicHolidayResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.DeletePublicHoliday
            ' Pass-through.
            Return MyBase.Channel.DeletePublicHoliday(request)
        End Function
        
        ''' <summary>
        ''' Identifies the holiday by country, state and date. All three must match the record the
        ''' service holds.
        ''' </summary>
        Public Sub DeletePublicHoliday(ByVal v_CountryID As String, ByVal v_StateID As String, ByVal v_HolidayDate As Date)
            Dim inValue As CalteNia.RS_UtilitiesService.DeletePublicHolidayRequest = New CalteNia.RS_UtilitiesService.DeletePublicHolidayRequest()
            inValue.v_CountryID = v_CountryID
            inValue.v_StateID = v_StateID
            inValue.v_HolidayDate = v_HolidayDate
            ' The response is discarded.
            CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).DeletePublicHoliday(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.CreateDataTableByTableName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_CreateDataTableByTableName(ByVal request As CalteNia.RS_UtilitiesService.CreateDataTableByTableNameRequest) As CalteNia.RS_UtilitiesService.CreateDataTableByTableNameResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.CreateDataTableByTableName
            ' Forwards the request.
            Return MyBase.Channel.CreateDataTableByTableName(request)
        End Function
        
        ''' <summary>
        ''' Asks the service for a DataTable for the given table name and returns it untyped. The
        ''' caller can fill it and hand it to InsertByDataTable.
        ''' </summary>
        Public Function CreateDataTableByTableName(ByVal tableName As String) As System.Data.DataTable
            Dim inValue As CalteNia.RS_UtilitiesService.CreateDataTableByTableNameRequest = New CalteNia.RS_UtilitiesService.CreateDataTableByTableNameRequest()
            inValue.tableName = tableName
            Dim retVal As CalteNia.RS_UtilitiesService.CreateDataTableByTableNameResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).CreateDataTableByTableName(inValue)
            ' Returns the table from the response.
            Return retVal.CreateDataTableByTableNameResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation of InsertByDataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertByDataTable(ByVal request As CalteNia.RS_UtilitiesService.InsertByDataTableRequest) As CalteNia.RS_UtilitiesService.InsertByDataTableResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.InsertByDataTable
            ' Pass-through.
            Return MyBase.Channel.InsertByDataTable(request)
        End Function
        
        ''' <summary>
        ''' Sends a table name together with an untyped DataTable of rows. Matching the columns to
        ''' the target table is left to the service.
        ''' </summary>
        Public Sub InsertByDataTable(ByVal TableName As String, ByVal data As System.Data.DataTable)
            Dim inValue As CalteNia.RS_UtilitiesService.InsertByDataTableRequest = New CalteNia.RS_UtilitiesService.InsertByDataTableRequest()
            inValue.TableName = TableName
            inValue.data = data
            ' The response is discarded; an insert failure arrives only as an exception.
            CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).InsertByDataTable(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation of GetDefBankAccNo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDefBankAccNo(ByVal request As CalteNia.RS_UtilitiesService.GetDefBankAccNoRequest) As CalteNia.RS_UtilitiesService.GetDefBankAccNoResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetDefBankAccNo
            ' Forwards the request.
            Return MyBase.Channel.GetDefBankAccNo(request)
        End Function
        
        ''' <summary>
        ''' Sends an account code and a type string and returns a single string from the service.
        ''' </summary>
        Public Function GetDefBankAccNo(ByVal v_sAccountCode As String, ByVal v_sType As String) As String
            Dim inValue As CalteNia.RS_UtilitiesService.GetDefBankAccNoRequest = New CalteNia.RS_UtilitiesService.GetDefBankAccNoRequest()
            inValue.v_sAccountCode = v_sAccountCode
            inValue.v_sType = v_sType
            Dim retVal As CalteNia.RS_UtilitiesService.GetDefBankAccNoResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetDefBankAccNo(inValue)
            ' Returns the string exactly as received.
            Return retVal.GetDefBankAccNoResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.GetFundCompanyID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetFundCompanyID(ByVal request As CalteNia.RS_UtilitiesService.GetFundCompanyIDRequest) As CalteNia.RS_UtilitiesService.GetFundCompanyIDResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetFundCompanyID
            ' Pass-through.
            Return MyBase.Channel.GetFundCompanyID(request)
        End Function
        
        ''' <summary>
        ''' Maps a fund code to a company ID string by a remote call each time; no result is cached.
        ''' </summary>
        Public Function GetFundCompanyID(ByVal v_sFundCode As String) As String
            Dim inValue As CalteNia.RS_UtilitiesService.GetFundCompanyIDRequest = New CalteNia.RS_UtilitiesService.GetFundCompanyIDRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As CalteNia.RS_UtilitiesService.GetFundCompanyIDResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetFundCompanyID(inValue)
            ' Returns the ID from the response.
            Return retVal.GetFundCompanyIDResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation of IUtilitiesService.GetAccountCompanyID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilitiesService_IUtilitiesService_GetAccountCompanyID(ByVal request As CalteNia.RS_UtilitiesService.GetAccountCompanyIDRequest) As CalteNia.RS_UtilitiesService.GetAccountCompanyIDResponse Implements CalteNia.RS_UtilitiesService.IUtilitiesService.GetAccountCompanyID
            ' Forwards the request.
            Return MyBase.Channel.GetAccountCompanyID(request)
        End Function
        
        ''' <summary>
        ''' Works like GetFundCompanyID but starts from an account code, and calls a separate remote
        ''' operation.
        ''' </summary>
        Public Function GetAccountCompanyID(ByVal v_sAccountCode As String) As String
            Dim inValue As CalteNia.RS_UtilitiesService.GetAccountCompanyIDRequest = New CalteNia.RS_UtilitiesService.GetAccountCompanyIDRequest()
            inValue.v_sAccountCode = v_sAccountCode
            Dim retVal As CalteNia.RS_UtilitiesService.GetAccountCompanyIDResponse = CType(Me,CalteNia.RS_UtilitiesService.IUtilitiesService).GetAccountCompanyID(inValue)
            ' Returns the ID string from the response.
            Return retVal.GetAccountCompanyIDResult
        End Function
    End Class
End Namespace
