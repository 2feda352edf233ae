' Defines two wrapped WCF request message contracts that a service client sends: one carries a
' start and end date, the other a client code and an integer. Each class's public fields become
' child elements of a wrapper element named in its MessageContract, in the namespace given there.
' Callers fill the fields, through either constructor or directly, before handing the object to
' the client proxy.
Option Strict On
Option Explicit On


Namespace RS_AccountService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Getv_AccountbyFundHstbyHistoryDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Getv_AccountbyFundHstbyHistoryDateRequest
        
        ''' <summary>
        ''' The Order values fix the element sequence inside the wrapper, so renumbering them
        ''' changes what is sent on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEndDate As Date
        
        ''' <summary>
        ''' Leaves both dates at Date's default of 1/1/0001 midnight, and that value is still
        ''' serialized.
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
        ''' When the XmlSerializer formats this message, IsNullable makes a Nothing client code go
        ''' out as an element marked xsi:nil rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClientCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iAutoEmail As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the arguments into the fields without checks, so a Nothing code or any integer
        ''' passes through unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sClientCode As String, ByVal v_iAutoEmail As Integer)
            MyBase.New
            Me.v_sClientCode = v_sClientCode
            Me.v_iAutoEmail = v_iAutoEmail
        End Sub
    End Class
End Namespace
