Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization

' Wrapped request/response messages of the RS_AgentService operations, filled and read by the
' client wrappers beside them.
Namespace RS_AgentService

    ''' <summary>
    ''' Request body for GetAgentbyAgentCode. IsWrapped makes the serializer put the body members
    ''' inside one element named by WrapperName in the tempuri.org namespace. That name and
    ''' namespace must match what the service expects, or the call will not reach the operation.
    ''' </summary>
    <MessageContract(WrapperName:="GetAgentbyAgentCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentbyAgentCodeRequest
        ''' <summary>
        ''' Order 0 makes this the first and only child of the wrapper. IsNullable true sends a
        ''' Nothing code as an element marked xsi:nil instead of leaving the element out.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentCode As String
    End Class

    ''' <summary>
    ''' Each reply wrapper is the operation name plus "Response". The client reads its single result
    ''' member back as a typed data table.
    ''' </summary>
    <MessageContract(WrapperName:="GetAgentbyAgentCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentbyAgentCodeResponse
        ''' <summary>
        ''' The element name is taken from the field name, operation plus "Result". Renaming the
        ''' field stops the incoming element from binding, which leaves the result Nothing.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentbyAgentCodeResult As dsAgent.AgentCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentRankingDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentRankingDetailsRequest
        ''' <summary>
        ''' This element is named v_sAgent, not v_sAgentCode as in GetAgentbyAgentCode, because the
        ''' element name comes from the field name as spelled.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgent As String
    End Class

    <MessageContract(WrapperName:="GetAgentRankingDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentRankingDetailsResponse
        ''' <summary>
        ''' Ranking rows come back in their own table type, separate from the agent table used by
        ''' GetAgentbyAgentCode.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentRankingDetailsResult As dsAgent.AgentRankingDetailsDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentComCategorybyAgentComCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentComCategorybyAgentComCatRequest
        ''' <summary>
        ''' A single string key selects the commission category rows.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentComCat As String
    End Class

    <MessageContract(WrapperName:="GetAgentComCategorybyAgentComCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentComCategorybyAgentComCatResponse
        ''' <summary>
        ''' This table type is also the payload of UpdateAgentCommCatRequest, so rows read here can
        ''' be edited and sent back there.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentComCategorybyAgentComCatResult As dsAgent.AgentComCategoryCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentTypebyAgentType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentTypebyAgentTypeRequest
        ''' <summary>
        ''' The agent type key is passed as a string and may be Nothing, which goes out as a nil
        ''' element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentType As String
    End Class

    <MessageContract(WrapperName:="GetAgentTypebyAgentTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentTypebyAgentTypeResponse
        ''' <summary>
        ''' This table type is also the payload of UpdateAgentTypeCalsavoRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentTypebyAgentTypeResult As dsAgent.AgentTypeCalsavoDataTable
    End Class

    ''' <summary>
    ''' The reply of GetCommChartbyComCatRank uses CommChartCalsavoDataTable, the same result type
    ''' as the fund category and fund agent category lookups. A change to that table's shape
    ''' therefore affects all three replies and UpdateCommChartRequest.
    ''' </summary>
    <MessageContract(WrapperName:="GetCommChartbyComCatRankResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCommChartbyComCatRankResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCommChartbyComCatRankResult As dsAgent.CommChartCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetCommChartbyFundCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCommChartbyFundCatRequest
        ''' <summary>
        ''' The fund category is the only parameter of this lookup.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sFundCat As String
    End Class

    <MessageContract(WrapperName:="GetCommChartbyFundCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCommChartbyFundCatResponse
        ''' <summary>
        ''' The result table type is the same as the other commission chart replies.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCommChartbyFundCatResult As dsAgent.CommChartCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetCommChartbyFundAgentCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCommChartbyFundAgentCatResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCommChartbyFundAgentCatResult As dsAgent.CommChartCalsavoDataTable
    End Class

    ''' <summary>
    ''' The wrapper name keeps the spelling "Ralationship". It must equal the element the service
    ''' sends, character for character.
    ''' </summary>
    <MessageContract(WrapperName:="GetCommRalationshipbyMstSubRankAgentComResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetCommRalationshipbyMstSubRankAgentComResponse
        ''' <summary>
        ''' The result is the same table type that UpdateCommRelationshiopRequest sends back.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetCommRalationshipbyMstSubRankAgentComResult As dsAgent.CommRelationshipCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentAccountHistResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentAccountHistResponse
        ''' <summary>
        ''' The v_ table types here and below carry history rows, which the update requests in this
        ''' file do not send.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentAccountHistResult As dsAgent.v_AgentAccountHstDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentOverrideHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentOverrideHstResponse
        ''' <summary>
        ''' The override history is returned in its own v_ table type.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentOverrideHstResult As dsAgent.v_AgentOverrideHistoryDataTable
    End Class

    ''' <summary>
    ''' Update requests carry a whole typed table in v_DT. A DataTable writes its own XML as a
    ''' schema plus a diffgram of the rows, so the added, modified and deleted state of each row
    ''' travels with it.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateAgentCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentCalsavoRequest
        ''' <summary>
        ''' The payload is the same table type that GetAgentbyAgentCode returns, so a caller can
        ''' fetch, edit and send the same table back.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentCalsavoDataTable
    End Class

    ''' <summary>
    ''' This reply has no body members, so it is only an empty wrapper element. A normal return is
    ''' the only sign of success; errors come back as SOAP faults, not in this body.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateAgentCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentCalsavoHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentCalsavoHstRequest
        ''' <summary>
        ''' Agent history rows are written through a table type of their own, separate from
        ''' AgentCalsavoDataTable.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentCalsavoHstDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentCalsavoHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentCalsavoHstResponse
    End Class

    ''' <summary>
    ''' A delete request names its target by one string key and returns nothing.
    ''' </summary>
    <MessageContract(WrapperName:="DeleteAgentSdfbyAgentCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DeleteAgentSdfbyAgentCodeRequest
        ''' <summary>
        ''' The key element is named v_sAgent, the same name used by GetAgentRankingDetails.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgent As String
    End Class

    <MessageContract(WrapperName:="DeleteAgentSdfbyAgentCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DeleteAgentSdfbyAgentCodeResponse
    End Class

    <MessageContract(WrapperName:="DeleteAgentCommCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DeleteAgentCommCategoryRequest
        ''' <summary>
        ''' The commission category key to delete. A Nothing value is still sent, as a nil element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentComm As String
    End Class

    ''' <summary>
    ''' An empty reply, as for the other delete and update operations.
    ''' </summary>
    <MessageContract(WrapperName:="DeleteAgentCommCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class DeleteAgentCommCategoryResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentCommCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentCommCatRequest
        ''' <summary>
        ''' This table type matches the GetAgentComCategorybyAgentComCat result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentComCategoryCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentCommCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentCommCatResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentTypeCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentTypeCalsavoRequest
        ''' <summary>
        ''' This table type matches the GetAgentTypebyAgentType result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentTypeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentTypeCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentTypeCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateCommChart", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCommChartRequest
        ''' <summary>
        ''' This table type matches every commission chart reply in this file.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.CommChartCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCommChartResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCommChartResponse
    End Class

    ''' <summary>
    ''' The wrapper name keeps the spelling "Relationshiop". It must match the service's operation
    ''' element exactly.
    ''' </summary>
    <MessageContract(WrapperName:="UpdateCommRelationshiop", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCommRelationshiopRequest
        ''' <summary>
        ''' This table type matches the GetCommRalationshipbyMstSubRankAgentCom result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.CommRelationshipCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateCommRelationshiopResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateCommRelationshiopResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentGroupCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentGroupCalsavoRequest
        ''' <summary>
        ''' This table type matches the GetAgentGroupByAgentGrpCode result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentGroupCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentGroupCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentGroupCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentFundTrailerCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentFundTrailerCalsavoRequest
        ''' <summary>
        ''' This table type matches both fund trailer lookups by agent group code.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentFundTrailerCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentFundTrailerCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentFundTrailerCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentGroupAssignCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentGroupAssignCalsavoRequest
        ''' <summary>
        ''' This table type matches all three agent group assignment lookups below.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgentGroupAssignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentGroupAssignCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentGroupAssignCalsavoResponse
    End Class

    <MessageContract(WrapperName:="GetAgentGroupByAgentGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupByAgentGrpCodeRequest
        ''' <summary>
        ''' Agent group code key. The same element name v_sAgentGroupCode is used by the fund
        ''' trailer and group assignment lookups.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentGroupCode As String
    End Class

    <MessageContract(WrapperName:="GetAgentGroupByAgentGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupByAgentGrpCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentGroupByAgentGrpCodeResult As dsAgent.AgentGroupCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetFundTrailerByAgentGrpCodeNFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundTrailerByAgentGrpCodeNFundCodeResponse
        ''' <summary>
        ''' This reply shares its table type with GetFundTrailerByAgentGrpCodeResponse, so a caller
        ''' can handle both with the same code.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundTrailerByAgentGrpCodeNFundCodeResult As dsAgent.AgentFundTrailerCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetFundTrailerByAgentGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundTrailerByAgentGrpCodeRequest
        ''' <summary>
        ''' Lookup by group code alone. The reply has the same table type as the group-and-fund
        ''' lookup.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentGroupCode As String
    End Class

    <MessageContract(WrapperName:="GetFundTrailerByAgentGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetFundTrailerByAgentGrpCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetFundTrailerByAgentGrpCodeResult As dsAgent.AgentFundTrailerCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentGroupAssignByAgentGrpCodeNAgentCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupAssignByAgentGrpCodeNAgentCodeResponse
        ''' <summary>
        ''' The group-and-agent assignment lookup returns the same table type as the assignment
        ''' lookups keyed by one code.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentGroupAssignByAgentGrpCodeNAgentCodeResult As dsAgent.AgentGroupAssignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentGroupAssignByAgentCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupAssignByAgentCodeRequest
        ''' <summary>
        ''' Assignments are found here by agent code. The element name v_sAgentCode matches
        ''' GetAgentbyAgentCode.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentCode As String
    End Class

    <MessageContract(WrapperName:="GetAgentGroupAssignByAgentCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupAssignByAgentCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentGroupAssignByAgentCodeResult As dsAgent.AgentGroupAssignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentGroupAssignByAgentGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupAssignByAgentGrpCodeRequest
        ''' <summary>
        ''' Assignments are found here by group code instead of agent code.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentGroupCode As String
    End Class

    <MessageContract(WrapperName:="GetAgentGroupAssignByAgentGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentGroupAssignByAgentGrpCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentGroupAssignByAgentGrpCodeResult As dsAgent.AgentGroupAssignCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateTrailerCommCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTrailerCommCalsavoRequest
        ''' <summary>
        ''' The trailer commission table sent here has the same type that
        ''' GetTrailerCommByFundNAgentCommCat returns.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.TrailerCommCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateTrailerCommCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateTrailerCommCalsavoResponse
    End Class

    <MessageContract(WrapperName:="GetTrailerCommByFundNAgentCommCatResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetTrailerCommByFundNAgentCommCatResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetTrailerCommByFundNAgentCommCatResult As dsAgent.TrailerCommCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentAccountSummaryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentAccountSummaryResponse
        ''' <summary>
        ''' The sp-prefixed table types here and below hold summary and detail result sets, not rows
        ''' of a single stored table.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentAccountSummaryResult As dsAgent.spGetAgentAccountCommSumDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentAccountDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentAccountDetailsResponse
        ''' <summary>
        ''' The detail rows come back in a table type separate from the summary.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentAccountDetailsResult As dsAgent.spGetAgentAccountCommDetailsDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentListing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentListingRequest
        ''' <summary>
        ''' The agent code filter for the listing. A Nothing value goes out as nil, not as an empty
        ''' string.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgentCode As String
    End Class

    <MessageContract(WrapperName:="GetAgentListingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentListingResponse
        ''' <summary>
        ''' The listing result uses its own sp-prefixed table type.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentListingResult As dsAgent.spGetAgentListingDataTable
    End Class

    ''' <summary>
    ''' The payment add reply is empty, so only a fault signals failure.
    ''' </summary>
    <MessageContract(WrapperName:="AddAgentPaymentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AddAgentPaymentResponse
    End Class

    ''' <summary>
    ''' The payment reversal reply is also empty.
    ''' </summary>
    <MessageContract(WrapperName:="RevAgentPaymentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class RevAgentPaymentResponse
    End Class

    <MessageContract(WrapperName:="GetAgentPaymentTranResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentPaymentTranResponse
        ''' <summary>
        ''' Payment transaction rows are returned in the AgentPaymentTrn table type.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentPaymentTranResult As dsAgent.AgentPaymentTrnDataTable
    End Class

    <MessageContract(WrapperName:="GetAgentTrailereHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgentTrailereHstResponse
        ''' <summary>
        ''' The wrapper name keeps the spelling "Trailere" to match the service element.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgentTrailereHstResult As dsAgent.v_AgentTrailerHstDataTable
    End Class

    <MessageContract(WrapperName:="GetMasterAgentHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetMasterAgentHstResponse
        ''' <summary>
        ''' This table type is also the payload of UpdateMasterAgentHstRequest, so master agent
        ''' history can be read and written back in the same shape.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetMasterAgentHstResult As dsAgent.MasterAgentHstDataTable
    End Class

    <MessageContract(WrapperName:="UpdateMasterAgentHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateMasterAgentHstRequest
        ''' <summary>
        ''' The payload matches the GetMasterAgentHst result type.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.MasterAgentHstDataTable
    End Class

    <MessageContract(WrapperName:="UpdateMasterAgentHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateMasterAgentHstResponse
    End Class

    ''' <summary>
    ''' The agent pair creation reply carries no data.
    ''' </summary>
    <MessageContract(WrapperName:="CreateAgentPairResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class CreateAgentPairResponse
    End Class

    <MessageContract(WrapperName:="GetAgencybyAgencyCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgencybyAgencyCodeRequest
        ''' <summary>
        ''' The agency code key. The reply below returns AgencyCalsavoDataTable, the same type that
        ''' UpdateAgencyCalsavoRequest sends.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sAgencyCode As String
    End Class

    <MessageContract(WrapperName:="GetAgencybyAgencyCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAgencybyAgencyCodeResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAgencybyAgencyCodeResult As dsAgent.AgencyCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgencyCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgencyCalsavoRequest
        ''' <summary>
        ''' This table type matches the GetAgencybyAgencyCode result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.AgencyCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgencyCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgencyCalsavoResponse
    End Class

    <MessageContract(WrapperName:="UpdateAgentPmtReference", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentPmtReferenceRequest
        ''' <summary>
        ''' This is the only request in the file whose payload is an untyped DataTable, so its
        ''' columns are not fixed at compile time. A DataTable cannot be serialized unless its
        ''' TableName is set.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As System.Data.DataTable
    End Class

    <MessageContract(WrapperName:="UpdateAgentPmtReferenceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateAgentPmtReferenceResponse
    End Class

    <MessageContract(WrapperName:="UpdateSubAgentTypeCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateSubAgentTypeCalsavoRequest
        ''' <summary>
        ''' This table type matches the GetSubAgentTypebySubAgentType result.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_DT As dsAgent.SubAgentTypeCalsavoDataTable
    End Class

    <MessageContract(WrapperName:="UpdateSubAgentTypeCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UpdateSubAgentTypeCalsavoResponse
    End Class

    <MessageContract(WrapperName:="GetSubAgentTypebySubAgentType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSubAgentTypebySubAgentTypeRequest
        ''' <summary>
        ''' The sub agent type key used for the lookup.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sSubAgentType As String
    End Class

    <MessageContract(WrapperName:="GetSubAgentTypebySubAgentTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetSubAgentTypebySubAgentTypeResponse
        ''' <summary>
        ''' Rows of this table can be edited and sent back through UpdateSubAgentTypeCalsavoRequest.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetSubAgentTypebySubAgentTypeResult As dsAgent.SubAgentTypeCalsavoDataTable
    End Class

End Namespace
