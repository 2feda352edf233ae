Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization

' Wrapped request/response messages of the RS_TransactionService operations, filled and read by the
' client wrappers beside them.
Namespace RS_TransactionService

    ''' <summary>
    ''' A wrapped contract: the members below travel inside one element named by WrapperName in the
    ''' shared namespace. The service matches the message by that element name, not by the class
    ''' name. Renaming the class changes nothing on the wire, but changing WrapperName or the
    ''' namespace breaks the match.
    ''' </summary>
    <MessageContract(WrapperName:="GetCrCnSummaryByValueDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCrCnSummaryByValueDateRequest
        ''' <summary>
        ''' Order fixes each member's place inside the wrapper, counting from 0, and members are
        ''' written in ascending Order. Swapping two Order values changes the layout the service
        ''' reads. As a Date value type this field can never be Nothing, so leaving it unset sends
        ''' Date.MinValue.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public v_dtStartDate As Date
        ''' <summary>
        ''' Forms a range with v_dtStartDate. Nothing here checks that it is not earlier than the
        ''' start date, so a reversed range is passed on exactly as given.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1)> Public v_dtEndDate As Date
        ''' <summary>
        ''' When the XmlSerializer writes this member, IsNullable makes a Nothing string go out as
        ''' an empty element marked xsi:nil instead of being left out. The receiver therefore sees
        ''' an explicit null. An empty string is written as an empty element without that mark, so
        ''' the two stay distinguishable.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2), XmlElement(IsNullable:=true)> Public v_sFundUniverse As String
        ''' <summary>
        ''' Gets the same null handling as v_sFundUniverse. Order 3 makes it the last element inside
        ''' the wrapper.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=3), XmlElement(IsNullable:=true)> Public v_sFundCode As String
    End Class

    ''' <summary>
    ''' The reply has a single body member, so the caller reads the whole result from that one
    ''' field. A Nothing table comes back as a nil element and leaves the field Nothing.
    ''' </summary>
    <MessageContract(WrapperName:="GetCrCnSummaryByValueDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCrCnSummaryByValueDateResponse
        ''' <summary>
        ''' A typed table from dsTransaction, so its column layout comes from that dataset
        ''' definition. Both ends need the same definition for the incoming rows to load into the
        ''' typed columns.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCrCnSummaryByValueDateResult As dsTransaction.pGetCrCnSumbyValueDateDataTable
    End Class

    ''' <summary>
    ''' Sends an untyped table and a message string; the reply is UploadCRCNToOPResponse, which
    ''' returns both a Boolean and the string.
    ''' </summary>
    <MessageContract(WrapperName:="UploadCRCNToOP", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UploadCRCNToOPRequest
        ''' <summary>
        ''' A plain DataTable writes its own schema with its rows, so any column layout can pass.
        ''' Serializing a DataTable whose TableName is empty raises an exception, so the caller has
        ''' to name the table before sending.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As System.Data.DataTable
        ''' <summary>
        ''' The same name appears in UploadCRCNToOPResponse, so the text goes out with the request
        ''' and the service's text comes back separately. This field is not updated by the call; the
        ''' caller reads the response copy.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public v_sMsg As String
    End Class

    ''' <summary>
    ''' Returns the outcome flag first (Order 0) and the message second (Order 1).
    ''' </summary>
    <MessageContract(WrapperName:="UploadCRCNToOPResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UploadCRCNToOPResponse
        ''' <summary>
        ''' A Boolean value type with no nullable form, so it is always present and defaults to
        ''' False. A False here cannot by itself tell a refused upload from a result the service
        ''' never set, so the returned v_sMsg is the place to look.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public UploadCRCNToOPResult As Boolean
        ''' <summary>
        ''' Carries back the message sent as v_sMsg in the request. It may come back Nothing,
        ''' written as a nil element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public v_sMsg As String
    End Class

    ''' <summary>
    ''' Takes a valuation date, then a fund code. The fund code may be sent as nil; the date cannot.
    ''' </summary>
    <MessageContract(WrapperName:="GetPerfFeeEqualisationData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPerfFeeEqualisationDataRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public v_dtValDate As Date
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public v_sFundCode As String
    End Class

    <MessageContract(WrapperName:="GetPerfFeeEqualisationDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetPerfFeeEqualisationDataResponse
        ''' <summary>
        ''' Rows come back in the pvPerfFeeEqualisationTrnDataTable layout, which differs from the
        ''' plain DataTable that SaveNProcessPerfFeeEqualRequest sends.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetPerfFeeEqualisationDataResult As dsTransaction.pvPerfFeeEqualisationTrnDataTable
    End Class

    ''' <summary>
    ''' Seven members in fixed order 0 to 6: two dates, two codes, then three Double values.
    ''' </summary>
    <MessageContract(WrapperName:="GenPerfFeeEqualisation", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GenPerfFeeEqualisationRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public v_dtValDate As Date
        ''' <summary>
        ''' A second date beside v_dtValDate. Both are value types, so each is sent even when unset,
        ''' as Date.MinValue.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1)> Public v_dtAccDate As Date
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2), XmlElement(IsNullable:=true)> Public v_sFundCode As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=3), XmlElement(IsNullable:=true)> Public v_sMasterID As String
        ''' <summary>
        ''' Doubles have no nullable form. An unset value goes out as 0.0, which the service cannot
        ''' tell apart from a deliberate zero override.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=4)> Public v_dOvrFundHWM As Double
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=5)> Public v_dOvrGrossPerfFeePrice As Double
        ''' <summary>
        ''' Last member (Order 6). Like the two values before it, it defaults to 0.0 when the caller
        ''' does not fill it.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=6)> Public v_dNAVPrice As Double
    End Class

    ''' <summary>
    ''' An empty reply: the wrapper element has no children, so the caller gets no data back. A
    ''' normal return only shows that no fault was raised.
    ''' </summary>
    <MessageContract(WrapperName:="GenPerfFeeEqualisationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GenPerfFeeEqualisationResponse
    End Class

    ''' <summary>
    ''' The table goes first (Order 0), then two dates and two codes. The date, fund code and master
    ''' ID fields have the same names as in GenPerfFeeEqualisationRequest.
    ''' </summary>
    <MessageContract(WrapperName:="SaveNProcessPerfFeeEqual", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class SaveNProcessPerfFeeEqualRequest
        ''' <summary>
        ''' An untyped table, so the same TableName requirement as for UploadCRCNToOPRequest applies
        ''' before sending.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As System.Data.DataTable
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1)> Public v_dtValDate As Date
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2)> Public v_dtAccDate As Date
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=3), XmlElement(IsNullable:=true)> Public v_sFundCode As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=4), XmlElement(IsNullable:=true)> Public v_sMasterID As String
    End Class

    ''' <summary>
    ''' Returns nothing but the empty wrapper, like GenPerfFeeEqualisationResponse.
    ''' </summary>
    <MessageContract(WrapperName:="SaveNProcessPerfFeeEqualResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class SaveNProcessPerfFeeEqualResponse
    End Class

    ''' <summary>
    ''' The table is the only argument, so every input for the call travels in its rows.
    ''' </summary>
    <MessageContract(WrapperName:="CancelPerfFeeEqualTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class CancelPerfFeeEqualTrnRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As System.Data.DataTable
    End Class

    ''' <summary>
    ''' An empty reply; success shows only as the absence of a fault.
    ''' </summary>
    <MessageContract(WrapperName:="CancelPerfFeeEqualTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class CancelPerfFeeEqualTrnResponse
    End Class

    ''' <summary>
    ''' A table of rows plus one reversal date, in that order.
    ''' </summary>
    <MessageContract(WrapperName:="RevPerfFeeEqualUploadedTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class RevPerfFeeEqualUploadedTrnRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As System.Data.DataTable
        ''' <summary>
        ''' Not nullable, so a forgotten date is sent as Date.MinValue rather than as a missing
        ''' value.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1)> Public v_dtRevDate As Date
    End Class

    ''' <summary>
    ''' An empty reply wrapper.
    ''' </summary>
    <MessageContract(WrapperName:="RevPerfFeeEqualUploadedTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class RevPerfFeeEqualUploadedTrnResponse
    End Class

    ''' <summary>
    ''' Its result type, pvUnitOrderDetailsDataTable, differs from the UnitOrderDataTable returned
    ''' by the other unit-order lookups, so the rows are not interchangeable.
    ''' </summary>
    <MessageContract(WrapperName:="GetUnitOrderByValueDateNFilterOutStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitOrderByValueDateNFilterOutStatusResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitOrderByValueDateNFilterOutStatusResult As dsTransaction.pvUnitOrderDetailsDataTable
    End Class

    <MessageContract(WrapperName:="GetUnitOrderFilterOutbyStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitOrderFilterOutbyStatusRequest
        ''' <summary>
        ''' A status string. A Nothing value is sent as nil, not as an empty string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sStatus As String
    End Class

    <MessageContract(WrapperName:="GetUnitOrderFilterOutbyStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitOrderFilterOutbyStatusResponse
        ''' <summary>
        ''' Returns the same UnitOrderDataTable type as GetUnitOrderbyOrderID and GetOrdersbyStatus,
        ''' so rows from all three share one column layout.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitOrderFilterOutbyStatusResult As dsTransaction.UnitOrderDataTable
    End Class

    <MessageContract(WrapperName:="GetUnitOrderbyOrderID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitOrderbyOrderIDRequest
        ''' <summary>
        ''' A single order ID, sent as a nullable string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sOrderID As String
    End Class

    <MessageContract(WrapperName:="GetUnitOrderbyOrderIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitOrderbyOrderIDResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitOrderbyOrderIDResult As dsTransaction.UnitOrderDataTable
    End Class

    <MessageContract(WrapperName:="GetUnitOrderforOrderScreenResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitOrderforOrderScreenResponse
        ''' <summary>
        ''' Result type pUnitOrderViewDataTable, a layout separate from UnitOrderDataTable.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitOrderforOrderScreenResult As dsTransaction.pUnitOrderViewDataTable
    End Class

    ''' <summary>
    ''' Takes the same UnitOrderDataTable type that the unit-order queries return, so a table read
    ''' from them can be sent back here.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateUnitOrder", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateUnitOrderRequest
        ''' <summary>
        ''' A DataTable writes itself as a diffgram, so each row's state and original values travel
        ''' with its current values. Rows that are unchanged, added, modified or deleted therefore
        ''' reach the service marked as such.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsTransaction.UnitOrderDataTable
    End Class

    ''' <summary>
    ''' An empty reply wrapper.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateUnitOrderResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateUnitOrderResponse
    End Class

    <MessageContract(WrapperName:="UpdateSwitchPadwrk", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateSwitchPadwrkRequest
        ''' <summary>
        ''' Uses the SwitchPadWrkDataTable layout, which several switch-pad queries below also
        ''' return.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsTransaction.SwitchPadWrkDataTable
    End Class

    <MessageContract(WrapperName:="UpdateSwitchPadwrkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateSwitchPadwrkResponse
    End Class

    <MessageContract(WrapperName:="UpdateUnitTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateUnitTrnRequest
        ''' <summary>
        ''' Uses the UnitTrnDataTable type, which is the type GetUnitTrnbyTrnID and several other
        ''' transaction queries return.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsTransaction.UnitTrnDataTable
    End Class

    <MessageContract(WrapperName:="UpdateUnitTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateUnitTrnResponse
    End Class

    <MessageContract(WrapperName:="UpdateTransferPad", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTransferPadRequest
        ''' <summary>
        ''' Uses the TransferPadDataTable type returned by the transfer-pad queries further down.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsTransaction.TransferPadDataTable
    End Class

    <MessageContract(WrapperName:="UpdateTransferPadResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTransferPadResponse
    End Class

    ''' <summary>
    ''' An empty reply wrapper with no result member.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateOrderSwitchTransferStatusbyIDArrayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateOrderSwitchTransferStatusbyIDArrayResponse
    End Class

    <MessageContract(WrapperName:="GetUnitTrnbyTrnID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitTrnbyTrnIDRequest
        ''' <summary>
        ''' A transaction ID string. A Nothing value goes out as a nil element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sTrnID As String
    End Class

    <MessageContract(WrapperName:="GetUnitTrnbyTrnIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitTrnbyTrnIDResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitTrnbyTrnIDResult As dsTransaction.UnitTrnDataTable
    End Class

    <MessageContract(WrapperName:="GetUnitTrnsByAccountCodeXReversal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitTrnsByAccountCodeXReversalRequest
        ''' <summary>
        ''' An account code string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAccount As String
    End Class

    <MessageContract(WrapperName:="GetUnitTrnsByAccountCodeXReversalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitTrnsByAccountCodeXReversalResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitTrnsByAccountCodeXReversalResult As dsTransaction.UnitTrnDataTable
    End Class

    <MessageContract(WrapperName:="GetUnitTrnReversalViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitTrnReversalViewResponse
        ''' <summary>
        ''' Returns UnitTrnReversalViewDataTable, a layout distinct from UnitTrnDataTable, so its
        ''' rows cannot go to UpdateUnitTrnRequest as they are.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitTrnReversalViewResult As dsTransaction.UnitTrnReversalViewDataTable
    End Class

    <MessageContract(WrapperName:="GetUnitTrnForEditingScreenResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitTrnForEditingScreenResponse
        ''' <summary>
        ''' Returns UnitTrnDataTable, the type UpdateUnitTrnRequest accepts.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitTrnForEditingScreenResult As dsTransaction.UnitTrnDataTable
    End Class

    <MessageContract(WrapperName:="GetDataByqFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDataByqFundCodeRequest
        ''' <summary>
        ''' Named v_sFund rather than v_sFundCode. The element name on the wire comes from the field
        ''' name, so renaming it would break the match with the service.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFund As String
    End Class

    <MessageContract(WrapperName:="GetDataByqFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDataByqFundCodeResponse
        ''' <summary>
        ''' Result type UnitTrnDataTable.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetDataByqFundCodeResult As dsTransaction.UnitTrnDataTable
    End Class

    <MessageContract(WrapperName:="GetTrnsByFundAccountAccDateXReversalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTrnsByFundAccountAccDateXReversalResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTrnsByFundAccountAccDateXReversalResult As dsTransaction.UnitTrnDataTable
    End Class

    <MessageContract(WrapperName:="GetUnsettleUnitTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnsettleUnitTrnResponse
        ''' <summary>
        ''' Returns UnsettleUnitTranDataTable, its own layout.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnsettleUnitTrnResult As dsTransaction.UnsettleUnitTranDataTable
    End Class

    <MessageContract(WrapperName:="GetOrdersbyStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetOrdersbyStatusRequest
        ''' <summary>
        ''' The same member name and type as in GetUnitOrderFilterOutbyStatusRequest, but it travels
        ''' inside a different wrapper element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sStatus As String
    End Class

    <MessageContract(WrapperName:="GetOrdersbyStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetOrdersbyStatusResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetOrdersbyStatusResult As dsTransaction.UnitOrderDataTable
    End Class

    <MessageContract(WrapperName:="GetOrdersbyAccFundAgentTradeDateStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetOrdersbyAccFundAgentTradeDateStatusResponse
        ''' <summary>
        ''' Returns the UnitOrderDataTable layout shared with the other order queries.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetOrdersbyAccFundAgentTradeDateStatusResult As dsTransaction.UnitOrderDataTable
    End Class

    <MessageContract(WrapperName:="GetSwitchpadbySwitchID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchpadbySwitchIDRequest
        ''' <summary>
        ''' A switch ID string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sSwitchID As String
    End Class

    <MessageContract(WrapperName:="GetSwitchpadbySwitchIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchpadbySwitchIDResponse
        ''' <summary>
        ''' Returns SwitchPadWrkDataTable, the type UpdateSwitchPadwrkRequest accepts.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSwitchpadbySwitchIDResult As dsTransaction.SwitchPadWrkDataTable
    End Class

    <MessageContract(WrapperName:="GetSwitchpadbyAccFundFromToAccdateStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchpadbyAccFundFromToAccdateStatusResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSwitchpadbyAccFundFromToAccdateStatusResult As dsTransaction.SwitchPadWrkDataTable
    End Class

    <MessageContract(WrapperName:="GetSwitchpadbyAccdateXinStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchpadbyAccdateXinStatusResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSwitchpadbyAccdateXinStatusResult As dsTransaction.SwitchPadWrkDataTable
    End Class

    <MessageContract(WrapperName:="GetSwitchpadviewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchpadviewResponse
        ''' <summary>
        ''' Returns SwitchPadWrkViewDataTable, which differs from SwitchPadWrkDataTable, so these
        ''' rows cannot be sent as they are to UpdateSwitchPadwrkRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSwitchpadviewResult As dsTransaction.SwitchPadWrkViewDataTable
    End Class

    <MessageContract(WrapperName:="GetSwitchpadviewwithStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchpadviewwithStatusResponse
        ''' <summary>
        ''' Same view table type as GetSwitchpadviewResponse.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSwitchpadviewwithStatusResult As dsTransaction.SwitchPadWrkViewDataTable
    End Class

    <MessageContract(WrapperName:="GetUnitPricesTrnbyFundValuedateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitPricesTrnbyFundValuedateResponse
        ''' <summary>
        ''' Returns UnitPricesTrnDataTable, the type UpdateUnitPricesRequest takes.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitPricesTrnbyFundValuedateResult As dsTransaction.UnitPricesTrnDataTable
    End Class

    <MessageContract(WrapperName:="GetFundPriceViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundPriceViewResponse
        ''' <summary>
        ''' Returns the sp_GetFundPriceDataTable layout.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundPriceViewResult As dsTransaction.sp_GetFundPriceDataTable
    End Class

    <MessageContract(WrapperName:="GetUnitPricesbyFundValueDtRangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetUnitPricesbyFundValueDtRangeResponse
        ''' <summary>
        ''' Shares its result type with GetUnitPricesTrnbyFundValuedateResponse.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetUnitPricesbyFundValueDtRangeResult As dsTransaction.UnitPricesTrnDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentTransactionResponse
        ''' <summary>
        ''' Returns AgentTransbyCloseDateDataTable.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentTransactionResult As dsTransaction.AgentTransbyCloseDateDataTable
    End Class

    <MessageContract(WrapperName:="GetCurrentUnitsValueforRedemptionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCurrentUnitsValueforRedemptionResponse
        ''' <summary>
        ''' Returns sp_GetCurrentUnitnValueForRedeemptionDataTable.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCurrentUnitsValueforRedemptionResult As dsTransaction.sp_GetCurrentUnitnValueForRedeemptionDataTable
    End Class

    <MessageContract(WrapperName:="GetSwitchpadbyXStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchpadbyXStatusRequest
        ''' <summary>
        ''' Typed Object, not String. Its run-time type is written with the value, so the service
        ''' receives whatever type the caller put here. A type the serializer does not know cannot
        ''' be written.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sStatus As Object
    End Class

    <MessageContract(WrapperName:="GetSwitchpadbyXStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchpadbyXStatusResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSwitchpadbyXStatusResult As dsTransaction.SwitchPadWrkDataTable
    End Class

    <MessageContract(WrapperName:="GetSwitchpadbyStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchpadbyStatusRequest
        ''' <summary>
        ''' Typed Object, like v_sStatus in GetSwitchpadbyXStatusRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sStatus As Object
    End Class

    <MessageContract(WrapperName:="GetSwitchpadbyStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchpadbyStatusResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSwitchpadbyStatusResult As dsTransaction.SwitchPadWrkDataTable
    End Class

    <MessageContract(WrapperName:="GetSwitchpadby2AccDaten2StatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchpadby2AccDaten2StatusResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSwitchpadby2AccDaten2StatusResult As dsTransaction.SwitchPadWrkDataTable
    End Class

    <MessageContract(WrapperName:="GetSwitchCountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSwitchCountResponse
        ''' <summary>
        ''' Returns sp_GetSwitchCountDataTable rather than a number, so the caller reads the count
        ''' from the table's rows.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSwitchCountResult As dsTransaction.sp_GetSwitchCountDataTable
    End Class

    ''' <summary>
    ''' An empty request: the call is sent as a bare wrapper element with no arguments.
    ''' </summary>
    <MessageContract(WrapperName:="GetTransferPad", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTransferPadRequest
    End Class

    <MessageContract(WrapperName:="GetTransferPadResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTransferPadResponse
        ''' <summary>
        ''' Returns the TransferPadDataTable shared with the other transfer-pad queries.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTransferPadResult As dsTransaction.TransferPadDataTable
    End Class

    <MessageContract(WrapperName:="GetTransferPadByAccDatenStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTransferPadByAccDatenStatusResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTransferPadByAccDatenStatusResult As dsTransaction.TransferPadDataTable
    End Class

    <MessageContract(WrapperName:="GetTransferPadByAccDateXStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTransferPadByAccDateXStatusResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTransferPadByAccDateXStatusResult As dsTransaction.TransferPadDataTable
    End Class

    <MessageContract(WrapperName:="GetTransferPadByFundAccountAgentAccDateStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTransferPadByFundAccountAgentAccDateStatusResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTransferPadByFundAccountAgentAccDateStatusResult As dsTransaction.TransferPadDataTable
    End Class

    <MessageContract(WrapperName:="GetTransferPadByStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTransferPadByStatusRequest
        ''' <summary>
        ''' A status string, nullable on the wire.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sStatus As String
    End Class

    <MessageContract(WrapperName:="GetTransferPadByStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTransferPadByStatusResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTransferPadByStatusResult As dsTransaction.TransferPadDataTable
    End Class

    <MessageContract(WrapperName:="GetTransferPadByTranID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTransferPadByTranIDRequest
        ''' <summary>
        ''' A transfer ID string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sTranID As String
    End Class

    <MessageContract(WrapperName:="GetTransferPadByTranIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTransferPadByTranIDResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTransferPadByTranIDResult As dsTransaction.TransferPadDataTable
    End Class

    <MessageContract(WrapperName:="GetTransferPadViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTransferPadViewResponse
        ''' <summary>
        ''' Returns TransferPadViewDataTable, a separate view layout.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTransferPadViewResult As dsTransaction.TransferPadViewDataTable
    End Class

    <MessageContract(WrapperName:="PriceUploadResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class PriceUploadResponse
        ''' <summary>
        ''' The result is a single string, nullable, so the caller can receive Nothing.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public PriceUploadResult As String
    End Class

    <MessageContract(WrapperName:="UpdateUnitPrices", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateUnitPricesRequest
        ''' <summary>
        ''' The rows to save, in the UnitPricesTrnDataTable layout that the price queries return.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsTransaction.UnitPricesTrnDataTable
    End Class

    ''' <summary>
    ''' An empty reply wrapper.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateUnitPricesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateUnitPricesResponse
    End Class

    <MessageContract(WrapperName:="GetIncomeDistMethodResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetIncomeDistMethodResponse
        ''' <summary>
        ''' Returns IncomeDistMethodCalsavoDataTable, the type UpdateIncomeDisMethodRequest accepts.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetIncomeDistMethodResult As dsTransaction.IncomeDistMethodCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetIncomeDistEventbyID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetIncomeDistEventbyIDRequest
        ''' <summary>
        ''' An event ID string, the same name CancelIncomeDistEventRequest uses.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sEventID As String
    End Class

    <MessageContract(WrapperName:="GetIncomeDistEventbyIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetIncomeDistEventbyIDResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetIncomeDistEventbyIDResult As dsTransaction.IncomeDistributionEventDataTable
    End Class

    <MessageContract(WrapperName:="GetIncomeDistEventbyExDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetIncomeDistEventbyExDateRequest
        ''' <summary>
        ''' An ex-date as a value type. If left unset it goes out as Date.MinValue.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public v_dtExDate As Date
    End Class

    <MessageContract(WrapperName:="GetIncomeDistEventbyExDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetIncomeDistEventbyExDateResponse
        ''' <summary>
        ''' Same result type as GetIncomeDistEventbyIDResponse.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetIncomeDistEventbyExDateResult As dsTransaction.IncomeDistributionEventDataTable
    End Class

    ''' <summary>
    ''' There is no Result member here; the reply returns two separate Double values in Order 0 and
    ''' 1.
    ''' </summary>
    <MessageContract(WrapperName:="GetIncomeDistUnitbyFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetIncomeDistUnitbyFundResponse
        ''' <summary>
        ''' A value type, so it is always present in the reply and reads 0.0 if the service leaves
        ''' it unset.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public r_DistUnit As Double
        ''' <summary>
        ''' Second of the two returned values, with the same 0.0 default.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1)> Public r_DistWTHUnit As Double
    End Class

    <MessageContract(WrapperName:="UpdateIncomeDisMethod", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateIncomeDisMethodRequest
        ''' <summary>
        ''' A table in the same type GetIncomeDistMethodResponse returns.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsTransaction.IncomeDistMethodCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateIncomeDisMethodResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateIncomeDisMethodResponse
    End Class

    <MessageContract(WrapperName:="UpdateIncomeDistEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateIncomeDistEventRequest
        ''' <summary>
        ''' A table in the IncomeDistributionEventDataTable type returned by the event queries.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsTransaction.IncomeDistributionEventDataTable
    End Class

    <MessageContract(WrapperName:="UpdateIncomeDistEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateIncomeDistEventResponse
    End Class

    <MessageContract(WrapperName:="ResetIncomeDistributionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class ResetIncomeDistributionResponse
        ''' <summary>
        ''' The only returned value is this message string, which may come back Nothing.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public r_sMsg As String
    End Class

    <MessageContract(WrapperName:="GetTrnsByFundAccountAgentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTrnsByFundAccountAgentResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTrnsByFundAccountAgentResult As dsTransaction.UnitTrnDataTable
    End Class

    <MessageContract(WrapperName:="GetDetailsByFundAccountAgentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDetailsByFundAccountAgentResponse
        ''' <summary>
        ''' Returns sp_ClientViewDataTable, unlike GetTrnsByFundAccountAgentResponse, which returns
        ''' UnitTrnDataTable.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetDetailsByFundAccountAgentResult As dsTransaction.sp_ClientViewDataTable
    End Class

    <MessageContract(WrapperName:="EPF_LoadTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class EPF_LoadTransactionRequest
        ''' <summary>
        ''' Named userId, and the element on the wire carries exactly this name.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public userId As String
    End Class

    <MessageContract(WrapperName:="EPF_LoadTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class EPF_LoadTransactionResponse
        ''' <summary>
        ''' Returns EPF_LoadTransactionDataTable.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public EPF_LoadTransactionResult As dsTransaction.EPF_LoadTransactionDataTable
    End Class

    <MessageContract(WrapperName:="GetTrnCodeSdfbyTrnCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTrnCodeSdfbyTrnCodeRequest
        ''' <summary>
        ''' A transaction code string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sTrnCode As String
    End Class

    <MessageContract(WrapperName:="GetTrnCodeSdfbyTrnCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTrnCodeSdfbyTrnCodeResponse
        ''' <summary>
        ''' Returns TransactionCodeCalsavoDataTable, the type UpdateTransactionCodeCalsavoRequest
        ''' takes.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTrnCodeSdfbyTrnCodeResult As dsTransaction.TransactionCodeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateTransactionCodeCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTransactionCodeCalsavoRequest
        ''' <summary>
        ''' The rows to save, in the layout GetTrnCodeSdfbyTrnCodeResponse returns.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsTransaction.TransactionCodeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateTransactionCodeCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTransactionCodeCalsavoResponse
    End Class

    <MessageContract(WrapperName:="ComplianceCheckResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class ComplianceCheckResponse
        ''' <summary>
        ''' Returns spComplianceCheckDataTable as the whole result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public ComplianceCheckResult As dsTransaction.spComplianceCheckDataTable
    End Class

    <MessageContract(WrapperName:="GetApprovalScreenViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetApprovalScreenViewResponse
        ''' <summary>
        ''' Returns sp_GetApprovalScreenViewDataTable.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetApprovalScreenViewResult As dsTransaction.sp_GetApprovalScreenViewDataTable
    End Class

    <MessageContract(WrapperName:="TransactionApproval", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class TransactionApprovalRequest
        ''' <summary>
        ''' An untyped table. It needs a TableName before serialization, or writing it raises an
        ''' exception.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sDT As System.Data.DataTable
    End Class

    <MessageContract(WrapperName:="TransactionApprovalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class TransactionApprovalResponse
        ''' <summary>
        ''' The same member name as in the request, so a table goes out and a separate table comes
        ''' back. The caller works with the returned copy, because the sent table is not updated.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sDT As System.Data.DataTable
    End Class

    <MessageContract(WrapperName:="TransactionRejection", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class TransactionRejectionRequest
        ''' <summary>
        ''' An untyped table with the same TableName requirement.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sDT As System.Data.DataTable
    End Class

    <MessageContract(WrapperName:="TransactionRejectionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class TransactionRejectionResponse
        ''' <summary>
        ''' Returns the table under the same name it was sent with.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sDT As System.Data.DataTable
    End Class

    <MessageContract(WrapperName:="GetSettDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSettDateResponse
        ''' <summary>
        ''' A Date value type with no nullable form, so it is always present in the reply and reads
        ''' Date.MinValue if the service leaves it unset.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> Public GetSettDateResult As Date
    End Class

    <MessageContract(WrapperName:="GetHoldingByFundAccountAgent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetHoldingByFundAccountAgentRequest
        ''' <summary>
        ''' The first of three nullable code strings, in fund, account, agent order.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundCode As String
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public v_sAccountCode As String
        ''' <summary>
        ''' The last of the three codes. Any of them may be sent as nil.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2), XmlElement(IsNullable:=true)> Public v_sAgentCode As String
    End Class

    <MessageContract(WrapperName:="GetHoldingByFundAccountAgentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetHoldingByFundAccountAgentResponse
        ''' <summary>
        ''' The result type comes from dsAccount, not dsTransaction, so both ends need that
        ''' dataset's definition as well.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetHoldingByFundAccountAgentResult As dsAccount.AccountByFundHstDataTable
    End Class

    <MessageContract(WrapperName:="GetDistUnitByFundAccDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDistUnitByFundAccDetailsRequest
        ''' <summary>
        ''' The fund code comes first, then a date, then a method string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundCode As String
        ''' <summary>
        ''' Not nullable; an unset value goes out as Date.MinValue.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1)> Public v_dtDate As Date
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2), XmlElement(IsNullable:=true)> Public v_sDistMethod As String
    End Class

    <MessageContract(WrapperName:="GetDistUnitByFundAccDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetDistUnitByFundAccDetailsResponse
        ''' <summary>
        ''' Returns spIncomeDistAccUnitsDetailsDataTable.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetDistUnitByFundAccDetailsResult As dsTransaction.spIncomeDistAccUnitsDetailsDataTable
    End Class

    <MessageContract(WrapperName:="CancelIncomeDistEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class CancelIncomeDistEventRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sEventID As String
        ''' <summary>
        ''' r_sMsg is sent with the request and also returned in CancelIncomeDistEventResponse. The
        ''' caller reads the returned copy, because this field is not updated.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), XmlElement(IsNullable:=true)> Public r_sMsg As String
    End Class

    <MessageContract(WrapperName:="CancelIncomeDistEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class CancelIncomeDistEventResponse
        ''' <summary>
        ''' The message returned by the cancel call. It may be Nothing, written as a nil element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public r_sMsg As String
    End Class

End Namespace
