' Defines the wrapped SOAP message bodies for two service operations: the reply to saving a unit
' order, and both the request and the reply of a re-unitisation process. WCF writes each public
' field as a body element in the tempuri.org namespace, in ascending Order, inside a wrapper
' element named by the MessageContract attribute. The re-unitisation request sends r_sMsg and
' r_sErrmsg to the service, and the response returns fields with the same names after its Boolean
' result.
Namespace RS_TransactionService
    
    ''' <summary>
    ''' The wrapper element SaveUnitOrderResponse holds the result flag first and the error text
    ''' second; EditorBrowsable Advanced hides the class from default IntelliSense listings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveUnitOrderResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveUnitOrderResponse
        
        ''' <summary>
        ''' Order 0 places this flag ahead of r_sErrMsg inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveUnitOrderResult As Boolean
        
        ''' <summary>
        ''' When the XmlSerializer formats this message, a Nothing value is written as a nil element
        ''' instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        ''' <summary>
        ''' A parameterless constructor lets the serializer create an empty instance before it fills
        ''' the fields from the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the field names, so Me is needed to reach the fields.
        ''' </summary>
        Public Sub New(ByVal SaveUnitOrderResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.SaveUnitOrderResult = SaveUnitOrderResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper element is named ReUnitisationProcess, without the Request suffix the class name
    ''' carries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReUnitisationProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReUnitisationProcessRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Date is a value type, so the parameterless constructor leaves this field at
        ''' Date.MinValue rather than Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrmsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the fields in the same sequence as their Order values, 0 to 3.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal r_sMsg As String, ByVal r_sErrmsg As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtAccDate = v_dtAccDate
            Me.r_sMsg = r_sMsg
            Me.r_sErrmsg = r_sErrmsg
        End Sub
    End Class
    
    ''' <summary>
    ''' The result flag comes first, then the two strings under the same names the request uses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReUnitisationProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReUnitisationProcessResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ReUnitisationProcessResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrmsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Boolean result before the two strings, matching Order 0 to 2.
        ''' </summary>
        Public Sub New(ByVal ReUnitisationProcessResult As Boolean, ByVal r_sMsg As String, ByVal r_sErrmsg As String)
            MyBase.New
            Me.ReUnitisationProcessResult = ReUnitisationProcessResult
            Me.r_sMsg = r_sMsg
            Me.r_sErrmsg = r_sErrmsg
        End Sub
    End Class
End Namespace
