' Client-side message types and proxies that forward calls to two remote WCF service contracts.
' Each request class is a wrapped message contract whose public fields become ordered body
' elements. ProcessingServiceClient offers two ways to call an operation. One passes such a
' message straight to ClientBase.Channel. The other is a convenience overload that copies plain
' arguments into a new request, calls itself through the IProcessingService interface and, in its
' two Function forms, unwraps a result field. ImportUnitPrices, UnitOrderProcessing,
' FundSwitchProcess and GetConnectionInfo have no message class and hand their arguments straight
' to the channel. Neither client keeps any state beyond what ClientBase holds.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_ReportingService
    
    ''' <summary>
    ''' Wrapped message for the AccountByFundProcess operation. The three fields are serialized
    ''' inside one wrapper element named by WrapperName, in the sequence set by each Order value.
    ''' Renumbering the Order values changes the body layout the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AccountByFundProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AccountByFundProcessRequest
        
        ''' <summary>
        ''' Date is a value type, so a request built with the parameterless constructor and never
        ''' assigned here is sent with Date.MinValue (midnight, 1 January of year 1) rather than
        ''' leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' IsNullable lets a Nothing fund code be written as an explicitly nil element instead of
        ''' dropping the element from the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        ''' <summary>
        ''' Parameterless form for the serializer and for callers who fill the public fields one by
        ''' one afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets every body field in one step. The convenience overload in ProcessingServiceClient
        ''' does not use this constructor; it assigns the same fields itself.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFund As String, ByVal v_sAccount As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFund = v_sFund
            Me.v_sAccount = v_sAccount
        End Sub
    End Class
    
    ''' <summary>
    ''' Two-field wrapped message, a value date followed by an agent code, sent by
    ''' AgentAccountProcess.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AgentAccountProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AgentAccountProcessRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sAgent As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sAgent = v_sAgent
        End Sub
    End Class
    
    ''' <summary>
    ''' Same field layout as AgentAccountProcessRequest, but with a different wrapper element name.
    ''' The two classes are therefore not interchangeable on the wire even though their fields
    ''' match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AgentAUMProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AgentAUMProcessRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sAgent As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sAgent = v_sAgent
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a start date plus fund, account and agent codes, in that order. Any of the three
    ''' strings may be Nothing and is then sent as a nil element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MonthEndRecalc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MonthEndRecalcRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtStartDate As Date, ByVal v_sFund As String, ByVal v_sAccount As String, ByVal v_sAgent As String)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
            Me.v_sFund = v_sFund
            Me.v_sAccount = v_sAccount
            Me.v_sAgent = v_sAgent
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the other requests, this carries no date, only a root identifier and a flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SODEODProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SODEODProcessRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRootID As String
        
        ''' <summary>
        ''' Boolean defaults to False, so a request built with the parameterless constructor sends
        ''' False unless the flag is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_bMonthEndFlag As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sRootID As String, ByVal v_bMonthEndFlag As Boolean)
            MyBase.New
            Me.v_sRootID = v_sRootID
            Me.v_bMonthEndFlag = v_bMonthEndFlag
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the one processing operation whose convenience form returns data. Here the date
    ''' comes last (Order 2), after the fund and account codes, whereas AccountByFundProcessRequest
    ''' puts its date first (Order 0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountByFundProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAccountByFundProcessRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccountCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sAccountCode As String, ByVal v_dtDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sAccountCode = v_sAccountCode
            Me.v_dtDate = v_dtDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class ProcessingServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_ReportingService.IProcessingService)
        Implements CalteNia.RS_ReportingService.IProcessingService
        
        ''' <summary>
        ''' Uses the client endpoint configured for IProcessingService in the application
        ''' configuration; ClientBase fails if it cannot pick a single matching endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named client endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint but replaces its configured address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration: the binding and address fully describe the endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' No message class here: the date goes straight through the channel, which ClientBase
        ''' creates on first use. Any service fault or transport error surfaces as an exception from
        ''' this call.
        ''' </summary>
        Public Sub ImportUnitPrices(ByVal v_dtStartDate As Date) Implements CalteNia.RS_ReportingService.IProcessingService.ImportUnitPrices
            MyBase.Channel.ImportUnitPrices(v_dtStartDate)
        End Sub
        
        ''' <summary>
        ''' Message-level member that satisfies the interface. It only forwards the request object
        ''' and returns the service's response unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateOrderStatusbyIDArray(ByVal request As CalteNia.RS_ReportingService.UpdateOrderStatusbyIDArrayRequest) As CalteNia.RS_ReportingService.UpdateOrderStatusbyIDArrayResponse Implements CalteNia.RS_ReportingService.IProcessingService.UpdateOrderStatusbyIDArray
            Return MyBase.Channel.UpdateOrderStatusbyIDArray(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload that builds the request from two strings and dispatches it through
        ''' the interface cast below, so the call lands on the message-level implementation above.
        ''' No part of the response is handed back to the caller.
        ''' </summary>
        Public Sub UpdateOrderStatusbyIDArray(ByVal v_sOrderID As String, ByVal v_sStatus As String)
            Dim inValue As CalteNia.RS_ReportingService.UpdateOrderStatusbyIDArrayRequest = New CalteNia.RS_ReportingService.UpdateOrderStatusbyIDArrayRequest()
            inValue.v_sOrderID = v_sOrderID
            inValue.v_sStatus = v_sStatus
            ' Casting Me to IProcessingService selects the interface implementation even though
            ' this class also exposes a public overload with the same name.
            Dim retVal As CalteNia.RS_ReportingService.UpdateOrderStatusbyIDArrayResponse = CType(Me,CalteNia.RS_ReportingService.IProcessingService).UpdateOrderStatusbyIDArray(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSwitchpadStatusbyIDArray(ByVal request As CalteNia.RS_ReportingService.UpdateSwitchpadStatusbyIDArrayRequest) As CalteNia.RS_ReportingService.UpdateSwitchpadStatusbyIDArrayResponse Implements CalteNia.RS_ReportingService.IProcessingService.UpdateSwitchpadStatusbyIDArray
            Return MyBase.Channel.UpdateSwitchpadStatusbyIDArray(request)
        End Function
        
        Public Sub UpdateSwitchpadStatusbyIDArray(ByVal v_sSwitchID As String, ByVal v_sStatus As String)
            Dim inValue As CalteNia.RS_ReportingService.UpdateSwitchpadStatusbyIDArrayRequest = New CalteNia.RS_ReportingService.UpdateSwitchpadStatusbyIDArrayRequest()
            inValue.v_sSwitchID = v_sSwitchID
            inValue.v_sStatus = v_sStatus
            Dim retVal As CalteNia.RS_ReportingService.UpdateSwitchpadStatusbyIDArrayResponse = CType(Me,CalteNia.RS_ReportingService.IProcessingService).UpdateSwitchpadStatusbyIDArray(inValue)
        End Sub
        
        ''' <summary>
        ''' This carries a different name from its interface member, so it is reached either under
        ''' this prefixed name or through IProcessingService. GenerateIncomeDistribution(String)
        ''' below takes the interface route.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IProcessingService_GenerateIncomeDistribution(ByVal request As CalteNia.RS_ReportingService.GenerateIncomeDistributionRequest) As CalteNia.RS_ReportingService.GenerateIncomeDistributionResponse Implements CalteNia.RS_ReportingService.IProcessingService.GenerateIncomeDistribution
            Return MyBase.Channel.GenerateIncomeDistribution(request)
        End Function
        
        ''' <summary>
        ''' Wraps a single event identifier into a GenerateIncomeDistributionRequest and sends it.
        ''' </summary>
        Public Sub GenerateIncomeDistribution(ByVal v_sEventID As String)
            Dim inValue As CalteNia.RS_ReportingService.GenerateIncomeDistributionRequest = New CalteNia.RS_ReportingService.GenerateIncomeDistributionRequest()
            inValue.v_sEventID = v_sEventID
            Dim retVal As CalteNia.RS_ReportingService.GenerateIncomeDistributionResponse = CType(Me,CalteNia.RS_ReportingService.IProcessingService).GenerateIncomeDistribution(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseUnitTrn(ByVal request As CalteNia.RS_ReportingService.ReverseUnitTrnRequest) As CalteNia.RS_ReportingService.ReverseUnitTrnResponse Implements CalteNia.RS_ReportingService.IProcessingService.ReverseUnitTrn
            Return MyBase.Channel.ReverseUnitTrn(request)
        End Function
        
        ''' <summary>
        ''' Builds a reversal request from a transaction identifier and a reversal date, then sends
        ''' it; nothing from the response reaches the caller.
        ''' </summary>
        Public Sub ReverseUnitTrn(ByVal v_sTrnID As String, ByVal v_dtRevDate As Date)
            Dim inValue As CalteNia.RS_ReportingService.ReverseUnitTrnRequest = New CalteNia.RS_ReportingService.ReverseUnitTrnRequest()
            inValue.v_sTrnID = v_sTrnID
            inValue.v_dtRevDate = v_dtRevDate
            Dim retVal As CalteNia.RS_ReportingService.ReverseUnitTrnResponse = CType(Me,CalteNia.RS_ReportingService.IProcessingService).ReverseUnitTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AccountByFundProcess(ByVal request As CalteNia.RS_ReportingService.AccountByFundProcessRequest) As CalteNia.RS_ReportingService.AccountByFundProcessResponse Implements CalteNia.RS_ReportingService.IProcessingService.AccountByFundProcess
            Return MyBase.Channel.AccountByFundProcess(request)
        End Function
        
        ''' <summary>
        ''' Copies the three arguments into a fresh AccountByFundProcessRequest field by field. For
        ''' example, a call with a date, a fund code and an account of Nothing still sends all three
        ''' elements, the last as nil.
        ''' </summary>
        Public Sub AccountByFundProcess(ByVal v_dtValDate As Date, ByVal v_sFund As String, ByVal v_sAccount As String)
            Dim inValue As CalteNia.RS_ReportingService.AccountByFundProcessRequest = New CalteNia.RS_ReportingService.AccountByFundProcessRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFund = v_sFund
            inValue.v_sAccount = v_sAccount
            Dim retVal As CalteNia.RS_ReportingService.AccountByFundProcessResponse = CType(Me,CalteNia.RS_ReportingService.IProcessingService).AccountByFundProcess(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AgentAccountProcess(ByVal request As CalteNia.RS_ReportingService.AgentAccountProcessRequest) As CalteNia.RS_ReportingService.AgentAccountProcessResponse Implements CalteNia.RS_ReportingService.IProcessingService.AgentAccountProcess
            Return MyBase.Channel.AgentAccountProcess(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as the account-by-fund overload, with one agent code in place of the fund
        ''' and account codes.
        ''' </summary>
        Public Sub AgentAccountProcess(ByVal v_dtValDate As Date, ByVal v_sAgent As String)
            Dim inValue As CalteNia.RS_ReportingService.AgentAccountProcessRequest = New CalteNia.RS_ReportingService.AgentAccountProcessRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sAgent = v_sAgent
            Dim retVal As CalteNia.RS_ReportingService.AgentAccountProcessResponse = CType(Me,CalteNia.RS_ReportingService.IProcessingService).AgentAccountProcess(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AgentAUMProcess(ByVal request As CalteNia.RS_ReportingService.AgentAUMProcessRequest) As CalteNia.RS_ReportingService.AgentAUMProcessResponse Implements CalteNia.RS_ReportingService.IProcessingService.AgentAUMProcess
            Return MyBase.Channel.AgentAUMProcess(request)
        End Function
        
        ''' <summary>
        ''' Identical in shape to AgentAccountProcess, but it targets the AgentAUMProcess operation
        ''' and its own request and response types.
        ''' </summary>
        Public Sub AgentAUMProcess(ByVal v_dtValDate As Date, ByVal v_sAgent As String)
            Dim inValue As CalteNia.RS_ReportingService.AgentAUMProcessRequest = New CalteNia.RS_ReportingService.AgentAUMProcessRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sAgent = v_sAgent
            Dim retVal As CalteNia.RS_ReportingService.AgentAUMProcessResponse = CType(Me,CalteNia.RS_ReportingService.IProcessingService).AgentAUMProcess(inValue)
        End Sub
        
        ''' <summary>
        ''' Like ImportUnitPrices, this operation takes its date directly rather than through a
        ''' message contract.
        ''' </summary>
        Public Sub UnitOrderProcessing(ByVal v_dtValueDate As Date) Implements CalteNia.RS_ReportingService.IProcessingService.UnitOrderProcessing
            MyBase.Channel.UnitOrderProcessing(v_dtValueDate)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MonthEndRecalc(ByVal request As CalteNia.RS_ReportingService.MonthEndRecalcRequest) As CalteNia.RS_ReportingService.MonthEndRecalcResponse Implements CalteNia.RS_ReportingService.IProcessingService.MonthEndRecalc
            Return MyBase.Channel.MonthEndRecalc(request)
        End Function
        
        ''' <summary>
        ''' All four arguments are copied into the request; the message contract serializes them by
        ''' its Order values, date first and agent last.
        ''' </summary>
        Public Sub MonthEndRecalc(ByVal v_dtStartDate As Date, ByVal v_sFund As String, ByVal v_sAccount As String, ByVal v_sAgent As String)
            Dim inValue As CalteNia.RS_ReportingService.MonthEndRecalcRequest = New CalteNia.RS_ReportingService.MonthEndRecalcRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_sFund = v_sFund
            inValue.v_sAccount = v_sAccount
            inValue.v_sAgent = v_sAgent
            Dim retVal As CalteNia.RS_ReportingService.MonthEndRecalcResponse = CType(Me,CalteNia.RS_ReportingService.IProcessingService).MonthEndRecalc(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SODEODProcess(ByVal request As CalteNia.RS_ReportingService.SODEODProcessRequest) As CalteNia.RS_ReportingService.SODEODProcessResponse Implements CalteNia.RS_ReportingService.IProcessingService.SODEODProcess
            Return MyBase.Channel.SODEODProcess(request)
        End Function
        
        ''' <summary>
        ''' Sends a root identifier with the flag. Passing False is indistinguishable on the wire
        ''' from leaving the flag unset.
        ''' </summary>
        Public Sub SODEODProcess(ByVal v_sRootID As String, ByVal v_bMonthEndFlag As Boolean)
            Dim inValue As CalteNia.RS_ReportingService.SODEODProcessRequest = New CalteNia.RS_ReportingService.SODEODProcessRequest()
            inValue.v_sRootID = v_sRootID
            inValue.v_bMonthEndFlag = v_bMonthEndFlag
            Dim retVal As CalteNia.RS_ReportingService.SODEODProcessResponse = CType(Me,CalteNia.RS_ReportingService.IProcessingService).SODEODProcess(inValue)
        End Sub
        
        ''' <summary>
        ''' Returns the Boolean the service reports, straight from the channel, with no message
        ''' wrapper involved.
        ''' </summary>
        Public Function FundSwitchProcess() As Boolean Implements CalteNia.RS_ReportingService.IProcessingService.FundSwitchProcess
            Return MyBase.Channel.FundSwitchProcess
        End Function
        
        ''' <summary>
        ''' Returns the whole response message, so callers can read any member beyond the result
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccountByFundProcess(ByVal request As CalteNia.RS_ReportingService.GetAccountByFundProcessRequest) As CalteNia.RS_ReportingService.GetAccountByFundProcessResponse Implements CalteNia.RS_ReportingService.IProcessingService.GetAccountByFundProcess
            Return MyBase.Channel.GetAccountByFundProcess(request)
        End Function
        
        ''' <summary>
        ''' Convenience form that sends a fund code, an account code and a date, and returns only
        ''' the typed data table carried in the response.
        ''' </summary>
        Public Function GetAccountByFundProcess(ByVal v_sFundCode As String, ByVal v_sAccountCode As String, ByVal v_dtDate As Date) As dsAccount.sp_AccountbyFundProcessDataTable
            Dim inValue As CalteNia.RS_ReportingService.GetAccountByFundProcessRequest = New CalteNia.RS_ReportingService.GetAccountByFundProcessRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAccountCode = v_sAccountCode
            inValue.v_dtDate = v_dtDate
            Dim retVal As CalteNia.RS_ReportingService.GetAccountByFundProcessResponse = CType(Me,CalteNia.RS_ReportingService.IProcessingService).GetAccountByFundProcess(inValue)
            ' The response object is dropped once this member is read; anything else it carries is
            ' reachable only through the message-level overload.
            Return retVal.GetAccountByFundProcessResult
        End Function
        
        ''' <summary>
        ''' Message-level implementation under a prefixed name, which leaves the plain name free for
        ''' the Boolean-returning overload below; that overload reaches it through the
        ''' IProcessingService cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ReportingService_IProcessingService_AgentTerminationProcess(ByVal request As CalteNia.RS_ReportingService.AgentTerminationProcessRequest) As CalteNia.RS_ReportingService.AgentTerminationProcessResponse Implements CalteNia.RS_ReportingService.IProcessingService.AgentTerminationProcess
            Return MyBase.Channel.AgentTerminationProcess(request)
        End Function
        
        ''' <summary>
        ''' Sends one agent code and returns the Boolean result field of the response.
        ''' </summary>
        Public Function AgentTerminationProcess(ByVal v_sAgent As String) As Boolean
            Dim inValue As CalteNia.RS_ReportingService.AgentTerminationProcessRequest = New CalteNia.RS_ReportingService.AgentTerminationProcessRequest()
            inValue.v_sAgent = v_sAgent
            Dim retVal As CalteNia.RS_ReportingService.AgentTerminationProcessResponse = CType(Me,CalteNia.RS_ReportingService.IProcessingService).AgentTerminationProcess(inValue)
            Return retVal.AgentTerminationProcessResult
        End Function
    End Class
    
    ''' <summary>
    ''' Proxy for IReportingService with a single operation. It follows the same ClientBase
    ''' construction rules as ProcessingServiceClient: configured default endpoint, named endpoint,
    ''' overridden address, or explicit binding.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReportingServiceClient
        Inherits System.ServiceModel.ClientBase(Of CalteNia.RS_ReportingService.IReportingService)
        Implements CalteNia.RS_ReportingService.IReportingService
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Returns the string array sent by the service; its length and contents are decided
        ''' entirely on the service side.
        ''' </summary>
        Public Function GetConnectionInfo() As String() Implements CalteNia.RS_ReportingService.IReportingService.GetConnectionInfo
            Return MyBase.Channel.GetConnectionInfo
        End Function
    End Class
    
End Namespace
