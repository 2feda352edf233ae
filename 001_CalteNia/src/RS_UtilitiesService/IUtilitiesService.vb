' Declares, as a Windows Communication Foundation service contract, the operations of a remote
' service. Each function is one request-reply operation that a channel or proxy turns into a SOAP
' message. Most operations take one request object and return one response object; the few with
' plain parameters, or none, send them wrapped in an element named after the operation. Every
' operation pairs an Action with a ReplyAction, declares the same ServiceFault detail type for
' errors, and uses XmlSerializer rather than the data contract serializer for bodies and faults.
' The server dispatches on these strings, so renaming an operation, a parameter or an attribute
' value changes what the other side must accept.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace RS_UtilitiesService
    
    ''' <summary>
    ''' ConfigurationName is the key the endpoint configuration uses to find this contract, so an
    ''' endpoint entry's contract value must equal it; renaming the interface or namespace does not
    ''' change this string. No Namespace is set on the contract attribute, so the default contract
    ''' namespace applies, and it is the prefix shared by every Action string below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_UtilitiesService.IUtilitiesService")>  _
    Public Interface IUtilitiesService
        
        ''' <summary>
        ''' The server dispatches on Action and the reply must carry ReplyAction, so both must match
        ''' the service exactly. The fault Name and Namespace must also match for the detail to be
        ''' read back as ServiceFault; any other fault reaches the caller as a plain FaultException.
        ''' SupportFaults:=true makes XmlSerializer, not the data contract serializer, read that
        ''' fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetLookUpData", ReplyAction:="http://tempuri.org/IUtilitiesService/GetLookUpDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetLookUpDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLookUpData(ByVal request As GetLookUpDataRequest) As GetLookUpDataResponse
        
        ''' <summary>
        ''' Like the other operations that take a request object, what travels on the wire is shaped
        ''' by GetALLColDTRequest and GetALLColDTResponse rather than by this signature, so a change
        ''' to the data sent belongs in those types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetALLColDT", ReplyAction:="http://tempuri.org/IUtilitiesService/GetALLColDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetALLColDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetALLColDT(ByVal request As GetALLColDTRequest) As GetALLColDTResponse
        
        ''' <summary>
        ''' Declared as a Function rather than a Sub, so the caller waits for and receives
        ''' DeleteTableRowResponse. A failure the server raises as ServiceFault surfaces here as a
        ''' thrown exception, not as a value inside the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/DeleteTableRow", ReplyAction:="http://tempuri.org/IUtilitiesService/DeleteTableRowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/DeleteTableRowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteTableRow(ByVal request As DeleteTableRowRequest) As DeleteTableRowResponse
        
        ''' <summary>
        ''' Has its own Action and message types, separate from GetClosingDateHst, so the server
        ''' dispatches the two independently and either one can change its wire shape without
        ''' touching the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetClosingDateHstInString", ReplyAction:="http://tempuri.org/IUtilitiesService/GetClosingDateHstInStringResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetClosingDateHstInStringServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClosingDateHstInString(ByVal request As GetClosingDateHstInStringRequest) As GetClosingDateHstInStringResponse
        
        ''' <summary>
        ''' Each fault Action is the operation's own Action followed by the fault name and the word
        ''' Fault. An operation added here by hand needs all three strings built exactly as the
        ''' service builds them, or its replies and faults will not be recognised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GlobalData", ReplyAction:="http://tempuri.org/IUtilitiesService/GlobalDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GlobalDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GlobalData(ByVal request As GlobalDataRequest) As GlobalDataResponse
        
        ''' <summary>
        ''' The fault detail namespace is a data contract namespace on the server side, distinct
        ''' from the contract namespace in the Action strings, and both must stay exactly as the
        ''' server publishes them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetGlobalCalsavo", ReplyAction:="http://tempuri.org/IUtilitiesService/GetGlobalCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetGlobalCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGlobalCalsavo(ByVal request As GetGlobalCalsavoRequest) As GetGlobalCalsavoResponse
        
        ''' <summary>
        ''' Results come back only through GetGlobalCustomColumnResponse. XmlSerializer skips reply
        ''' elements that this type does not declare rather than failing, so extra values sent by
        ''' the server are silently dropped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetGlobalCustomColumn", ReplyAction:="http://tempuri.org/IUtilitiesService/GetGlobalCustomColumnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetGlobalCustomColumnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGlobalCustomColumn(ByVal request As GetGlobalCustomColumnRequest) As GetGlobalCustomColumnResponse
        
        ''' <summary>
        ''' XmlSerializer needs the request and response types to be public and to have public
        ''' parameterless constructors. A change to either type that breaks this compiles, but fails
        ''' at run time when the serializers are built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetGlobalSequenceView", ReplyAction:="http://tempuri.org/IUtilitiesService/GetGlobalSequenceViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetGlobalSequenceViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGlobalSequenceView(ByVal request As GetGlobalSequenceViewRequest) As GetGlobalSequenceViewResponse
        
        ''' <summary>
        ''' An update is still request-reply here, so a failed update reaches the caller as a
        ''' ServiceFault exception rather than going unnoticed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/UpdateGlobalCalsavo", ReplyAction:="http://tempuri.org/IUtilitiesService/UpdateGlobalCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/UpdateGlobalCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGlobalCalsavo(ByVal request As UpdateGlobalCalsavoRequest) As UpdateGlobalCalsavoResponse
        
        ''' <summary>
        ''' Unlike most operations here, this one takes no request object. The request body is
        ''' therefore a wrapper element named after the method, so renaming g_dGSTRate changes what
        ''' goes on the wire, not just the client code. G_dtSysNow, GetGlobalCloseDate and
        ''' UseFendarenServerAuthentication follow the same rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/g_dGSTRate", ReplyAction:="http://tempuri.org/IUtilitiesService/g_dGSTRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/g_dGSTRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function g_dGSTRate(ByVal v_sTaxCode As String, ByVal v_dtDate As Date) As Double
        
        ''' <summary>
        ''' The fixed GST amount of a tax code on a date, beside the rate of g_dGSTRate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/g_dGSTFixAmt", ReplyAction:="http://tempuri.org/IUtilitiesService/g_dGSTFixAmtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/g_dGSTFixAmtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function g_dGSTFixAmt(ByVal v_sTaxCode As String, ByVal v_dtDate As Date) As Double
        
        ''' <summary>
        ''' With plain parameters, the request wrapper holds one child element named v_iRange, so
        ''' renaming the parameter changes the message even if the method name stays. The value
        ''' travels as xs:int, limiting it to the Int32 range, and the Date comes back as
        ''' xs:dateTime.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetBizDate", ReplyAction:="http://tempuri.org/IUtilitiesService/GetBizDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetBizDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBizDate(ByVal v_iRange As Integer) As Date
        
        ''' <summary>
        ''' Takes a request object, unlike GetBizDate just above, so its inputs and results travel
        ''' inside GetWorkDayRequest and GetWorkDayResponse rather than as named parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetWorkDay", ReplyAction:="http://tempuri.org/IUtilitiesService/GetWorkDayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetWorkDayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetWorkDay(ByVal request As GetWorkDayRequest) As GetWorkDayResponse
        
        ''' <summary>
        ''' An element missing from the reply deserializes to the member's default value (Nothing
        ''' for reference types) rather than raising an error, so callers cannot tell an absent
        ''' value from an empty one by the type alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetDesc", ReplyAction:="http://tempuri.org/IUtilitiesService/GetDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetDescServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDesc(ByVal request As GetDescRequest) As GetDescResponse
        
        ''' <summary>
        ''' A ServiceFault from this call arrives as FaultException(Of ServiceFault). FaultException
        ''' derives from CommunicationException, so a handler for the fault type must come before a
        ''' general CommunicationException handler, or the detail is never read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/RunSQL", ReplyAction:="http://tempuri.org/IUtilitiesService/RunSQLResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/RunSQLServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RunSQL(ByVal request As RunSQLRequest) As RunSQLResponse
        
        ''' <summary>
        ''' The returned Date is written by the server. With XmlSerializer, the value's Kind decides
        ''' whether an offset is written, so a server local time that carries an offset is read back
        ''' converted into the caller's local time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/G_dtSysNow", ReplyAction:="http://tempuri.org/IUtilitiesService/G_dtSysNowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/G_dtSysNowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function G_dtSysNow() As Date
        
        ''' <summary>
        ''' The reply is subject to the binding's received-message size limit. An oversized
        ''' GetCompanySettingResponse fails as a communication error, not as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetCompanySetting", ReplyAction:="http://tempuri.org/IUtilitiesService/GetCompanySettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetCompanySettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompanySetting(ByVal request As GetCompanySettingRequest) As GetCompanySettingResponse
        
        ''' <summary>
        ''' The contract sets no SessionMode, so the default of Allowed applies. Successive calls
        ''' are tied together only if the binding itself provides a session; otherwise each call
        ''' stands alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/FendarenRunningNo", ReplyAction:="http://tempuri.org/IUtilitiesService/FendarenRunningNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/FendarenRunningNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FendarenRunningNo(ByVal request As FendarenRunningNoRequest) As FendarenRunningNoResponse
        
        ''' <summary>
        ''' Uses the same fault name and detail type as every other operation here, so one catch
        ''' handler for FaultException(Of ServiceFault) covers faults from this and all the other
        ''' calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetClosingDateHst", ReplyAction:="http://tempuri.org/IUtilitiesService/GetClosingDateHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetClosingDateHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClosingDateHst(ByVal request As GetClosingDateHstRequest) As GetClosingDateHstResponse
        
        ''' <summary>
        ''' The method name is repeated inside its Action, ReplyAction and fault Action. The
        ''' spelling must be kept identical in all of them and on the server; changing any one alone
        ''' stops the server from dispatching the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetProcessSequecebyRootScript", ReplyAction:="http://tempuri.org/IUtilitiesService/GetProcessSequecebyRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetProcessSequecebyRootScriptServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProcessSequecebyRootScript(ByVal request As GetProcessSequecebyRootScriptRequest) As GetProcessSequecebyRootScriptResponse
        
        ''' <summary>
        ''' Each of the three root-script operations has its own request type, so one operation's
        ''' request cannot be passed to another even where their members look alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetNonSelectedScriptByRootScript", ReplyAction:="http://tempuri.org/IUtilitiesService/GetNonSelectedScriptByRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetNonSelectedScriptByRootScriptServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNonSelectedScriptByRootScript(ByVal request As GetNonSelectedScriptByRootScriptRequest) As GetNonSelectedScriptByRootScriptResponse
        
        ''' <summary>
        ''' Its Action differs from that of GetProcessSequecebyRootScript only by the added word,
        ''' and that string is all the server uses to tell the two operations apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetAllProcessSequecebyRootScript", ReplyAction:="http://tempuri.org/IUtilitiesService/GetAllProcessSequecebyRootScriptResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetAllProcessSequecebyRootScriptServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllProcessSequecebyRootScript(ByVal request As GetAllProcessSequecebyRootScriptRequest) As GetAllProcessSequecebyRootScriptResponse
        
        ''' <summary>
        ''' If the reply arrives after the binding's send timeout, the caller gets a
        ''' TimeoutException even though the server may already have finished the update, so a retry
        ''' can apply it twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/UpdateProcessSequenceCalsavo", ReplyAction:="http://tempuri.org/IUtilitiesService/UpdateProcessSequenceCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/UpdateProcessSequenceCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateProcessSequenceCalsavo(ByVal request As UpdateProcessSequenceCalsavoRequest) As UpdateProcessSequenceCalsavoResponse
        
        ''' <summary>
        ''' No inputs, and the answer is a single xs:boolean in the reply; on read, XmlSerializer
        ''' accepts true, false, 1 or 0 for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/UseFendarenServerAuthentication", ReplyAction:="http://tempuri.org/IUtilitiesService/UseFendarenServerAuthenticationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/UseFendarenServerAuthenticationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UseFendarenServerAuthentication() As Boolean
        
        ''' <summary>
        ''' Unlike the other request-object operations, its parameter type is not named after the
        ''' operation, so the body of this message is set entirely by RemoteFileInfo1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/UploadFile", ReplyAction:="http://tempuri.org/IUtilitiesService/UploadFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/UploadFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadFile(ByVal request As RemoteFileInfo1) As UploadFileResponse
        
        ''' <summary>
        ''' The reply is bounded by the binding's received-message size and reader quotas. A
        ''' DownloadFileResponse larger than those limits fails as a communication error before any
        ''' ServiceFault could be read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/DownloadFile", ReplyAction:="http://tempuri.org/IUtilitiesService/DownloadFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/DownloadFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadFile(ByVal request As DownloadFileRequest) As DownloadFileResponse
        
        ''' <summary>
        ''' v_dtDate travels as xs:dateTime. A Local or Utc value is written with an offset or a Z,
        ''' while an Unspecified value is written without one and is read by the server as such, so
        ''' the Kind of the argument affects what date the server sees.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetLastMthCloseDate", ReplyAction:="http://tempuri.org/IUtilitiesService/GetLastMthCloseDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetLastMthCloseDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLastMthCloseDate(ByVal v_dtDate As Date) As Date
        
        ''' <summary>
        ''' Takes a request object while GetLastMthCloseDate above takes a plain Date, so the two
        ''' are called differently even though both return their result inside a reply message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetPrevClosingDateHst", ReplyAction:="http://tempuri.org/IUtilitiesService/GetPrevClosingDateHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetPrevClosingDateHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPrevClosingDateHst(ByVal request As GetPrevClosingDateHstRequest) As GetPrevClosingDateHstResponse
        
        ''' <summary>
        ''' With no parameters, the request body is only the empty wrapper element, and the whole
        ''' answer is the single Date in the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetGlobalCloseDate", ReplyAction:="http://tempuri.org/IUtilitiesService/GetGlobalCloseDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetGlobalCloseDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGlobalCloseDate() As Date
        
        ''' <summary>
        ''' A Sub without IsOneWay is still request-reply: the caller blocks until an empty reply
        ''' comes back, and a ServiceFault still reaches it as an exception. The two arguments go as
        ''' wrapped elements named v_dtCloseDate and v_iSeq, in that order, and the method name must
        ''' match the spelling inside its Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/UpdateEOMGloablData", ReplyAction:="http://tempuri.org/IUtilitiesService/UpdateEOMGloablDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/UpdateEOMGloablDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub UpdateEOMGloablData(ByVal v_dtCloseDate As Date, ByVal v_iSeq As Integer)
        
        ''' <summary>
        ''' Has the same shape as GetWorkDay, one request object in and one response out, but its
        ''' own Action, so the two cannot be swapped on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetWeekDay", ReplyAction:="http://tempuri.org/IUtilitiesService/GetWeekDayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetWeekDayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetWeekDay(ByVal request As GetWeekDayRequest) As GetWeekDayResponse
        
        ''' <summary>
        ''' A server error not raised as ServiceFault arrives as a general FaultException. Unless
        ''' the service is set to include exception details in faults, that exception carries no
        ''' server detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetEPFTrnCode", ReplyAction:="http://tempuri.org/IUtilitiesService/GetEPFTrnCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetEPFTrnCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEPFTrnCode(ByVal request As GetEPFTrnCodeRequest) As GetEPFTrnCodeResponse
        
        ''' <summary>
        ''' Action matching is an exact, case-sensitive string comparison, and the Action repeats
        ''' this name's lower-case segment exactly, so the casing of the name cannot be normalised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetCompanysdfbyCompanyID", ReplyAction:="http://tempuri.org/IUtilitiesService/GetCompanysdfbyCompanyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetCompanysdfbyCompanyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompanysdfbyCompanyID(ByVal request As GetCompanysdfbyCompanyIDRequest) As GetCompanysdfbyCompanyIDResponse
        
        ''' <summary>
        ''' Differs from UpdateGlobalCalsavo only in its message types and Action strings, and the
        ''' server routes each of the two on its own string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/UpdatecompanyCalsavo", ReplyAction:="http://tempuri.org/IUtilitiesService/UpdatecompanyCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/UpdatecompanyCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatecompanyCalsavo(ByVal request As UpdatecompanyCalsavoRequest) As UpdatecompanyCalsavoResponse
        
        ''' <summary>
        ''' The holiday operations from here to DeletePublicHoliday each take their own request
        ''' type, so changing one type alters the message of that operation only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetCommonHoliday", ReplyAction:="http://tempuri.org/IUtilitiesService/GetCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetCommonHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommonHoliday(ByVal request As GetCommonHolidayRequest) As GetCommonHolidayResponse
        
        ''' <summary>
        ''' The reply is read only into GetSingleCommonHolidayResponse, whose declared members
        ''' decide which returned elements are kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetSingleCommonHoliday", ReplyAction:="http://tempuri.org/IUtilitiesService/GetSingleCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetSingleCommonHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSingleCommonHoliday(ByVal request As GetSingleCommonHolidayRequest) As GetSingleCommonHolidayResponse
        
        ''' <summary>
        ''' If the server rejects the entry with a ServiceFault, the caller gets an exception and no
        ''' AddCommonHolidayResponse at all, so code after the call runs only on success.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/AddCommonHoliday", ReplyAction:="http://tempuri.org/IUtilitiesService/AddCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/AddCommonHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCommonHoliday(ByVal request As AddCommonHolidayRequest) As AddCommonHolidayResponse
        
        ''' <summary>
        ''' Request-reply, so the caller finds out whether the change was applied only once the
        ''' reply or fault arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/UpdateCommonHolidayCalsavo", ReplyAction:="http://tempuri.org/IUtilitiesService/UpdateCommonHolidayCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/UpdateCommonHolidayCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCommonHolidayCalsavo(ByVal request As UpdateCommonHolidayCalsavoRequest) As UpdateCommonHolidayCalsavoResponse
        
        ''' <summary>
        ''' Returns a DeleteCommonHolidayResponse rather than nothing, so completion is confirmed by
        ''' the reply message, not merely by the request having been sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/DeleteCommonHoliday", ReplyAction:="http://tempuri.org/IUtilitiesService/DeleteCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/DeleteCommonHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteCommonHoliday(ByVal request As DeleteCommonHolidayRequest) As DeleteCommonHolidayResponse
        
        ''' <summary>
        ''' The GetHoliday operations mirror the common-holiday operations above in shape, but they
        ''' use separate Actions and types, so the server handles each set independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetHoliday", ReplyAction:="http://tempuri.org/IUtilitiesService/GetHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoliday(ByVal request As GetHolidayRequest) As GetHolidayResponse
        
        ''' <summary>
        ''' As with GetSingleCommonHoliday, an element missing from the reply leaves the matching
        ''' member at its default value instead of failing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetSingleHoliday", ReplyAction:="http://tempuri.org/IUtilitiesService/GetSingleHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetSingleHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSingleHoliday(ByVal request As GetSingleHolidayRequest) As GetSingleHolidayResponse
        
        ''' <summary>
        ''' Shares its fault handling with every other operation: a ServiceFault raised while adding
        ''' the holiday surfaces as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/AddPublicHoliday", ReplyAction:="http://tempuri.org/IUtilitiesService/AddPublicHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/AddPublicHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddPublicHoliday(ByVal request As AddPublicHolidayRequest) As AddPublicHolidayResponse
        
        ''' <summary>
        ''' Has its own Action, separate from UpdateCommonHolidayCalsavo, so an update sent here is
        ''' never dispatched to the common-holiday handler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/UpdatePublicHolidayCalsavo", ReplyAction:="http://tempuri.org/IUtilitiesService/UpdatePublicHolidayCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/UpdatePublicHolidayCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePublicHolidayCalsavo(ByVal request As UpdatePublicHolidayCalsavoRequest) As UpdatePublicHolidayCalsavoResponse
        
        ''' <summary>
        ''' Last of the public-holiday set; as with the others, a timeout leaves the caller unsure
        ''' whether the server finished the delete.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/DeletePublicHoliday", ReplyAction:="http://tempuri.org/IUtilitiesService/DeletePublicHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/DeletePublicHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeletePublicHoliday(ByVal request As DeletePublicHolidayRequest) As DeletePublicHolidayResponse
        
        ''' <summary>
        ''' Whatever tabular data the response holds must be serializable by XmlSerializer through
        ''' CreateDataTableByTableNameResponse; members that XmlSerializer cannot handle fail at run
        ''' time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/CreateDataTableByTableName", ReplyAction:="http://tempuri.org/IUtilitiesService/CreateDataTableByTableNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/CreateDataTableByTableNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateDataTableByTableName(ByVal request As CreateDataTableByTableNameRequest) As CreateDataTableByTableNameResponse
        
        ''' <summary>
        ''' The request is serialized in full before it is sent, so a large InsertByDataTableRequest
        ''' is bounded by the server binding's receive limit and can fail there as a communication
        ''' error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/InsertByDataTable", ReplyAction:="http://tempuri.org/IUtilitiesService/InsertByDataTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/InsertByDataTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertByDataTable(ByVal request As InsertByDataTableRequest) As InsertByDataTableResponse
        
        ''' <summary>
        ''' Like the other lookups, its result is read from the response object, and an element the
        ''' server omits comes back as the member's default value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetDefBankAccNo", ReplyAction:="http://tempuri.org/IUtilitiesService/GetDefBankAccNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetDefBankAccNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDefBankAccNo(ByVal request As GetDefBankAccNoRequest) As GetDefBankAccNoResponse
        
        ''' <summary>
        ''' GetFundCompanyID and GetAccountCompanyID below have parallel Action, fault and message
        ''' names, but each has a separate entry on the server and is dispatched on its own string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetFundCompanyID", ReplyAction:="http://tempuri.org/IUtilitiesService/GetFundCompanyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetFundCompanyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCompanyID(ByVal request As GetFundCompanyIDRequest) As GetFundCompanyIDResponse
        
        ''' <summary>
        ''' Ends the contract. Any operation added after it needs the same OperationContract,
        ''' FaultContract and XmlSerializerFormat attributes as the rest, or its faults and body
        ''' format will differ from every other call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilitiesService/GetAccountCompanyID", ReplyAction:="http://tempuri.org/IUtilitiesService/GetAccountCompanyIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilitiesService/GetAccountCompanyIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccountCompanyID(ByVal request As GetAccountCompanyIDRequest) As GetAccountCompanyIDResponse
        
    End Interface
    
End Namespace
