' Defines the request messages a WCF client sends for three operations of a transaction service:
' fetching an approval screen view, running a compliance check and getting a settlement date. Each
' class is a wrapped message contract. Its public fields become child elements of one wrapper
' element, named after the operation and placed in the tempuri namespace, and they are written in
' ascending Order. The classes hold only data and share no state, so callers either use the full
' constructor or use the empty one and assign fields.
Imports System.ServiceModel

Namespace RS_TransactionService
    
    ''' <summary>
    ''' The body is wrapped in a GetApprovalScreenView element, so the element names and Order
    ''' values must match what the service expects, or the fields will not bind on the server.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetApprovalScreenView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetApprovalScreenViewRequest
        
        ''' <summary>
        ''' IsNullable:=true means a Nothing string is still written as an element marked nil
        ''' instead of being left out, so the server always sees all three string fields.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        ''' <summary>
        ''' Date fields have no nullable setting because Date is a value type, so an unset field
        ''' goes out as the default DateTime value and never as an absent element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_sStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_sEndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        ''' <summary>
        ''' An unset flag goes out as False, so the request cannot tell the server that no value was
        ''' chosen.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public v_sBreachFlag As Boolean
        
        ''' <summary>
        ''' Leaves every string as Nothing and every value field at its default, which suits filling
        ''' fields one at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name; Me is needed because the
        ''' parameters shadow the fields.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByVal v_sStartDate As Date, ByVal v_sEndDate As Date, ByVal v_sStatus As String, ByVal v_sBreachFlag As Boolean)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sAccount = v_sAccount
            Me.v_sAgent = v_sAgent
            Me.v_sStartDate = v_sStartDate
            Me.v_sEndDate = v_sEndDate
            Me.v_sStatus = v_sStatus
            Me.v_sBreachFlag = v_sBreachFlag
        End Sub
    End Class
    
    ''' <summary>
    ''' The body is wrapped in a ComplianceCheck element, and its seven fields are sent in Order 0
    ''' to 6.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ComplianceCheck", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ComplianceCheckRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccountCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' Decimal keeps the amount exact in base ten, so a value such as 0.1 is not rounded the
        ''' way a Double would round it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_dAmount As Decimal
        
        ''' <summary>
        ''' The full constructor has no parameter for this field, so it stays 0 unless it is
        ''' assigned after construction, and it is still sent as the element at Order 6.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public v_dUnits As Decimal
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes six arguments in field order but skips v_dUnits. For example, passing an amount of
        ''' 500 gives v_dAmount = 500 and v_dUnits = 0.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sAccountCode As String, ByVal v_sAgentCode As String, ByVal v_sTrnCode As String, ByVal v_dtValDate As Date, ByVal v_dAmount As Decimal)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sAccountCode = v_sAccountCode
            Me.v_sAgentCode = v_sAgentCode
            Me.v_sTrnCode = v_sTrnCode
            Me.v_dtValDate = v_dtValDate
            Me.v_dAmount = v_dAmount
        End Sub
    End Class
    
    ''' <summary>
    ''' The body is wrapped in a GetSettDate element, and its five fields are sent in Order 0 to 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettDateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        ''' <summary>
        ''' This is the only input date for this request; as a value type, it is sent even when the
        ''' caller never sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtValueDate As Date
        
        ''' <summary>
        ''' An Integer that is not assigned goes out as 0, so the server receives 0 whenever the
        ''' caller leaves it unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_iActual As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets all five fields from the arguments, so a request built this way has no field left
        ''' at its default.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sAgentCode As String, ByVal v_sTrnCode As String, ByVal v_dtValueDate As Date, ByVal v_iActual As Integer)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sAgentCode = v_sAgentCode
            Me.v_sTrnCode = v_sTrnCode
            Me.v_dtValueDate = v_dtValueDate
            Me.v_iActual = v_iActual
        End Sub
    End Class
End Namespace
