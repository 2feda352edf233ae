' Calls a remote agent service through WCF, using a client built on ClientBase(Of IAgentService)
' that forwards every operation to the channel the base class opens, either from configuration or
' from a supplied binding and address. Every operation but one has two forms. The message form
' implements the interface member and passes a request object straight to the channel. The
' plain-parameter overload packs its arguments into that request, calls back through an interface
' cast, and unwraps the single result field. Lookups return typed dsAgent tables, while update,
' delete, pair and payment calls send tables or keys and return nothing. All calls on one instance
' share its channel, so a communication failure that faults it affects every later call, and a new
' client instance is needed.
Namespace RS_AgentService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class AgentServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_AgentService.IAgentService)
        Implements CalteNia.RS_AgentService.IAgentService
        
        ''' <summary>
        ''' Picks the endpoint from application configuration by contract alone. If configuration
        ''' holds no client endpoint for IAgentService, or more than one, ClientBase throws, and one
        ''' of the named-endpoint constructors below must be used instead.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match the name attribute of a client endpoint in configuration. The
        ''' binding, address and behaviors all come from that one entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviors still come from the named configuration entry, but this address
        ''' replaces the configured one, so one config entry can point at another server. An address
        ''' that is not a valid absolute URI makes construction throw.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except that an EndpointAddress can also carry an identity
        ''' and address headers for the target.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry. The caller builds the binding in code, so message size
        ''' quotas, timeouts and security for the table payloads these operations move must be set
        ''' on that binding before it is passed here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message form: the request object goes to MyBase.Channel unchanged. The base class
        ''' creates and opens the channel on first use, so the first call on a new instance pays the
        ''' connection cost and also surfaces any endpoint configuration error. The EditorBrowsable
        ''' attribute hides this method from default IntelliSense, steering callers to the plain
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetAgentbyAgentCode(ByVal request As CalteNia.RS_AgentService.GetAgentbyAgentCodeRequest) As CalteNia.RS_AgentService.GetAgentbyAgentCodeResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentbyAgentCode
            ' Communication errors, timeouts and service faults raised by the channel propagate to
            ' the caller. No member of this class catches, logs or retries them.
            Return MyBase.Channel.GetAgentbyAgentCode(request)
        End Function
        
        ''' <summary>
        ''' Wraps the agent code in a request, calls the interface member and returns only the
        ''' result table. The code is sent as given, with no trimming or Nothing check on the
        ''' client, so any validation happens on the service side.
        ''' </summary>
        Public Function GetAgentbyAgentCode(ByVal v_sAgentCode As String) As dsAgent.AgentCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentbyAgentCodeRequest = New CalteNia.RS_AgentService.GetAgentbyAgentCodeRequest()
            inValue.v_sAgentCode = v_sAgentCode
            ' The interface member is implemented here as
            ' RS_AgentService_IAgentService_GetAgentbyAgentCode. Casting Me to IAgentService is
            ' how this overload reaches it, so any change made in that method also applies to this
            ' one.
            Dim retVal As CalteNia.RS_AgentService.GetAgentbyAgentCodeResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentbyAgentCode(inValue)
            ' The response wrapper is dropped and its result table is returned as a standalone
            ' table. It is not merged into any local dsAgent instance, so a caller holding a
            ' dataset must add or merge the table itself.
            Return retVal.GetAgentbyAgentCodeResult
        End Function
        
        ''' <summary>
        ''' Message form for the ranking lookup. It forwards to the channel exactly like the agent
        ''' lookup above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetAgentRankingDetails(ByVal request As CalteNia.RS_AgentService.GetAgentRankingDetailsRequest) As CalteNia.RS_AgentService.GetAgentRankingDetailsResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentRankingDetails
            Return MyBase.Channel.GetAgentRankingDetails(request)
        End Function
        
        ''' <summary>
        ''' The request field for this lookup is v_sAgent, not v_sAgentCode as in
        ''' GetAgentbyAgentCode. The argument is assigned to it unchanged.
        ''' </summary>
        Public Function GetAgentRankingDetails(ByVal v_sAgent As String) As dsAgent.AgentRankingDetailsDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentRankingDetailsRequest = New CalteNia.RS_AgentService.GetAgentRankingDetailsRequest()
            inValue.v_sAgent = v_sAgent
            Dim retVal As CalteNia.RS_AgentService.GetAgentRankingDetailsResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentRankingDetails(inValue)
            Return retVal.GetAgentRankingDetailsResult
        End Function
        
        ''' <summary>
        ''' Message form for the commission category lookup. It reaches the channel directly and is
        ''' hidden from default IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetAgentComCategorybyAgentComCat(ByVal request As CalteNia.RS_AgentService.GetAgentComCategorybyAgentComCatRequest) As CalteNia.RS_AgentService.GetAgentComCategorybyAgentComCatResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentComCategorybyAgentComCat
            Return MyBase.Channel.GetAgentComCategorybyAgentComCat(request)
        End Function
        
        ''' <summary>
        ''' Looks up one agent commission category by its code. The result table is the same type
        ''' that UpdateAgentCommCat accepts, so it can be edited and sent back.
        ''' </summary>
        Public Function GetAgentComCategorybyAgentComCat(ByVal v_sAgentComCat As String) As dsAgent.AgentComCategoryCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentComCategorybyAgentComCatRequest = New CalteNia.RS_AgentService.GetAgentComCategorybyAgentComCatRequest()
            inValue.v_sAgentComCat = v_sAgentComCat
            Dim retVal As CalteNia.RS_AgentService.GetAgentComCategorybyAgentComCatResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentComCategorybyAgentComCat(inValue)
            Return retVal.GetAgentComCategorybyAgentComCatResult
        End Function
        
        ''' <summary>
        ''' Message form for the agent type lookup, forwarding the request object to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetAgentTypebyAgentType(ByVal request As CalteNia.RS_AgentService.GetAgentTypebyAgentTypeRequest) As CalteNia.RS_AgentService.GetAgentTypebyAgentTypeResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentTypebyAgentType
            Return MyBase.Channel.GetAgentTypebyAgentType(request)
        End Function
        
        ''' <summary>
        ''' Returns the AgentTypeCalsavo table for one type code. That table type is what
        ''' UpdateAgentTypeCalsavo accepts for write-back.
        ''' </summary>
        Public Function GetAgentTypebyAgentType(ByVal v_sAgentType As String) As dsAgent.AgentTypeCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentTypebyAgentTypeRequest = New CalteNia.RS_AgentService.GetAgentTypebyAgentTypeRequest()
            inValue.v_sAgentType = v_sAgentType
            Dim retVal As CalteNia.RS_AgentService.GetAgentTypebyAgentTypeResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentTypebyAgentType(inValue)
            Return retVal.GetAgentTypebyAgentTypeResult
        End Function
        
        ''' <summary>
        ''' Unlike the single-key lookups, this message form has the same public name as its plain
        ''' overload. The two are told apart only by parameter list: one request object versus three
        ''' strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCommChartbyComCatRank(ByVal request As CalteNia.RS_AgentService.GetCommChartbyComCatRankRequest) As CalteNia.RS_AgentService.GetCommChartbyComCatRankResponse Implements CalteNia.RS_AgentService.IAgentService.GetCommChartbyComCatRank
            Return MyBase.Channel.GetCommChartbyComCatRank(request)
        End Function
        
        ''' <summary>
        ''' The three category codes go into request fields in the order fund, agent, account. All
        ''' three are strings, so swapped arguments still compile, and each value is then sent under
        ''' another field's name.
        ''' </summary>
        Public Function GetCommChartbyComCatRank(ByVal v_sFundCat As String, ByVal v_sAgentCat As String, ByVal v_sAccountCat As String) As dsAgent.CommChartCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetCommChartbyComCatRankRequest = New CalteNia.RS_AgentService.GetCommChartbyComCatRankRequest()
            inValue.v_sFundCat = v_sFundCat
            inValue.v_sAgentCat = v_sAgentCat
            inValue.v_sAccountCat = v_sAccountCat
            Dim retVal As CalteNia.RS_AgentService.GetCommChartbyComCatRankResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetCommChartbyComCatRank(inValue)
            ' Only the CommChartCalsavo result is returned. The GetCommChartby lookups return this
            ' same table type, so their results can be compared or combined by the caller.
            Return retVal.GetCommChartbyComCatRankResult
        End Function
        
        ''' <summary>
        ''' Message form for the fund-category chart lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetCommChartbyFundCat(ByVal request As CalteNia.RS_AgentService.GetCommChartbyFundCatRequest) As CalteNia.RS_AgentService.GetCommChartbyFundCatResponse Implements CalteNia.RS_AgentService.IAgentService.GetCommChartbyFundCat
            Return MyBase.Channel.GetCommChartbyFundCat(request)
        End Function
        
        ''' <summary>
        ''' Filters on fund category alone, the broadest of the three commission chart lookups. The
        ''' other two add the agent category and then the account category.
        ''' </summary>
        Public Function GetCommChartbyFundCat(ByVal v_sFundCat As String) As dsAgent.CommChartCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetCommChartbyFundCatRequest = New CalteNia.RS_AgentService.GetCommChartbyFundCatRequest()
            inValue.v_sFundCat = v_sFundCat
            Dim retVal As CalteNia.RS_AgentService.GetCommChartbyFundCatResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetCommChartbyFundCat(inValue)
            Return retVal.GetCommChartbyFundCatResult
        End Function
        
        ''' <summary>
        ''' The message form shares its public name with the two-string overload below. Overload
        ''' resolution on the argument type selects between them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCommChartbyFundAgentCat(ByVal request As CalteNia.RS_AgentService.GetCommChartbyFundAgentCatRequest) As CalteNia.RS_AgentService.GetCommChartbyFundAgentCatResponse Implements CalteNia.RS_AgentService.IAgentService.GetCommChartbyFundAgentCat
            Return MyBase.Channel.GetCommChartbyFundAgentCat(request)
        End Function
        
        ''' <summary>
        ''' Fund and agent category together, one step narrower than GetCommChartbyFundCat. It
        ''' returns the same CommChartCalsavo table type.
        ''' </summary>
        Public Function GetCommChartbyFundAgentCat(ByVal v_sFundCat As String, ByVal v_sAgentCat As String) As dsAgent.CommChartCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetCommChartbyFundAgentCatRequest = New CalteNia.RS_AgentService.GetCommChartbyFundAgentCatRequest()
            inValue.v_sFundCat = v_sFundCat
            inValue.v_sAgentCat = v_sAgentCat
            Dim retVal As CalteNia.RS_AgentService.GetCommChartbyFundAgentCatResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetCommChartbyFundAgentCat(inValue)
            Return retVal.GetCommChartbyFundAgentCatResult
        End Function
        
        ''' <summary>
        ''' The message form keeps the operation name as spelled in the interface,
        ''' GetCommRalationshipbyMstSubRankAgentCom, and shares it with the typed overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCommRalationshipbyMstSubRankAgentCom(ByVal request As CalteNia.RS_AgentService.GetCommRalationshipbyMstSubRankAgentComRequest) As CalteNia.RS_AgentService.GetCommRalationshipbyMstSubRankAgentComResponse Implements CalteNia.RS_AgentService.IAgentService.GetCommRalationshipbyMstSubRankAgentCom
            Return MyBase.Channel.GetCommRalationshipbyMstSubRankAgentCom(request)
        End Function
        
        ''' <summary>
        ''' Ranks are Integer here, so no string conversion happens on the client. For example,
        ''' arguments 3, 2 and a category code produce a request with v_iMstRank 3, v_iSubRank 2 and
        ''' v_sAgentComCat set to that code, all sent in one channel call.
        ''' </summary>
        Public Function GetCommRalationshipbyMstSubRankAgentCom(ByVal v_iMstRank As Integer, ByVal v_iSubRank As Integer, ByVal v_sAgentComCat As String) As dsAgent.CommRelationshipCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetCommRalationshipbyMstSubRankAgentComRequest = New CalteNia.RS_AgentService.GetCommRalationshipbyMstSubRankAgentComRequest()
            inValue.v_iMstRank = v_iMstRank
            inValue.v_iSubRank = v_iSubRank
            inValue.v_sAgentComCat = v_sAgentComCat
            Dim retVal As CalteNia.RS_AgentService.GetCommRalationshipbyMstSubRankAgentComResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetCommRalationshipbyMstSubRankAgentCom(inValue)
            ' The result is a CommRelationshipCalsavo table, the same type UpdateCommRelationshiop
            ' sends back.
            Return retVal.GetCommRalationshipbyMstSubRankAgentComResult
        End Function
        
        ''' <summary>
        ''' Message form for the account history over a period. It shares its name with the two-date
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAgentAccountHist(ByVal request As CalteNia.RS_AgentService.GetAgentAccountHistRequest) As CalteNia.RS_AgentService.GetAgentAccountHistResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentAccountHist
            Return MyBase.Channel.GetAgentAccountHist(request)
        End Function
        
        ''' <summary>
        ''' The two dates bound a period: v_dtLstCloseDate is passed first and v_dtCloseDate second.
        ''' Date is a value type, so an unset argument still sends a value. The client does not
        ''' check that the first date precedes the second.
        ''' </summary>
        Public Function GetAgentAccountHist(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDate As Date) As dsAgent.v_AgentAccountHstDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentAccountHistRequest = New CalteNia.RS_AgentService.GetAgentAccountHistRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDate = v_dtCloseDate
            Dim retVal As CalteNia.RS_AgentService.GetAgentAccountHistResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentAccountHist(inValue)
            Return retVal.GetAgentAccountHistResult
        End Function
        
        ''' <summary>
        ''' Message form for the override history. The request field name keeps the capitalisation
        ''' v_dtCloseDAte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAgentOverrideHst(ByVal request As CalteNia.RS_AgentService.GetAgentOverrideHstRequest) As CalteNia.RS_AgentService.GetAgentOverrideHstResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentOverrideHst
            Return MyBase.Channel.GetAgentOverrideHst(request)
        End Function
        
        ''' <summary>
        ''' Same period arguments and order as GetAgentAccountHist, returning the override history
        ''' view table instead of the account history one.
        ''' </summary>
        Public Function GetAgentOverrideHst(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date) As dsAgent.v_AgentOverrideHistoryDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentOverrideHstRequest = New CalteNia.RS_AgentService.GetAgentOverrideHstRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDAte = v_dtCloseDAte
            Dim retVal As CalteNia.RS_AgentService.GetAgentOverrideHstResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentOverrideHst(inValue)
            Return retVal.GetAgentOverrideHstResult
        End Function
        
        ''' <summary>
        ''' Message form for the agent table update. The response type exists, but the plain
        ''' overload never reads it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateAgentCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgentCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgentCalsavoResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateAgentCalsavo
            Return MyBase.Channel.UpdateAgentCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole table as the single request field. DataTable serialization carries each
        ''' row's RowState, and for modified rows their original values as well, so what the service
        ''' can act on depends on the table's pending state. Rows already accepted with
        ''' AcceptChanges look unchanged, and rows removed with Remove instead of Delete are not
        ''' sent at all.
        ''' </summary>
        Public Sub UpdateAgentCalsavo(ByVal v_DT As dsAgent.AgentCalsavoDataTable)
            Dim inValue As CalteNia.RS_AgentService.UpdateAgentCalsavoRequest = New CalteNia.RS_AgentService.UpdateAgentCalsavoRequest()
            inValue.v_DT = v_DT
            ' The response is discarded, so success is known only by the absence of an exception.
            ' The local table's row states are left as they were, and accepting them after a
            ' successful call is up to the caller.
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateAgentCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the agent history update, forwarding the request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateAgentCalsavoHst(ByVal request As CalteNia.RS_AgentService.UpdateAgentCalsavoHstRequest) As CalteNia.RS_AgentService.UpdateAgentCalsavoHstResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateAgentCalsavoHst
            Return MyBase.Channel.UpdateAgentCalsavoHst(request)
        End Function
        
        ''' <summary>
        ''' Same transport rules as UpdateAgentCalsavo: pending row changes travel with the table, and
        ''' the response is discarded.
        ''' </summary>
        Public Sub UpdateAgentCalsavoHst(ByVal v_DT As dsAgent.AgentCalsavoHstDataTable)
            Dim inValue As CalteNia.RS_AgentService.UpdateAgentCalsavoHstRequest = New CalteNia.RS_AgentService.UpdateAgentCalsavoHstRequest()
            inValue.v_DT = v_DT
            ' This is a separate request from UpdateAgentCalsavo on the same channel. Nothing in
            ' this class makes an agent update and its history update succeed or fail together.
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateAgentCalsavoHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the delete by agent code. The response carries nothing that the plain
        ''' overload uses.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_DeleteAgentSdfbyAgentCode(ByVal request As CalteNia.RS_AgentService.DeleteAgentSdfbyAgentCodeRequest) As CalteNia.RS_AgentService.DeleteAgentSdfbyAgentCodeResponse Implements CalteNia.RS_AgentService.IAgentService.DeleteAgentSdfbyAgentCode
            Return MyBase.Channel.DeleteAgentSdfbyAgentCode(request)
        End Function
        
        ''' <summary>
        ''' Deletes by key only, with no table sent. Because nothing is returned, a code that
        ''' matches no rows cannot be told apart from a successful delete on the client.
        ''' </summary>
        Public Sub DeleteAgentSdfbyAgentCode(ByVal v_sAgent As String)
            Dim inValue As CalteNia.RS_AgentService.DeleteAgentSdfbyAgentCodeRequest = New CalteNia.RS_AgentService.DeleteAgentSdfbyAgentCodeRequest()
            inValue.v_sAgent = v_sAgent
            CType(Me,CalteNia.RS_AgentService.IAgentService).DeleteAgentSdfbyAgentCode(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for deleting a commission category.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_DeleteAgentCommCategory(ByVal request As CalteNia.RS_AgentService.DeleteAgentCommCategoryRequest) As CalteNia.RS_AgentService.DeleteAgentCommCategoryResponse Implements CalteNia.RS_AgentService.IAgentService.DeleteAgentCommCategory
            Return MyBase.Channel.DeleteAgentCommCategory(request)
        End Function
        
        ''' <summary>
        ''' Deletes by the commission category code given in v_sAgentComm. As with the agent delete,
        ''' only an exception signals failure, and a Nothing code is sent without a client check.
        ''' </summary>
        Public Sub DeleteAgentCommCategory(ByVal v_sAgentComm As String)
            Dim inValue As CalteNia.RS_AgentService.DeleteAgentCommCategoryRequest = New CalteNia.RS_AgentService.DeleteAgentCommCategoryRequest()
            inValue.v_sAgentComm = v_sAgentComm
            CType(Me,CalteNia.RS_AgentService.IAgentService).DeleteAgentCommCategory(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the commission category update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateAgentCommCat(ByVal request As CalteNia.RS_AgentService.UpdateAgentCommCatRequest) As CalteNia.RS_AgentService.UpdateAgentCommCatResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateAgentCommCat
            Return MyBase.Channel.UpdateAgentCommCat(request)
        End Function
        
        ''' <summary>
        ''' Pending row states in the table are what reach the service, as in UpdateAgentCalsavo.
        ''' </summary>
        Public Sub UpdateAgentCommCat(ByVal v_DT As dsAgent.AgentComCategoryCalsavoDataTable)
            ' The table type matches the result of GetAgentComCategorybyAgentComCat, so a
            ' looked-up category can be edited and passed straight here.
            Dim inValue As CalteNia.RS_AgentService.UpdateAgentCommCatRequest = New CalteNia.RS_AgentService.UpdateAgentCommCatRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateAgentCommCat(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the agent type update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateAgentTypeCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgentTypeCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgentTypeCalsavoResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateAgentTypeCalsavo
            Return MyBase.Channel.UpdateAgentTypeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Same table transport rules as UpdateAgentCalsavo.
        ''' </summary>
        Public Sub UpdateAgentTypeCalsavo(ByVal v_DT As dsAgent.AgentTypeCalsavoDataTable)
            ' The table type matches the result of GetAgentTypebyAgentType, supporting a look up,
            ' edit and send round trip.
            Dim inValue As CalteNia.RS_AgentService.UpdateAgentTypeCalsavoRequest = New CalteNia.RS_AgentService.UpdateAgentTypeCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateAgentTypeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the commission chart update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateCommChart(ByVal request As CalteNia.RS_AgentService.UpdateCommChartRequest) As CalteNia.RS_AgentService.UpdateCommChartResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateCommChart
            Return MyBase.Channel.UpdateCommChart(request)
        End Function
        
        ''' <summary>
        ''' Uses the same table transport as UpdateAgentCalsavo, with row states deciding what the
        ''' service sees. The CommChartCalsavo type matches what the three GetCommChartby lookups
        ''' return, so a table from any of them can be edited and sent here.
        ''' </summary>
        Public Sub UpdateCommChart(ByVal v_DT As dsAgent.CommChartCalsavoDataTable)
            Dim inValue As CalteNia.RS_AgentService.UpdateCommChartRequest = New CalteNia.RS_AgentService.UpdateCommChartRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateCommChart(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the relationship update. The operation name UpdateCommRelationshiop is
        ''' used as spelled in the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateCommRelationshiop(ByVal request As CalteNia.RS_AgentService.UpdateCommRelationshiopRequest) As CalteNia.RS_AgentService.UpdateCommRelationshiopResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateCommRelationshiop
            Return MyBase.Channel.UpdateCommRelationshiop(request)
        End Function
        
        ''' <summary>
        ''' Sends a CommRelationshipCalsavo table, the type returned by
        ''' GetCommRalationshipbyMstSubRankAgentCom, using the same row-state transport as the other
        ''' table updates. Nothing is returned.
        ''' </summary>
        Public Sub UpdateCommRelationshiop(ByVal v_DT As dsAgent.CommRelationshipCalsavoDataTable)
            Dim inValue As CalteNia.RS_AgentService.UpdateCommRelationshiopRequest = New CalteNia.RS_AgentService.UpdateCommRelationshiopRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateCommRelationshiop(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the agent group update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateAgentGroupCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgentGroupCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgentGroupCalsavoResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateAgentGroupCalsavo
            Return MyBase.Channel.UpdateAgentGroupCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Same table transport rules as UpdateAgentCalsavo.
        ''' </summary>
        Public Sub UpdateAgentGroupCalsavo(ByVal v_DT As dsAgent.AgentGroupCalsavoDataTable)
            ' The table type matches GetAgentGroupByAgentGrpCode, so a group read by its code can
            ' be edited and sent back here.
            Dim inValue As CalteNia.RS_AgentService.UpdateAgentGroupCalsavoRequest = New CalteNia.RS_AgentService.UpdateAgentGroupCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateAgentGroupCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the fund trailer update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateAgentFundTrailerCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgentFundTrailerCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgentFundTrailerCalsavoResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateAgentFundTrailerCalsavo
            Return MyBase.Channel.UpdateAgentFundTrailerCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Same table transport rules as UpdateAgentCalsavo.
        ''' </summary>
        Public Sub UpdateAgentFundTrailerCalsavo(ByVal v_DT As dsAgent.AgentFundTrailerCalsavoDataTable)
            ' Takes the AgentFundTrailerCalsavo type returned by both GetFundTrailerByAgentGrpCode
            ' lookups, whether filtered by group alone or by group and fund.
            Dim inValue As CalteNia.RS_AgentService.UpdateAgentFundTrailerCalsavoRequest = New CalteNia.RS_AgentService.UpdateAgentFundTrailerCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateAgentFundTrailerCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the group assignment update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateAgentGroupAssignCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgentGroupAssignCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgentGroupAssignCalsavoResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateAgentGroupAssignCalsavo
            Return MyBase.Channel.UpdateAgentGroupAssignCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Same table transport rules as UpdateAgentCalsavo.
        ''' </summary>
        Public Sub UpdateAgentGroupAssignCalsavo(ByVal v_DT As dsAgent.AgentGroupAssignCalsavoDataTable)
            ' Takes the AgentGroupAssignCalsavo type returned by all three GetAgentGroupAssignBy
            ' lookups, so a table from any of them can be written back.
            Dim inValue As CalteNia.RS_AgentService.UpdateAgentGroupAssignCalsavoRequest = New CalteNia.RS_AgentService.UpdateAgentGroupAssignCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateAgentGroupAssignCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the group lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetAgentGroupByAgentGrpCode(ByVal request As CalteNia.RS_AgentService.GetAgentGroupByAgentGrpCodeRequest) As CalteNia.RS_AgentService.GetAgentGroupByAgentGrpCodeResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentGroupByAgentGrpCode
            Return MyBase.Channel.GetAgentGroupByAgentGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Reads one agent group by its group code. The request field is v_sAgentGroupCode, the
        ''' same field name used by the fund trailer and group assignment lookups.
        ''' </summary>
        Public Function GetAgentGroupByAgentGrpCode(ByVal v_sAgentGroupCode As String) As dsAgent.AgentGroupCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentGroupByAgentGrpCodeRequest = New CalteNia.RS_AgentService.GetAgentGroupByAgentGrpCodeRequest()
            inValue.v_sAgentGroupCode = v_sAgentGroupCode
            Dim retVal As CalteNia.RS_AgentService.GetAgentGroupByAgentGrpCodeResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentGroupByAgentGrpCode(inValue)
            Return retVal.GetAgentGroupByAgentGrpCodeResult
        End Function
        
        ''' <summary>
        ''' The message form shares its public name with the two-key overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundTrailerByAgentGrpCodeNFundCode(ByVal request As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeNFundCodeRequest) As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeNFundCodeResponse Implements CalteNia.RS_AgentService.IAgentService.GetFundTrailerByAgentGrpCodeNFundCode
            Return MyBase.Channel.GetFundTrailerByAgentGrpCodeNFundCode(request)
        End Function
        
        ''' <summary>
        ''' Narrows the fund trailer lookup to one group and one fund. The arguments go into
        ''' v_sAgentGroupCode and then v_sFundCode, and since both are strings, swapping them still
        ''' compiles.
        ''' </summary>
        Public Function GetFundTrailerByAgentGrpCodeNFundCode(ByVal v_sAgentGroupCode As String, ByVal v_sFundCode As String) As dsAgent.AgentFundTrailerCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeNFundCodeRequest = New CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeNFundCodeRequest()
            inValue.v_sAgentGroupCode = v_sAgentGroupCode
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeNFundCodeResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetFundTrailerByAgentGrpCodeNFundCode(inValue)
            Return retVal.GetFundTrailerByAgentGrpCodeNFundCodeResult
        End Function
        
        ''' <summary>
        ''' Message form for the fund trailer lookup by group only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetFundTrailerByAgentGrpCode(ByVal request As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeRequest) As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeResponse Implements CalteNia.RS_AgentService.IAgentService.GetFundTrailerByAgentGrpCode
            Return MyBase.Channel.GetFundTrailerByAgentGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Returns every fund trailer row the service holds for the group, in the same table type
        ''' as the group-and-fund lookup.
        ''' </summary>
        Public Function GetFundTrailerByAgentGrpCode(ByVal v_sAgentGroupCode As String) As dsAgent.AgentFundTrailerCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeRequest = New CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeRequest()
            inValue.v_sAgentGroupCode = v_sAgentGroupCode
            Dim retVal As CalteNia.RS_AgentService.GetFundTrailerByAgentGrpCodeResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetFundTrailerByAgentGrpCode(inValue)
            Return retVal.GetFundTrailerByAgentGrpCodeResult
        End Function
        
        ''' <summary>
        ''' The message form shares its public name with the group-and-agent overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAgentGroupAssignByAgentGrpCodeNAgentCode(ByVal request As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeNAgentCodeRequest) As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeNAgentCodeResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentGroupAssignByAgentGrpCodeNAgentCode
            Return MyBase.Channel.GetAgentGroupAssignByAgentGrpCodeNAgentCode(request)
        End Function
        
        ''' <summary>
        ''' Filters group assignments on both keys, group code first and agent code second. It is
        ''' the narrowest of the three assignment lookups.
        ''' </summary>
        Public Function GetAgentGroupAssignByAgentGrpCodeNAgentCode(ByVal v_sAgentGroupCode As String, ByVal v_sAgentCode As String) As dsAgent.AgentGroupAssignCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeNAgentCodeRequest = New CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeNAgentCodeRequest()
            inValue.v_sAgentGroupCode = v_sAgentGroupCode
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeNAgentCodeResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentGroupAssignByAgentGrpCodeNAgentCode(inValue)
            Return retVal.GetAgentGroupAssignByAgentGrpCodeNAgentCodeResult
        End Function
        
        ''' <summary>
        ''' Message form for the assignments of one agent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetAgentGroupAssignByAgentCode(ByVal request As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentCodeRequest) As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentCodeResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentGroupAssignByAgentCode
            Return MyBase.Channel.GetAgentGroupAssignByAgentCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the assignments for one agent code across groups, the agent-side counterpart of
        ''' GetAgentGroupAssignByAgentGrpCode.
        ''' </summary>
        Public Function GetAgentGroupAssignByAgentCode(ByVal v_sAgentCode As String) As dsAgent.AgentGroupAssignCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentCodeRequest = New CalteNia.RS_AgentService.GetAgentGroupAssignByAgentCodeRequest()
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentCodeResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentGroupAssignByAgentCode(inValue)
            Return retVal.GetAgentGroupAssignByAgentCodeResult
        End Function
        
        ''' <summary>
        ''' Message form for the assignments within one group.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetAgentGroupAssignByAgentGrpCode(ByVal request As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeRequest) As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentGroupAssignByAgentGrpCode
            Return MyBase.Channel.GetAgentGroupAssignByAgentGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the assignments under one group code, using the same table type as the other two
        ''' assignment lookups.
        ''' </summary>
        Public Function GetAgentGroupAssignByAgentGrpCode(ByVal v_sAgentGroupCode As String) As dsAgent.AgentGroupAssignCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeRequest = New CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeRequest()
            inValue.v_sAgentGroupCode = v_sAgentGroupCode
            Dim retVal As CalteNia.RS_AgentService.GetAgentGroupAssignByAgentGrpCodeResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentGroupAssignByAgentGrpCode(inValue)
            Return retVal.GetAgentGroupAssignByAgentGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Message form for the trailer commission update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateTrailerCommCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateTrailerCommCalsavoRequest) As CalteNia.RS_AgentService.UpdateTrailerCommCalsavoResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateTrailerCommCalsavo
            Return MyBase.Channel.UpdateTrailerCommCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Same table transport rules as UpdateAgentCalsavo.
        ''' </summary>
        Public Sub UpdateTrailerCommCalsavo(ByVal v_DT As dsAgent.TrailerCommCalsavoDataTable)
            ' The table type matches GetTrailerCommByFundNAgentCommCat, so its result can be
            ' edited and written back through the same row-state transport.
            Dim inValue As CalteNia.RS_AgentService.UpdateTrailerCommCalsavoRequest = New CalteNia.RS_AgentService.UpdateTrailerCommCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateTrailerCommCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' The message form shares its name with the four-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrailerCommByFundNAgentCommCat(ByVal request As CalteNia.RS_AgentService.GetTrailerCommByFundNAgentCommCatRequest) As CalteNia.RS_AgentService.GetTrailerCommByFundNAgentCommCatResponse Implements CalteNia.RS_AgentService.IAgentService.GetTrailerCommByFundNAgentCommCat
            Return MyBase.Channel.GetTrailerCommByFundNAgentCommCat(request)
        End Function
        
        ''' <summary>
        ''' Takes four filters. The rank is a String here, unlike the Integer ranks of the
        ''' relationship lookup, so a caller holding an integer rank must convert it first. The
        ''' effective date is sent as a Date value under the field v_dtEffectiveDdate.
        ''' </summary>
        Public Function GetTrailerCommByFundNAgentCommCat(ByVal v_sFundCommCat As String, ByVal v_sAgentCommCat As String, ByVal v_sRank As String, ByVal v_dtEffectiveDdate As Date) As dsAgent.TrailerCommCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetTrailerCommByFundNAgentCommCatRequest = New CalteNia.RS_AgentService.GetTrailerCommByFundNAgentCommCatRequest()
            inValue.v_sFundCommCat = v_sFundCommCat
            inValue.v_sAgentCommCat = v_sAgentCommCat
            inValue.v_sRank = v_sRank
            inValue.v_dtEffectiveDdate = v_dtEffectiveDdate
            Dim retVal As CalteNia.RS_AgentService.GetTrailerCommByFundNAgentCommCatResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetTrailerCommByFundNAgentCommCat(inValue)
            Return retVal.GetTrailerCommByFundNAgentCommCatResult
        End Function
        
        ''' <summary>
        ''' Message form for the per-agent commission summary at a close date.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAgentAccountSummary(ByVal request As CalteNia.RS_AgentService.GetAgentAccountSummaryRequest) As CalteNia.RS_AgentService.GetAgentAccountSummaryResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentAccountSummary
            Return MyBase.Channel.GetAgentAccountSummary(request)
        End Function
        
        ''' <summary>
        ''' The arguments are the close date first and then the agent code. GetAgentPaymentTran
        ''' takes the same two values in the opposite order, so check the order when moving calls
        ''' between the two.
        ''' </summary>
        Public Function GetAgentAccountSummary(ByVal v_dtCloseDate As Date, ByVal v_sAgentCode As String) As dsAgent.spGetAgentAccountCommSumDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentAccountSummaryRequest = New CalteNia.RS_AgentService.GetAgentAccountSummaryRequest()
            inValue.v_dtCloseDate = v_dtCloseDate
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As CalteNia.RS_AgentService.GetAgentAccountSummaryResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentAccountSummary(inValue)
            Return retVal.GetAgentAccountSummaryResult
        End Function
        
        ''' <summary>
        ''' Message form for the per-agent commission details. It pairs with the summary call above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAgentAccountDetails(ByVal request As CalteNia.RS_AgentService.GetAgentAccountDetailsRequest) As CalteNia.RS_AgentService.GetAgentAccountDetailsResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentAccountDetails
            Return MyBase.Channel.GetAgentAccountDetails(request)
        End Function
        
        ''' <summary>
        ''' Same arguments and order as GetAgentAccountSummary, returning detail rows instead of
        ''' summed ones. The two are separate requests, so nothing ties them to one consistent
        ''' snapshot.
        ''' </summary>
        Public Function GetAgentAccountDetails(ByVal v_dtCloseDate As Date, ByVal v_sAgentCode As String) As dsAgent.spGetAgentAccountCommDetailsDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentAccountDetailsRequest = New CalteNia.RS_AgentService.GetAgentAccountDetailsRequest()
            inValue.v_dtCloseDate = v_dtCloseDate
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As CalteNia.RS_AgentService.GetAgentAccountDetailsResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentAccountDetails(inValue)
            Return retVal.GetAgentAccountDetailsResult
        End Function
        
        ''' <summary>
        ''' Message form for the agent listing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetAgentListing(ByVal request As CalteNia.RS_AgentService.GetAgentListingRequest) As CalteNia.RS_AgentService.GetAgentListingResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentListing
            Return MyBase.Channel.GetAgentListing(request)
        End Function
        
        ''' <summary>
        ''' Sends a single agent code and returns the listing table. Any meaning of a blank or
        ''' Nothing code is decided by the service, since the client passes it through unchecked.
        ''' </summary>
        Public Function GetAgentListing(ByVal v_sAgentCode As String) As dsAgent.spGetAgentListingDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentListingRequest = New CalteNia.RS_AgentService.GetAgentListingRequest()
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As CalteNia.RS_AgentService.GetAgentListingResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentListing(inValue)
            Return retVal.GetAgentListingResult
        End Function
        
        ''' <summary>
        ''' Message form for recording payments. It shares its name with the three-argument
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddAgentPayment(ByVal request As CalteNia.RS_AgentService.AddAgentPaymentRequest) As CalteNia.RS_AgentService.AddAgentPaymentResponse Implements CalteNia.RS_AgentService.IAgentService.AddAgentPayment
            Return MyBase.Channel.AddAgentPayment(request)
        End Function
        
        ''' <summary>
        ''' Unlike the update methods, this takes an untyped DataTable, so the client enforces no
        ''' schema. Whatever columns the caller builds are serialized as they are, and a mismatched
        ''' layout surfaces only as an error from the service. The payment and close dates travel in
        ''' the same request as the table.
        ''' </summary>
        Public Sub AddAgentPayment(ByVal v_DT As System.Data.DataTable, ByVal v_dtPaymentDate As Date, ByVal v_dtCloseDate As Date)
            Dim inValue As CalteNia.RS_AgentService.AddAgentPaymentRequest = New CalteNia.RS_AgentService.AddAgentPaymentRequest()
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            inValue.v_dtCloseDate = v_dtCloseDate
            CType(Me,CalteNia.RS_AgentService.IAgentService).AddAgentPayment(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for reversing payments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RevAgentPayment(ByVal request As CalteNia.RS_AgentService.RevAgentPaymentRequest) As CalteNia.RS_AgentService.RevAgentPaymentResponse Implements CalteNia.RS_AgentService.IAgentService.RevAgentPayment
            Return MyBase.Channel.RevAgentPayment(request)
        End Function
        
        ''' <summary>
        ''' Also takes an untyped table, plus a single reversal date. Nothing comes back, so the
        ''' caller must query again, for example with GetAgentPaymentTran, to see the effect.
        ''' </summary>
        Public Sub RevAgentPayment(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevDate As Date)
            Dim inValue As CalteNia.RS_AgentService.RevAgentPaymentRequest = New CalteNia.RS_AgentService.RevAgentPaymentRequest()
            inValue.v_DT = v_DT
            inValue.v_dtRevDate = v_dtRevDate
            CType(Me,CalteNia.RS_AgentService.IAgentService).RevAgentPayment(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the payment transaction lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAgentPaymentTran(ByVal request As CalteNia.RS_AgentService.GetAgentPaymentTranRequest) As CalteNia.RS_AgentService.GetAgentPaymentTranResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentPaymentTran
            Return MyBase.Channel.GetAgentPaymentTran(request)
        End Function
        
        ''' <summary>
        ''' The agent code comes first and the close date second, the reverse of the summary and
        ''' details lookups.
        ''' </summary>
        Public Function GetAgentPaymentTran(ByVal v_sAgentCode As String, ByVal v_dtCloseDate As Date) As dsAgent.AgentPaymentTrnDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentPaymentTranRequest = New CalteNia.RS_AgentService.GetAgentPaymentTranRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_dtCloseDate = v_dtCloseDate
            Dim retVal As CalteNia.RS_AgentService.GetAgentPaymentTranResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentPaymentTran(inValue)
            Return retVal.GetAgentPaymentTranResult
        End Function
        
        ''' <summary>
        ''' Message form for the trailer history. The operation name GetAgentTrailereHst is used as
        ''' spelled in the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAgentTrailereHst(ByVal request As CalteNia.RS_AgentService.GetAgentTrailereHstRequest) As CalteNia.RS_AgentService.GetAgentTrailereHstResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgentTrailereHst
            Return MyBase.Channel.GetAgentTrailereHst(request)
        End Function
        
        ''' <summary>
        ''' The same two-date period as the account and override history calls, in the same
        ''' last-close then close order, returning the trailer history view table.
        ''' </summary>
        Public Function GetAgentTrailereHst(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date) As dsAgent.v_AgentTrailerHstDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgentTrailereHstRequest = New CalteNia.RS_AgentService.GetAgentTrailereHstRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDAte = v_dtCloseDAte
            Dim retVal As CalteNia.RS_AgentService.GetAgentTrailereHstResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgentTrailereHst(inValue)
            Return retVal.GetAgentTrailereHstResult
        End Function
        
        ''' <summary>
        ''' Message form for the master agent history. It shares its name with the three-argument
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetMasterAgentHst(ByVal request As CalteNia.RS_AgentService.GetMasterAgentHstRequest) As CalteNia.RS_AgentService.GetMasterAgentHstResponse Implements CalteNia.RS_AgentService.IAgentService.GetMasterAgentHst
            Return MyBase.Channel.GetMasterAgentHst(request)
        End Function
        
        ''' <summary>
        ''' Takes a close date, an agent code and a sub-agent code, assigned in that order to the
        ''' request. The two code strings can be swapped without a compile error.
        ''' </summary>
        Public Function GetMasterAgentHst(ByVal v_dtCloseDate As Date, ByVal v_sAgentCode As String, ByVal v_sSubAgentCode As String) As dsAgent.MasterAgentHstDataTable
            Dim inValue As CalteNia.RS_AgentService.GetMasterAgentHstRequest = New CalteNia.RS_AgentService.GetMasterAgentHstRequest()
            inValue.v_dtCloseDate = v_dtCloseDate
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sSubAgentCode = v_sSubAgentCode
            Dim retVal As CalteNia.RS_AgentService.GetMasterAgentHstResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetMasterAgentHst(inValue)
            Return retVal.GetMasterAgentHstResult
        End Function
        
        ''' <summary>
        ''' Message form for the master agent history update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateMasterAgentHst(ByVal request As CalteNia.RS_AgentService.UpdateMasterAgentHstRequest) As CalteNia.RS_AgentService.UpdateMasterAgentHstResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateMasterAgentHst
            Return MyBase.Channel.UpdateMasterAgentHst(request)
        End Function
        
        ''' <summary>
        ''' Same table transport rules as UpdateAgentCalsavo.
        ''' </summary>
        Public Sub UpdateMasterAgentHst(ByVal v_DT As dsAgent.MasterAgentHstDataTable)
            ' The table type matches GetMasterAgentHst, so history rows read for a close date and
            ' agent pair can be edited and sent back here.
            Dim inValue As CalteNia.RS_AgentService.UpdateMasterAgentHstRequest = New CalteNia.RS_AgentService.UpdateMasterAgentHstRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateMasterAgentHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for creating agent pairs. It shares its name with the two-argument
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateAgentPair(ByVal request As CalteNia.RS_AgentService.CreateAgentPairRequest) As CalteNia.RS_AgentService.CreateAgentPairResponse Implements CalteNia.RS_AgentService.IAgentService.CreateAgentPair
            Return MyBase.Channel.CreateAgentPair(request)
        End Function
        
        ''' <summary>
        ''' Sends a start date and a commission category code and returns nothing. Whatever rows the
        ''' service creates must be read back through the lookups.
        ''' </summary>
        Public Sub CreateAgentPair(ByVal v_stDate As Date, ByVal v_sAgentComCat As String)
            Dim inValue As CalteNia.RS_AgentService.CreateAgentPairRequest = New CalteNia.RS_AgentService.CreateAgentPairRequest()
            inValue.v_stDate = v_stDate
            inValue.v_sAgentComCat = v_sAgentComCat
            CType(Me,CalteNia.RS_AgentService.IAgentService).CreateAgentPair(inValue)
        End Sub
        
        ''' <summary>
        ''' The only operation with no request or response wrapper: it takes no arguments, returns
        ''' nothing and implements the interface member directly. So there is no plain overload, and
        ''' the call goes straight to the channel.
        ''' </summary>
        Public Sub CreateAvailCommChart() Implements CalteNia.RS_AgentService.IAgentService.CreateAvailCommChart
            MyBase.Channel.CreateAvailCommChart
        End Sub
        
        ''' <summary>
        ''' Message form for the agency lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetAgencybyAgencyCode(ByVal request As CalteNia.RS_AgentService.GetAgencybyAgencyCodeRequest) As CalteNia.RS_AgentService.GetAgencybyAgencyCodeResponse Implements CalteNia.RS_AgentService.IAgentService.GetAgencybyAgencyCode
            Return MyBase.Channel.GetAgencybyAgencyCode(request)
        End Function
        
        ''' <summary>
        ''' Reads one agency by its code. The result type is the one UpdateAgencyCalsavo accepts.
        ''' </summary>
        Public Function GetAgencybyAgencyCode(ByVal v_sAgencyCode As String) As dsAgent.AgencyCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetAgencybyAgencyCodeRequest = New CalteNia.RS_AgentService.GetAgencybyAgencyCodeRequest()
            inValue.v_sAgencyCode = v_sAgencyCode
            Dim retVal As CalteNia.RS_AgentService.GetAgencybyAgencyCodeResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetAgencybyAgencyCode(inValue)
            Return retVal.GetAgencybyAgencyCodeResult
        End Function
        
        ''' <summary>
        ''' Message form for the agency update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateAgencyCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateAgencyCalsavoRequest) As CalteNia.RS_AgentService.UpdateAgencyCalsavoResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateAgencyCalsavo
            Return MyBase.Channel.UpdateAgencyCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Same table transport rules as UpdateAgentCalsavo.
        ''' </summary>
        Public Sub UpdateAgencyCalsavo(ByVal v_DT As dsAgent.AgencyCalsavoDataTable)
            ' Sends the AgencyCalsavo table returned by GetAgencybyAgencyCode after edits, using
            ' the same row-state transport as the other table updates.
            Dim inValue As CalteNia.RS_AgentService.UpdateAgencyCalsavoRequest = New CalteNia.RS_AgentService.UpdateAgencyCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateAgencyCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the payment reference update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateAgentPmtReference(ByVal request As CalteNia.RS_AgentService.UpdateAgentPmtReferenceRequest) As CalteNia.RS_AgentService.UpdateAgentPmtReferenceResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateAgentPmtReference
            Return MyBase.Channel.UpdateAgentPmtReference(request)
        End Function
        
        ''' <summary>
        ''' Like the payment calls, this takes an untyped DataTable, so the column layout is the
        ''' caller's responsibility and nothing is checked before the call is sent.
        ''' </summary>
        Public Sub UpdateAgentPmtReference(ByVal v_DT As System.Data.DataTable)
            Dim inValue As CalteNia.RS_AgentService.UpdateAgentPmtReferenceRequest = New CalteNia.RS_AgentService.UpdateAgentPmtReferenceRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateAgentPmtReference(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the sub-agent type update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_UpdateSubAgentTypeCalsavo(ByVal request As CalteNia.RS_AgentService.UpdateSubAgentTypeCalsavoRequest) As CalteNia.RS_AgentService.UpdateSubAgentTypeCalsavoResponse Implements CalteNia.RS_AgentService.IAgentService.UpdateSubAgentTypeCalsavo
            Return MyBase.Channel.UpdateSubAgentTypeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Same table transport rules as UpdateAgentCalsavo.
        ''' </summary>
        Public Sub UpdateSubAgentTypeCalsavo(ByVal v_DT As dsAgent.SubAgentTypeCalsavoDataTable)
            ' The table type matches GetSubAgentTypebySubAgentType, supporting a look up, edit and
            ' send round trip.
            Dim inValue As CalteNia.RS_AgentService.UpdateSubAgentTypeCalsavoRequest = New CalteNia.RS_AgentService.UpdateSubAgentTypeCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,CalteNia.RS_AgentService.IAgentService).UpdateSubAgentTypeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form for the sub-agent type lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_AgentService_IAgentService_GetSubAgentTypebySubAgentType(ByVal request As CalteNia.RS_AgentService.GetSubAgentTypebySubAgentTypeRequest) As CalteNia.RS_AgentService.GetSubAgentTypebySubAgentTypeResponse Implements CalteNia.RS_AgentService.IAgentService.GetSubAgentTypebySubAgentType
            Return MyBase.Channel.GetSubAgentTypebySubAgentType(request)
        End Function
        
        ''' <summary>
        ''' Reads one sub-agent type by its code. The request field v_sSubAgentType receives the
        ''' argument unchanged.
        ''' </summary>
        Public Function GetSubAgentTypebySubAgentType(ByVal v_sSubAgentType As String) As dsAgent.SubAgentTypeCalsavoDataTable
            Dim inValue As CalteNia.RS_AgentService.GetSubAgentTypebySubAgentTypeRequest = New CalteNia.RS_AgentService.GetSubAgentTypebySubAgentTypeRequest()
            inValue.v_sSubAgentType = v_sSubAgentType
            Dim retVal As CalteNia.RS_AgentService.GetSubAgentTypebySubAgentTypeResponse = CType(Me,CalteNia.RS_AgentService.IAgentService).GetSubAgentTypebySubAgentType(inValue)
            ' Only the result table is returned, and the response wrapper is dropped as in the
            ' other lookups.
            Return retVal.GetSubAgentTypebySubAgentTypeResult
        End Function
    End Class
End Namespace
