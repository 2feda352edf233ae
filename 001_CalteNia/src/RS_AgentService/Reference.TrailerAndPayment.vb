' Defines the request message contracts a client uses to call the agent service's trailer-fee,
' agent-group, commission and agent-payment operations. Each class is a wrapped SOAP body: its
' public fields become child elements of a wrapper named after the operation, written in ascending
' Order. Callers fill an instance, either field by field after the empty constructor or all at
' once through the full constructor, and hand it to the service proxy to be serialized. The
' classes hold no shared state and have no required call order beyond setting fields before
' sending.
Option Strict On
Option Explicit On


Namespace RS_AgentService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundTrailerByAgentGrpCodeNFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundTrailerByAgentGrpCodeNFundCodeRequest
        
        ''' <summary>
        ''' Order 0 makes this the first element inside the wrapper; renumbering or swapping Orders
        ''' changes the wire layout the service expects. IsNullable lets a Nothing code go out as an
        ''' explicit nil element under XML serialization rather than being dropped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentGroupCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer build an instance before filling it;
        ''' fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters share the field names, so the Me. qualifier is what routes each value to its
        ''' field; without it each line would assign a parameter to itself and leave the field
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal v_sAgentGroupCode As String, ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sAgentGroupCode = v_sAgentGroupCode
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentGroupAssignByAgentGrpCodeNAgentCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAgentGroupAssignByAgentGrpCodeNAgentCodeRequest
        
        ''' <summary>
        ''' Same two-string shape as the fund-trailer request, but the second element carries an
        ''' agent code rather than a fund code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentGroupCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are stored in the order given, group code first and agent code second,
        ''' matching the body Order.
        ''' </summary>
        Public Sub New(ByVal v_sAgentGroupCode As String, ByVal v_sAgentCode As String)
            MyBase.New
            Me.v_sAgentGroupCode = v_sAgentGroupCode
            Me.v_sAgentCode = v_sAgentCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTrailerCommByFundNAgentCommCat", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTrailerCommByFundNAgentCommCatRequest
        
        ''' <summary>
        ''' The first three elements are nullable strings; only the date at Order 3 cannot be nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCommCat As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCommCat As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRank As String
        
        ''' <summary>
        ''' Date is a value type, so this field has no IsNullable setting and is never Nothing; left
        ''' unset it goes out as Date.MinValue, which the service sees as a real date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtEffectiveDdate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order mirrors body Order 0 to 3, so a call like New(fundCat, agentCat, rank,
        ''' effDate) fills the elements in wire order.
        ''' </summary>
        Public Sub New(ByVal v_sFundCommCat As String, ByVal v_sAgentCommCat As String, ByVal v_sRank As String, ByVal v_dtEffectiveDdate As Date)
            MyBase.New
            Me.v_sFundCommCat = v_sFundCommCat
            Me.v_sAgentCommCat = v_sAgentCommCat
            Me.v_sRank = v_sRank
            Me.v_dtEffectiveDdate = v_dtEffectiveDdate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentAccountSummary", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAgentAccountSummaryRequest
        
        ''' <summary>
        ''' The close date comes first here, at Order 0, ahead of the agent code at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtCloseDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtCloseDate As Date, ByVal v_sAgentCode As String)
            MyBase.New
            Me.v_dtCloseDate = v_dtCloseDate
            Me.v_sAgentCode = v_sAgentCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentAccountDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAgentAccountDetailsRequest
        
        ''' <summary>
        ''' Same layout as the account summary request: close date at Order 0, then a nullable agent
        ''' code at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtCloseDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtCloseDate As Date, ByVal v_sAgentCode As String)
            MyBase.New
            Me.v_dtCloseDate = v_dtCloseDate
            Me.v_sAgentCode = v_sAgentCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddAgentPayment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddAgentPaymentRequest
        
        ''' <summary>
        ''' The DataTable travels as a serialized element at Order 0 and may be sent as nil when
        ''' Nothing; its rows carry the data for the payment call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtPaymentDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtCloseDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the DataTable reference is stored, so rows the caller changes before the message is
        ''' serialized are what get sent. The payment date and close date are separate values;
        ''' swapping the two arguments still compiles because both are Date.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_dtPaymentDate As Date, ByVal v_dtCloseDate As Date)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_dtPaymentDate = v_dtPaymentDate
            Me.v_dtCloseDate = v_dtCloseDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RevAgentPayment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RevAgentPaymentRequest
        
        ''' <summary>
        ''' As in the add-payment request, the table is stored by reference and is sent nil when
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtRevDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reversal date defaults to Date.MinValue if the parameterless constructor is used and
        ''' the field is never set.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevDate As Date)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_dtRevDate = v_dtRevDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentPaymentTran", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAgentPaymentTranRequest
        
        ''' <summary>
        ''' The agent code sits at Order 0 and the close date at Order 1, the reverse of the account
        ''' summary and account details requests, so code copied from those must not assume the same
        ''' element order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtCloseDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The string argument comes first here, so switching callers from the account requests
        ''' needs the arguments reordered; Option Strict rejects passing a Date where the String is
        ''' expected.
        ''' </summary>
        Public Sub New(ByVal v_sAgentCode As String, ByVal v_dtCloseDate As Date)
            MyBase.New
            Me.v_sAgentCode = v_sAgentCode
            Me.v_dtCloseDate = v_dtCloseDate
        End Sub
    End Class
End Namespace
