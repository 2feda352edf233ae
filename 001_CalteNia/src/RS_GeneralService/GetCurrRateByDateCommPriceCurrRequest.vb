' Carries the four arguments of a wrapped SOAP request to a currency-rate-by-date operation. WCF
' writes the public fields as body elements inside a GetCurrRateByDateCommPriceCurr wrapper
' element, in the sequence set by each Order value.
Namespace RS_GeneralService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrRateByDateCommPriceCurr", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrRateByDateCommPriceCurrRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtCurrDate As Date
        
        ''' <summary>
        ''' Marked nullable for XML serialization, so Nothing is written as a nil element rather
        ''' than omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCommCurr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPriceCurr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_iFXSource As Integer
        
        ''' <summary>
        ''' Leaves the fields at their defaults (Date.MinValue, Nothing, 0), giving the serializer
        ''' an empty instance to fill.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all four fields in one step and stores the values exactly as passed, with no
        ''' checks.
        ''' </summary>
        Public Sub New(ByVal v_dtCurrDate As Date, ByVal v_sCommCurr As String, ByVal v_sPriceCurr As String, ByVal v_iFXSource As Integer)
            MyBase.New
            Me.v_dtCurrDate = v_dtCurrDate
            Me.v_sCommCurr = v_sCommCurr
            Me.v_sPriceCurr = v_sPriceCurr
            Me.v_iFXSource = v_iFXSource
        End Sub
    End Class
End Namespace
