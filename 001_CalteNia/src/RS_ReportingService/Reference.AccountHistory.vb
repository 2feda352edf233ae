' Defines two wrapped WCF request message contracts for a reporting service client: one carries a
' date range, the other a client code and an integer flag. Each field becomes a child element of
' the named wrapper, written in its Order, and the constructors only fill these public fields.
Option Strict On
Option Explicit On


Namespace RS_ReportingService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Getv_AccountbyFundHstbyHistoryDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Getv_AccountbyFundHstbyHistoryDateRequest
        
        ''' <summary>
        ''' Order 0 puts the start date before the end date; a date never assigned is sent as
        ''' Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEndDate As Date
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create the object, leaving every field
        ''' at its default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientbyClientCodeAutoEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetClientbyClientCodeAutoEmailRequest
        
        ''' <summary>
        ''' IsNullable=true makes a Nothing client code serialize as an element marked xsi:nil
        ''' instead of being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClientCode As String
        
        ''' <summary>
        ''' A plain Integer is always sent, as 0 when never set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iAutoEmail As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sClientCode As String, ByVal v_iAutoEmail As Integer)
            MyBase.New
            Me.v_sClientCode = v_sClientCode
            Me.v_iAutoEmail = v_iAutoEmail
        End Sub
    End Class
    
End Namespace
