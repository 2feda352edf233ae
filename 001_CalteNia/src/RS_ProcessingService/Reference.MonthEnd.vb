' Defines the request messages for three service operations: month-end execution, fetching
' accounts by fund, and rolling transaction cost. Each class is a wrapped message contract, so its
' public fields become child elements of one wrapper element named after the operation in the
' tempuri.org namespace. The Order values fix the element sequence on the wire. Each class has a
' parameterless constructor and a field-by-field constructor, and neither checks its input.
Option Strict On
Option Explicit On

Imports System

Namespace RS_ProcessingService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MonthEndExecution", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class MonthEndExecutionRequest
        
        ''' <summary>
        ''' Order 0 puts the root script first inside the MonthEndExecution wrapper. Under
        ''' XmlSerializer, IsNullable lets a Nothing value go out as an explicit nil element instead
        ''' of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRootScript As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iSeq As Integer
        
        ''' <summary>
        ''' The Date fields carry no IsNullable setting because Date is a value type and always has
        ''' a value; an unset one is sent as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtCloseDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtLastCloseDate As Date
        
        ''' <summary>
        ''' The warning message is sent as the last body element (Order 4) and, like the script, may
        ''' be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sWarningMsg As String
        
        ''' <summary>
        ''' Creates an empty request: strings stay Nothing, the sequence stays 0 and both dates stay
        ''' Date.MinValue until the caller or a serializer fills the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name, so positional order matters:
        ''' swapping the two Date arguments would silently exchange close date and last close date.
        ''' </summary>
        Public Sub New(ByVal v_sRootScript As String, ByVal v_iSeq As Integer, ByVal v_dtCloseDate As Date, ByVal v_dtLastCloseDate As Date, ByVal r_sWarningMsg As String)
            MyBase.New
            Me.v_sRootScript = v_sRootScript
            Me.v_iSeq = v_iSeq
            Me.v_dtCloseDate = v_dtCloseDate
            Me.v_dtLastCloseDate = v_dtLastCloseDate
            Me.r_sWarningMsg = r_sWarningMsg
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountByFundProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAccountByFundProcessRequest
        
        ''' <summary>
        ''' Fund, account and agent codes go out in that order (0 to 2), and each may be sent as
        ''' nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccountCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        ''' <summary>
        ''' The date comes last (Order 3) and has no nil option, so leaving it unset sends
        ''' Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the four values exactly as given; a blank or Nothing code is passed on unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sAccountCode As String, ByVal v_sAgentCode As String, ByVal v_dtDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sAccountCode = v_sAccountCode
            Me.v_sAgentCode = v_sAgentCode
            Me.v_dtDate = v_dtDate
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RollTransactionCost", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RollTransactionCostRequest
        
        ''' <summary>
        ''' Has the same four fields, orders and nil rules as GetAccountByFundProcessRequest, but is
        ''' wrapped in a RollTransactionCost element, which routes it to a different operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccountCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies all four arguments directly onto the fields, with no trimming or validation
        ''' before serialization.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sAccountCode As String, ByVal v_sAgentCode As String, ByVal v_dtDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sAccountCode = v_sAccountCode
            Me.v_sAgentCode = v_sAgentCode
            Me.v_dtDate = v_dtDate
        End Sub
    End Class
End Namespace
