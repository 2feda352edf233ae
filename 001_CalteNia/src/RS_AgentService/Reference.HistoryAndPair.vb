' Defines three request messages that a WCF client sends to a remote service. Each class is one
' wrapped SOAP body whose wrapper element is named after the operation, and its public fields are
' written as child elements in their Order sequence. Callers fill a message either through the
' all-fields constructor or by setting fields after the empty constructor, which the serializer
' needs in order to build instances. No class holds logic or shared state, and the values travel
' unchanged.
Option Strict On
Option Explicit On


Namespace RS_AgentService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentTrailereHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAgentTrailereHstRequest
        
        ''' <summary>
        ''' Order:=0 places this element first inside the wrapper, ahead of the Order:=1 date, so
        ''' renumbering changes the body layout the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtLstCloseDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtCloseDAte As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both dates into the fields unchanged; the parameter names shadow the fields, so
        ''' the Me qualifier is needed.
        ''' </summary>
        Public Sub New(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date)
            MyBase.New
            Me.v_dtLstCloseDate = v_dtLstCloseDate
            Me.v_dtCloseDAte = v_dtCloseDAte
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMasterAgentHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMasterAgentHstRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtCloseDate As Date
        
        ''' <summary>
        ''' Under XmlSerializer formatting, IsNullable writes a Nothing code as an explicit nil
        ''' element instead of dropping it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSubAgentCode As String
        
        ''' <summary>
        ''' Deserialization creates the object empty and then sets its fields, so Date fields keep
        ''' their default value and strings stay Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtCloseDate As Date, ByVal v_sAgentCode As String, ByVal v_sSubAgentCode As String)
            MyBase.New
            Me.v_dtCloseDate = v_dtCloseDate
            Me.v_sAgentCode = v_sAgentCode
            Me.v_sSubAgentCode = v_sSubAgentCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateAgentPair", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateAgentPairRequest
        
        ''' <summary>
        ''' Date is a value type, so an unset start date is still sent, with its default value,
        ''' rather than omitted like a Nothing string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_stDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentComCat As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_stDate As Date, ByVal v_sAgentComCat As String)
            MyBase.New
            Me.v_stDate = v_stDate
            Me.v_sAgentComCat = v_sAgentComCat
        End Sub
    End Class
    
End Namespace
