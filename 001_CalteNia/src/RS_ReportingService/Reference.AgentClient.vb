' Gives callers a WCF client for the agent operations of the reporting service, plus message
' contracts for three other operations. Each operation in AgentServiceClient appears twice: an
' interface implementation that takes a request message object and hands it to the channel owned
' by ClientBase, and an overload with plain parameters. That overload fills a new request message,
' calls back through the IAgentService interface, and either unwraps the result field or, for
' Subs, drops the response. Every call on one client instance goes through the single channel
' ClientBase creates and opens on first use, so a fault on that channel affects later calls on the
' same instance. The message classes at the bottom fix the order, wrapping and nullability of
' their body elements.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_ReportingService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class AgentServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_ReportingService.IAgentService)
        Implements CalteNia.RS_ReportingService.IAgentService
        
        ''' <summary>
        ''' ClientBase looks up the endpoint for the IAgentService contract in the application
        ''' configuration, so construction fails when that configuration has no matching endpoint
        ''' element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element by its name in configuration; the binding, address and
        ''' behaviors all come from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configuration element but replaces its
        ''' address with this string, which is turned into an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, except the caller supplies an EndpointAddress that is
        ''' already built and is used as given.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration: the binding and address given here fully define the endpoint. If
        ''' the binding does not match what the service exposes, the failure appears on the first
        ''' call, not here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements IAgentService.GetAgentbyAgentCode and does no work of its own. Any
        ''' communication error or service fault raised by the channel reaches the caller unchanged,
        ''' because nothing here catches it. The Advanced attribute hides this method from
        ''' IntelliSense by default, which leaves the plain-parameter overload as the visible entry
        ''' point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_GetAgentbyAgentCode(ByVal request As GetAgentbyAgentCodeRequest) As GetAgentbyAgentCodeResponse Implements IAgentService.GetAgentbyAgentCode
            Return MyBase.Channel.GetAgentbyAgentCode(request)
        End Function
        
        ''' <summary>
        ''' Wraps one agent code in a request message and returns the AgentCalsavo table carried
        ''' back in the response. The table is not checked for Nothing or for zero rows, so callers
        ''' must handle an empty result themselves.
        ''' </summary>
        Public Function GetAgentbyAgentCode(ByVal v_sAgentCode As String) As CalteNia.RS_ReportingService.dsAgent.AgentCalsavoDataTable
            Dim inValue As GetAgentbyAgentCodeRequest = New GetAgentbyAgentCodeRequest()
            inValue.v_sAgentCode = v_sAgentCode
            ' The cast to IAgentService is what routes the call to the implementation above. That
            ' method has a different name, so calling GetAgentbyAgentCode(inValue) on Me would
            ' find only the String overload and would not compile.
            Dim retVal As GetAgentbyAgentCodeResponse = CType(Me,IAgentService).GetAgentbyAgentCode(inValue)
            Return retVal.GetAgentbyAgentCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the request unchanged. There is no retry or timeout here, so the binding's send
        ''' timeout alone limits how long the call can block.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_GetAgentRankingDetails(ByVal request As GetAgentRankingDetailsRequest) As GetAgentRankingDetailsResponse Implements IAgentService.GetAgentRankingDetails
            Return MyBase.Channel.GetAgentRankingDetails(request)
        End Function
        
        ''' <summary>
        ''' Example: GetAgentRankingDetails("A1") builds a request whose v_sAgent is "A1", sends it
        ''' through IAgentService, and returns GetAgentRankingDetailsResult from the reply exactly
        ''' as received.
        ''' </summary>
        Public Function GetAgentRankingDetails(ByVal v_sAgent As String) As CalteNia.RS_ReportingService.dsAgent.AgentRankingDetailsDataTable
            Dim inValue As GetAgentRankingDetailsRequest = New GetAgentRankingDetailsRequest()
            inValue.v_sAgent = v_sAgent
            Dim retVal As GetAgentRankingDetailsResponse = CType(Me,IAgentService).GetAgentRankingDetails(inValue)
            Return retVal.GetAgentRankingDetailsResult
        End Function
        
        ''' <summary>
        ''' Passes the request object straight to the channel; any exception is raised to the caller
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_GetAgentComCategorybyAgentComCat(ByVal request As GetAgentComCategorybyAgentComCatRequest) As GetAgentComCategorybyAgentComCatResponse Implements IAgentService.GetAgentComCategorybyAgentComCat
            Return MyBase.Channel.GetAgentComCategorybyAgentComCat(request)
        End Function
        
        ''' <summary>
        ''' The category code is copied into the request as is, with no trimming or validation on
        ''' the client, so matching rules are decided entirely by the service.
        ''' </summary>
        Public Function GetAgentComCategorybyAgentComCat(ByVal v_sAgentComCat As String) As CalteNia.RS_ReportingService.dsAgent.AgentComCategoryCalsavoDataTable
            Dim inValue As GetAgentComCategorybyAgentComCatRequest = New GetAgentComCategorybyAgentComCatRequest()
            inValue.v_sAgentComCat = v_sAgentComCat
            Dim retVal As GetAgentComCategorybyAgentComCatResponse = CType(Me,IAgentService).GetAgentComCategorybyAgentComCat(inValue)
            Return retVal.GetAgentComCategorybyAgentComCatResult
        End Function
        
        ''' <summary>
        ''' Passes the request object straight to the channel, like the other interface
        ''' implementations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_GetAgentTypebyAgentType(ByVal request As GetAgentTypebyAgentTypeRequest) As GetAgentTypebyAgentTypeResponse Implements IAgentService.GetAgentTypebyAgentType
            Return MyBase.Channel.GetAgentTypebyAgentType(request)
        End Function
        
        ''' <summary>
        ''' Returns the AgentTypeCalsavo table for one type code. Like the other lookup helpers, it
        ''' returns whatever table the reply holds, with no further processing.
        ''' </summary>
        Public Function GetAgentTypebyAgentType(ByVal v_sAgentType As String) As CalteNia.RS_ReportingService.dsAgent.AgentTypeCalsavoDataTable
            Dim inValue As GetAgentTypebyAgentTypeRequest = New GetAgentTypebyAgentTypeRequest()
            inValue.v_sAgentType = v_sAgentType
            Dim retVal As GetAgentTypebyAgentTypeResponse = CType(Me,IAgentService).GetAgentTypebyAgentType(inValue)
            Return retVal.GetAgentTypebyAgentTypeResult
        End Function
        
        ''' <summary>
        ''' This implementation keeps the operation's own name, unlike the prefixed ones, so
        ''' GetCommChartbyComCatRank is overloaded. This version takes the request message, the next
        ''' takes four plain values, and overload resolution picks between them by argument type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCommChartbyComCatRank(ByVal request As GetCommChartbyComCatRankRequest) As GetCommChartbyComCatRankResponse Implements IAgentService.GetCommChartbyComCatRank
            Return MyBase.Channel.GetCommChartbyComCatRank(request)
        End Function
        
        ''' <summary>
        ''' Example: GetCommChartbyComCatRank("F", "A", "P", 2) sends v_sFundCat "F", v_sAgentCat
        ''' "A", v_sPlan "P" and v_iRank 2 in one message. The service therefore receives all four
        ''' criteria together and returns the matching commission chart rows.
        ''' </summary>
        Public Function GetCommChartbyComCatRank(ByVal v_sFundCat As String, ByVal v_sAgentCat As String, ByVal v_sPlan As String, ByVal v_iRank As Integer) As CalteNia.RS_ReportingService.dsAgent.CommChartCalsavoDataTable
            Dim inValue As GetCommChartbyComCatRankRequest = New GetCommChartbyComCatRankRequest()
            inValue.v_sFundCat = v_sFundCat
            inValue.v_sAgentCat = v_sAgentCat
            inValue.v_sPlan = v_sPlan
            inValue.v_iRank = v_iRank
            ' Calling through the interface reaches the same method that overload resolution on Me
            ' would choose for a request argument. Either path ends at MyBase.Channel.
            Dim retVal As GetCommChartbyComCatRankResponse = CType(Me,IAgentService).GetCommChartbyComCatRank(inValue)
            Return retVal.GetCommChartbyComCatRankResult
        End Function
        
        ''' <summary>
        ''' Same-named implementation as GetCommChartbyComCatRank, so it too is told apart from its
        ''' helper only by parameter type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCommRalationshipbyMstSubRankAgentCom(ByVal request As GetCommRalationshipbyMstSubRankAgentComRequest) As GetCommRalationshipbyMstSubRankAgentComResponse Implements IAgentService.GetCommRalationshipbyMstSubRankAgentCom
            Return MyBase.Channel.GetCommRalationshipbyMstSubRankAgentCom(request)
        End Function
        
        ''' <summary>
        ''' Both ranks are sent as Integer values exactly as given. The client does not check that
        ''' they differ or fall in any range, so zero or negative ranks reach the service.
        ''' </summary>
        Public Function GetCommRalationshipbyMstSubRankAgentCom(ByVal v_iMstRank As Integer, ByVal v_iSubRank As Integer, ByVal v_sAgentComCat As String) As CalteNia.RS_ReportingService.dsAgent.CommRelationshipCalsavoDataTable
            Dim inValue As GetCommRalationshipbyMstSubRankAgentComRequest = New GetCommRalationshipbyMstSubRankAgentComRequest()
            inValue.v_iMstRank = v_iMstRank
            inValue.v_iSubRank = v_iSubRank
            inValue.v_sAgentComCat = v_sAgentComCat
            Dim retVal As GetCommRalationshipbyMstSubRankAgentComResponse = CType(Me,IAgentService).GetCommRalationshipbyMstSubRankAgentCom(inValue)
            Return retVal.GetCommRalationshipbyMstSubRankAgentComResult
        End Function
        
        ''' <summary>
        ''' Forwards the date-pair request to the channel without change.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAgentAccountHist(ByVal request As GetAgentAccountHistRequest) As GetAgentAccountHistResponse Implements IAgentService.GetAgentAccountHist
            Return MyBase.Channel.GetAgentAccountHist(request)
        End Function
        
        ''' <summary>
        ''' Sends both close dates as given. The client does not require v_dtLstCloseDate to come
        ''' before v_dtCloseDate, so a reversed pair reaches the service unchanged. Date values are
        ''' serialized according to their Kind, so a local and a UTC value with the same clock time
        ''' are not sent identically.
        ''' </summary>
        Public Function GetAgentAccountHist(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDate As Date) As CalteNia.RS_ReportingService.dsAgent.v_AgentAccountHstDataTable
            Dim inValue As GetAgentAccountHistRequest = New GetAgentAccountHistRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDate = v_dtCloseDate
            Dim retVal As GetAgentAccountHistResponse = CType(Me,IAgentService).GetAgentAccountHist(inValue)
            Return retVal.GetAgentAccountHistResult
        End Function
        
        ''' <summary>
        ''' Forwards the override history request to the channel without change.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAgentOverrideHst(ByVal request As GetAgentOverrideHstRequest) As GetAgentOverrideHstResponse Implements IAgentService.GetAgentOverrideHst
            Return MyBase.Channel.GetAgentOverrideHst(request)
        End Function
        
        ''' <summary>
        ''' Follows the same date-pair rules as GetAgentAccountHist but returns override history
        ''' rows. The request field it fills is spelled v_dtCloseDAte, and that spelling has to
        ''' match the request class.
        ''' </summary>
        Public Function GetAgentOverrideHst(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date) As CalteNia.RS_ReportingService.dsAgent.v_AgentOverrideHistoryDataTable
            Dim inValue As GetAgentOverrideHstRequest = New GetAgentOverrideHstRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDAte = v_dtCloseDAte
            Dim retVal As GetAgentOverrideHstResponse = CType(Me,IAgentService).GetAgentOverrideHst(inValue)
            Return retVal.GetAgentOverrideHstResult
        End Function
        
        ''' <summary>
        ''' Forwards the update request; the reply carries no data that the helper below reads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_UpdateAgentCalsavo(ByVal request As UpdateAgentCalsavoRequest) As UpdateAgentCalsavoResponse Implements IAgentService.UpdateAgentCalsavo
            Return MyBase.Channel.UpdateAgentCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends a whole AgentCalsavo table to the service in one message. Serializing a DataTable
        ''' includes the row states, so whether each row was added, modified or deleted is part of
        ''' what gets sent. Calling AcceptChanges before this call would clear those states.
        ''' </summary>
        Public Sub UpdateAgentCalsavo(ByVal v_DT As CalteNia.RS_ReportingService.dsAgent.AgentCalsavoDataTable)
            Dim inValue As UpdateAgentCalsavoRequest = New UpdateAgentCalsavoRequest()
            inValue.v_DT = v_DT
            ' The response object is dropped, so the only sign of failure is an exception from the
            ' channel. A normal return means a reply arrived.
            CType(Me,IAgentService).UpdateAgentCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the add request straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddAgentMst(ByVal request As AddAgentMstRequest) As AddAgentMstResponse Implements IAgentService.AddAgentMst
            Return MyBase.Channel.AddAgentMst(request)
        End Function
        
        ''' <summary>
        ''' Registers an agent together with its upline in one request. No check that the two codes
        ''' differ is made here, so both values go to the service as supplied.
        ''' </summary>
        Public Sub AddAgentMst(ByVal v_sAgent As String, ByVal v_sUpline As String)
            Dim inValue As AddAgentMstRequest = New AddAgentMstRequest()
            inValue.v_sAgent = v_sAgent
            inValue.v_sUpline = v_sUpline
            CType(Me,IAgentService).AddAgentMst(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the rank change request; it is the only write operation here whose reply
        ''' carries a value the helper reads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AgentPromoteDemote(ByVal request As AgentPromoteDemoteRequest) As AgentPromoteDemoteResponse Implements IAgentService.AgentPromoteDemote
            Return MyBase.Channel.AgentPromoteDemote(request)
        End Function
        
        ''' <summary>
        ''' Example: AgentPromoteDemote("A1", 3) sends v_sAgent "A1" and v_iNewRank 3, and the
        ''' Boolean result field of the reply becomes the return value. A False result raises
        ''' nothing here, so callers must check it themselves.
        ''' </summary>
        Public Function AgentPromoteDemote(ByVal v_sAgent As String, ByVal v_iNewRank As Integer) As Boolean
            Dim inValue As AgentPromoteDemoteRequest = New AgentPromoteDemoteRequest()
            inValue.v_sAgent = v_sAgent
            inValue.v_iNewRank = v_iNewRank
            Dim retVal As AgentPromoteDemoteResponse = CType(Me,IAgentService).AgentPromoteDemote(inValue)
            Return retVal.AgentPromoteDemoteResult
        End Function
        
        ''' <summary>
        ''' Passes the delete request straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_DeleteAgentSdfbyAgentCode(ByVal request As DeleteAgentSdfbyAgentCodeRequest) As DeleteAgentSdfbyAgentCodeResponse Implements IAgentService.DeleteAgentSdfbyAgentCode
            Return MyBase.Channel.DeleteAgentSdfbyAgentCode(request)
        End Function
        
        ''' <summary>
        ''' Deletes by agent code and discards the response. Calling it twice with the same code
        ''' sends two identical requests; how the second one behaves is up to the service.
        ''' </summary>
        Public Sub DeleteAgentSdfbyAgentCode(ByVal v_sAgent As String)
            Dim inValue As DeleteAgentSdfbyAgentCodeRequest = New DeleteAgentSdfbyAgentCodeRequest()
            inValue.v_sAgent = v_sAgent
            CType(Me,IAgentService).DeleteAgentSdfbyAgentCode(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the category delete request straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_DeleteAgentCommCategory(ByVal request As DeleteAgentCommCategoryRequest) As DeleteAgentCommCategoryResponse Implements IAgentService.DeleteAgentCommCategory
            Return MyBase.Channel.DeleteAgentCommCategory(request)
        End Function
        
        ''' <summary>
        ''' Sends only the category code, so one call covers whatever the service deletes for that
        ''' code. No confirmation is returned beyond the absence of an exception.
        ''' </summary>
        Public Sub DeleteAgentCommCategory(ByVal v_sAgentComm As String)
            Dim inValue As DeleteAgentCommCategoryRequest = New DeleteAgentCommCategoryRequest()
            inValue.v_sAgentComm = v_sAgentComm
            CType(Me,IAgentService).DeleteAgentCommCategory(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the table update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_UpdateAgentCommCat(ByVal request As UpdateAgentCommCatRequest) As UpdateAgentCommCatResponse Implements IAgentService.UpdateAgentCommCat
            Return MyBase.Channel.UpdateAgentCommCat(request)
        End Function
        
        ''' <summary>
        ''' Same fire-and-wait pattern as UpdateAgentCalsavo. The table goes out whole and the empty
        ''' response is discarded.
        ''' </summary>
        Public Sub UpdateAgentCommCat(ByVal v_DT As CalteNia.RS_ReportingService.dsAgent.AgentComCategoryCalsavoDataTable)
            Dim inValue As UpdateAgentCommCatRequest = New UpdateAgentCommCatRequest()
            inValue.v_DT = v_DT
            ' The table is serialized during this call, so no other thread may change it while the
            ' call runs.
            CType(Me,IAgentService).UpdateAgentCommCat(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the agent type table update to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_UpdateAgentTypeCalsavo(ByVal request As UpdateAgentTypeCalsavoRequest) As UpdateAgentTypeCalsavoResponse Implements IAgentService.UpdateAgentTypeCalsavo
            Return MyBase.Channel.UpdateAgentTypeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the full AgentTypeCalsavo table with its row states. It returns only after the
        ''' reply arrives, and the reply is discarded.
        ''' </summary>
        Public Sub UpdateAgentTypeCalsavo(ByVal v_DT As CalteNia.RS_ReportingService.dsAgent.AgentTypeCalsavoDataTable)
            Dim inValue As UpdateAgentTypeCalsavoRequest = New UpdateAgentTypeCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,IAgentService).UpdateAgentTypeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the commission chart update to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_UpdateCommChart(ByVal request As UpdateCommChartRequest) As UpdateCommChartResponse Implements IAgentService.UpdateCommChart
            Return MyBase.Channel.UpdateCommChart(request)
        End Function
        
        ''' <summary>
        ''' Writes back the table type that GetCommChartbyComCatRank returns, so a table read there
        ''' can be edited and passed here.
        ''' </summary>
        Public Sub UpdateCommChart(ByVal v_DT As CalteNia.RS_ReportingService.dsAgent.CommChartCalsavoDataTable)
            Dim inValue As UpdateCommChartRequest = New UpdateCommChartRequest()
            inValue.v_DT = v_DT
            CType(Me,IAgentService).UpdateCommChart(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the relationship update; the method name is spelled as in the IAgentService
        ''' contract it implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_UpdateCommRelationshiop(ByVal request As UpdateCommRelationshiopRequest) As UpdateCommRelationshiopResponse Implements IAgentService.UpdateCommRelationshiop
            Return MyBase.Channel.UpdateCommRelationshiop(request)
        End Function
        
        ''' <summary>
        ''' Writes back the table type that GetCommRalationshipbyMstSubRankAgentCom returns, so a
        ''' fetched table can be edited and passed straight back.
        ''' </summary>
        Public Sub UpdateCommRelationshiop(ByVal v_DT As CalteNia.RS_ReportingService.dsAgent.CommRelationshipCalsavoDataTable)
            Dim inValue As UpdateCommRelationshiopRequest = New UpdateCommRelationshiopRequest()
            inValue.v_DT = v_DT
            CType(Me,IAgentService).UpdateCommRelationshiop(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the agent group update to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_UpdateAgentGroupCalsavo(ByVal request As UpdateAgentGroupCalsavoRequest) As UpdateAgentGroupCalsavoResponse Implements IAgentService.UpdateAgentGroupCalsavo
            Return MyBase.Channel.UpdateAgentGroupCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Writes back the table type that GetAgentGroupByAgentGrpCode returns. The response is
        ''' discarded, as in the other update helpers.
        ''' </summary>
        Public Sub UpdateAgentGroupCalsavo(ByVal v_DT As CalteNia.RS_ReportingService.dsAgent.AgentGroupCalsavoDataTable)
            Dim inValue As UpdateAgentGroupCalsavoRequest = New UpdateAgentGroupCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,IAgentService).UpdateAgentGroupCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the fund trailer update to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_UpdateAgentFundTrailerCalsavo(ByVal request As UpdateAgentFundTrailerCalsavoRequest) As UpdateAgentFundTrailerCalsavoResponse Implements IAgentService.UpdateAgentFundTrailerCalsavo
            Return MyBase.Channel.UpdateAgentFundTrailerCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts the AgentFundTrailerCalsavo table type returned by both fund trailer lookups
        ''' below, so either result can be edited and sent back here.
        ''' </summary>
        Public Sub UpdateAgentFundTrailerCalsavo(ByVal v_DT As CalteNia.RS_ReportingService.dsAgent.AgentFundTrailerCalsavoDataTable)
            Dim inValue As UpdateAgentFundTrailerCalsavoRequest = New UpdateAgentFundTrailerCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,IAgentService).UpdateAgentFundTrailerCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the group assignment update to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_UpdateAgentGroupAssignCalsavo(ByVal request As UpdateAgentGroupAssignCalsavoRequest) As UpdateAgentGroupAssignCalsavoResponse Implements IAgentService.UpdateAgentGroupAssignCalsavo
            Return MyBase.Channel.UpdateAgentGroupAssignCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts the AgentGroupAssignCalsavo table type returned by all three group assignment
        ''' lookups below.
        ''' </summary>
        Public Sub UpdateAgentGroupAssignCalsavo(ByVal v_DT As CalteNia.RS_ReportingService.dsAgent.AgentGroupAssignCalsavoDataTable)
            Dim inValue As UpdateAgentGroupAssignCalsavoRequest = New UpdateAgentGroupAssignCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,IAgentService).UpdateAgentGroupAssignCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the group lookup request straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_GetAgentGroupByAgentGrpCode(ByVal request As GetAgentGroupByAgentGrpCodeRequest) As GetAgentGroupByAgentGrpCodeResponse Implements IAgentService.GetAgentGroupByAgentGrpCode
            Return MyBase.Channel.GetAgentGroupByAgentGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the AgentGroupCalsavo rows for one group code, the same table type that
        ''' UpdateAgentGroupCalsavo sends back.
        ''' </summary>
        Public Function GetAgentGroupByAgentGrpCode(ByVal v_sAgentGroupCode As String) As CalteNia.RS_ReportingService.dsAgent.AgentGroupCalsavoDataTable
            Dim inValue As GetAgentGroupByAgentGrpCodeRequest = New GetAgentGroupByAgentGrpCodeRequest()
            inValue.v_sAgentGroupCode = v_sAgentGroupCode
            Dim retVal As GetAgentGroupByAgentGrpCodeResponse = CType(Me,IAgentService).GetAgentGroupByAgentGrpCode(inValue)
            Return retVal.GetAgentGroupByAgentGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Keeps the operation's own name, so it is overloaded with the two-string helper below and
        ''' told apart by argument type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundTrailerByAgentGrpCodeNFundCode(ByVal request As GetFundTrailerByAgentGrpCodeNFundCodeRequest) As GetFundTrailerByAgentGrpCodeNFundCodeResponse Implements IAgentService.GetFundTrailerByAgentGrpCodeNFundCode
            Return MyBase.Channel.GetFundTrailerByAgentGrpCodeNFundCode(request)
        End Function
        
        ''' <summary>
        ''' Narrows fund trailer rows to one group and one fund. GetFundTrailerByAgentGrpCode
        ''' returns the same table type for a whole group, so code that consumes either result can
        ''' handle both alike.
        ''' </summary>
        Public Function GetFundTrailerByAgentGrpCodeNFundCode(ByVal v_sAgentGroupCode As String, ByVal v_sFundCode As String) As CalteNia.RS_ReportingService.dsAgent.AgentFundTrailerCalsavoDataTable
            Dim inValue As GetFundTrailerByAgentGrpCodeNFundCodeRequest = New GetFundTrailerByAgentGrpCodeNFundCodeRequest()
            inValue.v_sAgentGroupCode = v_sAgentGroupCode
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As GetFundTrailerByAgentGrpCodeNFundCodeResponse = CType(Me,IAgentService).GetFundTrailerByAgentGrpCodeNFundCode(inValue)
            Return retVal.GetFundTrailerByAgentGrpCodeNFundCodeResult
        End Function
        
        ''' <summary>
        ''' Passes the group-wide fund trailer request straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_GetFundTrailerByAgentGrpCode(ByVal request As GetFundTrailerByAgentGrpCodeRequest) As GetFundTrailerByAgentGrpCodeResponse Implements IAgentService.GetFundTrailerByAgentGrpCode
            Return MyBase.Channel.GetFundTrailerByAgentGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Sends only the group code. Compared with the two-key lookup above, the result can hold
        ''' the trailer rows of several funds.
        ''' </summary>
        Public Function GetFundTrailerByAgentGrpCode(ByVal v_sAgentGroupCode As String) As CalteNia.RS_ReportingService.dsAgent.AgentFundTrailerCalsavoDataTable
            Dim inValue As GetFundTrailerByAgentGrpCodeRequest = New GetFundTrailerByAgentGrpCodeRequest()
            inValue.v_sAgentGroupCode = v_sAgentGroupCode
            Dim retVal As GetFundTrailerByAgentGrpCodeResponse = CType(Me,IAgentService).GetFundTrailerByAgentGrpCode(inValue)
            Return retVal.GetFundTrailerByAgentGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Keeps the operation's own name; overload resolution on the request type separates it
        ''' from the two-string helper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAgentGroupAssignByAgentGrpCodeNAgentCode(ByVal request As GetAgentGroupAssignByAgentGrpCodeNAgentCodeRequest) As GetAgentGroupAssignByAgentGrpCodeNAgentCodeResponse Implements IAgentService.GetAgentGroupAssignByAgentGrpCodeNAgentCode
            Return MyBase.Channel.GetAgentGroupAssignByAgentGrpCodeNAgentCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up assignments by group code and agent code together. The two single-key lookups
        ''' below return the same table type for one side only.
        ''' </summary>
        Public Function GetAgentGroupAssignByAgentGrpCodeNAgentCode(ByVal v_sAgentGroupCode As String, ByVal v_sAgentCode As String) As CalteNia.RS_ReportingService.dsAgent.AgentGroupAssignCalsavoDataTable
            Dim inValue As GetAgentGroupAssignByAgentGrpCodeNAgentCodeRequest = New GetAgentGroupAssignByAgentGrpCodeNAgentCodeRequest()
            inValue.v_sAgentGroupCode = v_sAgentGroupCode
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As GetAgentGroupAssignByAgentGrpCodeNAgentCodeResponse = CType(Me,IAgentService).GetAgentGroupAssignByAgentGrpCodeNAgentCode(inValue)
            Return retVal.GetAgentGroupAssignByAgentGrpCodeNAgentCodeResult
        End Function
        
        ''' <summary>
        ''' Passes the request for one agent's assignments straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_GetAgentGroupAssignByAgentCode(ByVal request As GetAgentGroupAssignByAgentCodeRequest) As GetAgentGroupAssignByAgentCodeResponse Implements IAgentService.GetAgentGroupAssignByAgentCode
            Return MyBase.Channel.GetAgentGroupAssignByAgentCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the assignments of one agent across groups, in the same table type as the other
        ''' assignment lookups.
        ''' </summary>
        Public Function GetAgentGroupAssignByAgentCode(ByVal v_sAgentCode As String) As CalteNia.RS_ReportingService.dsAgent.AgentGroupAssignCalsavoDataTable
            Dim inValue As GetAgentGroupAssignByAgentCodeRequest = New GetAgentGroupAssignByAgentCodeRequest()
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As GetAgentGroupAssignByAgentCodeResponse = CType(Me,IAgentService).GetAgentGroupAssignByAgentCode(inValue)
            Return retVal.GetAgentGroupAssignByAgentCodeResult
        End Function
        
        ''' <summary>
        ''' Passes the request for one group's assignments straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IAgentService_GetAgentGroupAssignByAgentGrpCode(ByVal request As GetAgentGroupAssignByAgentGrpCodeRequest) As GetAgentGroupAssignByAgentGrpCodeResponse Implements IAgentService.GetAgentGroupAssignByAgentGrpCode
            Return MyBase.Channel.GetAgentGroupAssignByAgentGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Returns every assignment row the service holds for one group. Unlike the two-key lookup,
        ''' no agent code narrows the result.
        ''' </summary>
        Public Function GetAgentGroupAssignByAgentGrpCode(ByVal v_sAgentGroupCode As String) As CalteNia.RS_ReportingService.dsAgent.AgentGroupAssignCalsavoDataTable
            Dim inValue As GetAgentGroupAssignByAgentGrpCodeRequest = New GetAgentGroupAssignByAgentGrpCodeRequest()
            inValue.v_sAgentGroupCode = v_sAgentGroupCode
            Dim retVal As GetAgentGroupAssignByAgentGrpCodeResponse = CType(Me,IAgentService).GetAgentGroupAssignByAgentGrpCode(inValue)
            Return retVal.GetAgentGroupAssignByAgentGrpCodeResult
        End Function
    End Class
    
    ''' <summary>
    ''' Message contract for the UpdateOrderStatusbyIDArray operation. IsWrapped puts both fields
    ''' inside one wrapper element named after the operation. The wrapper and member namespaces must
    ''' match what the service expects, or the service will not bind the incoming elements to its
    ''' parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateOrderStatusbyIDArray", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateOrderStatusbyIDArrayRequest
        
        ''' <summary>
        ''' Order fixes each element's position in the body, with v_sOrderID first and v_sStatus
        ''' second. IsNullable makes a Nothing value travel as an explicit nil element instead of
        ''' being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderID As String
        
        ''' <summary>
        ''' Sent second because of Order 1; a Nothing status is also sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        '''<summary>
        '''Initializes a new instance of the <see cref="UpdateOrderStatusbyIDArrayRequest"/> class.
        '''</summary>
        Public Sub New()
            ' The serializer needs a parameterless constructor to create the object. Fields left
            ' unset stay Nothing and go out as nil elements.
            MyBase.New
        End Sub
        
        '''<summary>
        '''Initializes a new instance of the <see cref="UpdateOrderStatusbyIDArrayRequest"/> class.
        '''</summary>
        Public Sub New(ByVal v_sOrderID As String, ByVal v_sStatus As String)
            ' Me. is required on the left side because the parameters share the fields' names and
            ' hide them.
            MyBase.New
            Me.v_sOrderID = v_sOrderID
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for UpdateSwitchpadStatusbyIDArray, built the same way as the order status
    ''' request but with a switch identifier as its first element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSwitchpadStatusbyIDArray", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSwitchpadStatusbyIDArrayRequest
        
        ''' <summary>
        ''' Order 0 makes this the first element inside the wrapper, and IsNullable sends Nothing as
        ''' a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSwitchID As String
        
        ''' <summary>
        ''' Second element in the body; it has the same field name and position as in the order
        ''' status request, but it lives under a different wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        '''<summary>
        '''Initializes a new instance of the <see cref="UpdateSwitchpadStatusbyIDArrayRequest"/>
        '''class.
        '''</summary>
        Public Sub New()
            ' Leaves both fields Nothing for the serializer to fill, or for the caller to set
            ' before sending.
            MyBase.New
        End Sub
        
        '''<summary>
        '''Initializes a new instance of the <see cref="UpdateSwitchpadStatusbyIDArrayRequest"/>
        '''class.
        '''</summary>
        Public Sub New(ByVal v_sSwitchID As String, ByVal v_sStatus As String)
            ' Copies both arguments into the fields that share their names; Me. tells each field
            ' apart from its parameter.
            MyBase.New
            Me.v_sSwitchID = v_sSwitchID
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for ReverseUnitTrn. Unlike the two status requests, it mixes a nullable
    ''' string with a Date value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseUnitTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReverseUnitTrnRequest
        
        ''' <summary>
        ''' The transaction identifier comes first in the body; a Nothing identifier is sent as a
        ''' nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnID As String
        
        ''' <summary>
        ''' There is no IsNullable here because Date is a value type, so this element is always
        ''' sent. If it is never assigned, it goes out as Date's default value, serialized like any
        ''' other date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtRevDate As Date
        
        '''<summary>
        '''Initializes a new instance of the <see cref="ReverseUnitTrnRequest"/> class.
        '''</summary>
        Public Sub New()
            ' Leaves v_sTrnID Nothing and v_dtRevDate at its default, which the service still
            ' receives as a real date.
            MyBase.New
        End Sub
        
        '''<summary>
        '''Initializes a new instance of the <see cref="ReverseUnitTrnRequest"/> class.
        '''</summary>
        Public Sub New(ByVal v_sTrnID As String, ByVal v_dtRevDate As Date)
            ' Sets both fields from the arguments. v_dtRevDate is a value copy, so later changes
            ' to the caller's variable do not affect the request.
            MyBase.New
            Me.v_sTrnID = v_sTrnID
            Me.v_dtRevDate = v_dtRevDate
        End Sub
    End Class
End Namespace
