' Request message contracts for a WCF service client: each class is the body of one outgoing call,
' wrapped in a single element named by its WrapperName. Callers build an instance through either
' constructor and hand it to the client proxy, which serializes the public fields into the wrapper
' in ascending Order. The classes share no state and do no checking of their own, so every value
' set here goes into the message unchanged.
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace RS_AgentService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' hides the type from default IntelliSense lists. IsWrapped:=true puts all body members inside
    ''' one element named GetCommChartbyComCatRank, in the same namespace as the members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetCommChartbyComCatRank", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCommChartbyComCatRankRequest
        
        ''' <summary>
        ''' Order fixes the position of this element inside the wrapper, so v_sFundCat comes first.
        ''' IsNullable:=true means a Nothing string is written as an explicit nil element rather
        ''' than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCat As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCat As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccountCat As String
        
        ''' <summary>
        ''' The serializer needs a parameterless constructor to create the object before it fills
        ''' the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the same order as the Order values, 0 to 2, so positional calls line up
        ''' with the wire order.
        ''' </summary>
        Public Sub New(ByVal v_sFundCat As String, ByVal v_sAgentCat As String, ByVal v_sAccountCat As String)
            MyBase.New
            Me.v_sFundCat = v_sFundCat
            Me.v_sAgentCat = v_sAgentCat
            Me.v_sAccountCat = v_sAccountCat
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetCommChartbyFundAgentCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCommChartbyFundAgentCatRequest
        
        ''' <summary>
        ''' Same wrapped pattern as the previous class, with only the fund and agent categories, at
        ''' Order 0 and 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCat As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCat As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCat As String, ByVal v_sAgentCat As String)
            MyBase.New
            Me.v_sFundCat = v_sFundCat
            Me.v_sAgentCat = v_sAgentCat
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetCommRalationshipbyMstSubRankAgentCom", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCommRalationshipbyMstSubRankAgentComRequest
        
        ''' <summary>
        ''' An Integer body member has no IsNullable setting because a value type cannot be Nothing;
        ''' if unset it is still sent, as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iMstRank As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iSubRank As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentComCat As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both ranks are passed through with no range check, so 0 or negative values reach the
        ''' service as given.
        ''' </summary>
        Public Sub New(ByVal v_iMstRank As Integer, ByVal v_iSubRank As Integer, ByVal v_sAgentComCat As String)
            MyBase.New
            Me.v_iMstRank = v_iMstRank
            Me.v_iSubRank = v_iSubRank
            Me.v_sAgentComCat = v_sAgentComCat
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentAccountHist", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAgentAccountHistRequest
        
        ''' <summary>
        ''' A Date field left unset is still serialized, holding Date.MinValue rather than being
        ''' omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtLstCloseDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtCloseDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' No check that v_dtLstCloseDate falls before v_dtCloseDate; any pair, including equal or
        ''' reversed dates, is sent as is.
        ''' </summary>
        Public Sub New(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDate As Date)
            MyBase.New
            Me.v_dtLstCloseDate = v_dtLstCloseDate
            Me.v_dtCloseDate = v_dtCloseDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentOverrideHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAgentOverrideHstRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtLstCloseDate As Date
        
        ''' <summary>
        ''' The element name defaults to the member name, so the casing v_dtCloseDAte is what goes
        ''' on the wire; renaming this field changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtCloseDAte As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both dates in Order sequence, with no check on their order, the same as the
        ''' account history request.
        ''' </summary>
        Public Sub New(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date)
            MyBase.New
            Me.v_dtLstCloseDate = v_dtLstCloseDate
            Me.v_dtCloseDAte = v_dtCloseDAte
        End Sub
    End Class
End Namespace
