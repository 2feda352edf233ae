' Defines the request messages for six operations of a remote reporting service, with one class
' per operation. A client proxy fills one of these objects, either through its parameter
' constructor or by setting the public fields. The service model then sends it as a single wrapper
' element, named after the operation in the tempuri.org namespace, with each field as a child
' element. The Order values on the fields fix the sequence of those child elements, so they must
' match what the service expects. The classes share no state and need no particular call order.
Option Strict Off
Option Explicit On


Namespace RS_ReportingService
    
    ''' <summary>
    ''' The three fields travel inside a GetCommRalationshipbyMstSubRankAgentCom element: the two
    ''' integers first at orders 0 and 1, then the category string at order 2. IsNullable on the
    ''' string means that, when XmlSerializer formats the body, a Nothing value is written as an
    ''' element marked nil instead of being left out.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCommRalationshipbyMstSubRankAgentCom", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCommRalationshipbyMstSubRankAgentComRequest
        
        '''<summary>
        '''Optional v_iMstRank parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iMstRank As Integer
        
        '''<summary>
        '''Optional v_iSubRank parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iSubRank As Integer
        
        '''<summary>
        '''Optional v_sAgentComCat parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentComCat As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance and then fill
        ''' in the fields. Built this way, both ranks stay 0 and the category stays Nothing until
        ''' they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. Me is needed because the
        ''' parameters shadow the fields.
        ''' </summary>
        Public Sub New(ByVal v_iMstRank As Integer, ByVal v_iSubRank As Integer, ByVal v_sAgentComCat As String)
            MyBase.New
            Me.v_iMstRank = v_iMstRank
            Me.v_iSubRank = v_iSubRank
            Me.v_sAgentComCat = v_sAgentComCat
        End Sub
    End Class
    
    ''' <summary>
    ''' Both fields are Date values, so neither can be absent from the message. A field left unset
    ''' is sent as Date.MinValue.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentAccountHist", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAgentAccountHistRequest
        
        '''<summary>
        '''Optional v_dtLstCloseDate parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtLstCloseDate As Date
        
        '''<summary>
        '''Optional v_dtCloseDate parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtCloseDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order follows the message order: the last close date comes first at order
        ''' 0, then the close date at order 1. Swapping the arguments at a call site would silently
        ''' swap the range without raising any error.
        ''' </summary>
        Public Sub New(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDate As Date)
            MyBase.New
            Me.v_dtLstCloseDate = v_dtLstCloseDate
            Me.v_dtCloseDate = v_dtCloseDate
        End Sub
    End Class
    
    ''' <summary>
    ''' This has the same shape as GetAgentAccountHistRequest but is wrapped as GetAgentOverrideHst.
    ''' Its second element is named v_dtCloseDAte with that exact casing. XML element names are
    ''' case-sensitive, so renaming the field to match the other class would change the element the
    ''' service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentOverrideHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAgentOverrideHstRequest
        
        '''<summary>
        '''Optional v_dtLstCloseDate parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtLstCloseDate As Date
        
        '''<summary>
        '''Optional v_dtCloseDAte parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtCloseDAte As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The second argument lands in v_dtCloseDAte, so callers pass the later close date here,
        ''' just as for the account history request.
        ''' </summary>
        Public Sub New(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date)
            MyBase.New
            Me.v_dtLstCloseDate = v_dtLstCloseDate
            Me.v_dtCloseDAte = v_dtCloseDAte
        End Sub
    End Class
    
    ''' <summary>
    ''' Both strings are nullable elements at orders 0 and 1. Passing Nothing for v_sUpline still
    ''' emits the element, marked nil, when XmlSerializer formats the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddAgentMst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddAgentMstRequest
        
        '''<summary>
        '''Optional v_sAgent parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        '''<summary>
        '''Optional v_sUpline parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUpline As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sAgent As String, ByVal v_sUpline As String)
            MyBase.New
            Me.v_sAgent = v_sAgent
            Me.v_sUpline = v_sUpline
        End Sub
    End Class
    
    ''' <summary>
    ''' This combines a nullable string at order 0 with a rank integer at order 1. The integer
    ''' cannot be Nothing, so a request built with the empty constructor sends rank 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AgentPromoteDemote", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AgentPromoteDemoteRequest
        
        '''<summary>
        '''Optional v_sAgent parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        '''<summary>
        '''Optional v_iNewRank parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iNewRank As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the agent and the new rank exactly as given. No range check happens here, so any
        ''' Integer, including a negative one, reaches the message unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sAgent As String, ByVal v_iNewRank As Integer)
            MyBase.New
            Me.v_sAgent = v_sAgent
            Me.v_iNewRank = v_iNewRank
        End Sub
    End Class
    
    ''' <summary>
    ''' Two nullable string codes, the group code at order 0 and the fund code at order 1, are
    ''' wrapped as GetFundTrailerByAgentGrpCodeNFundCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundTrailerByAgentGrpCodeNFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundTrailerByAgentGrpCodeNFundCodeRequest
        
        '''<summary>
        '''Optional v_sAgentGroupCode parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentGroupCode As String
        
        '''<summary>
        '''Optional v_sFundCode parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are strings, so the compiler cannot catch swapped group and fund codes.
        ''' Callers must pass the group code first.
        ''' </summary>
        Public Sub New(ByVal v_sAgentGroupCode As String, ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sAgentGroupCode = v_sAgentGroupCode
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
End Namespace
