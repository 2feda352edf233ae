' Defines the request messages a WCF client sends for unit order lookups, a status update applied
' to a list of IDs, and transaction and reversal queries. Each class is a wrapped message
' contract. The serializer writes one wrapper element, named by WrapperName in the tempuri.org
' namespace, and places the public fields inside it in ascending Order. A caller either sets
' fields after the parameterless constructor or passes every value to the full constructor. The
' classes share no state, and none of them validates its input.
Option Strict On
Option Explicit On


Namespace RS_TransactionService
    
    ''' <summary>
    ''' IsWrapped makes the serializer nest the body members under a single element named
    ''' GetUnitOrderByValueDateNFilterOutStatus. Changing WrapperName or WrapperNamespace changes
    ''' the XML the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitOrderByValueDateNFilterOutStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUnitOrderByValueDateNFilterOutStatusRequest
        
        ''' <summary>
        ''' Date is a value type, so it can never be Nothing. If the parameterless constructor is
        ''' used and this field is never set, it is sent as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        ''' <summary>
        ''' With IsNullable, the XmlSerializer writes a Nothing string as an element marked xsi:nil
        ''' instead of leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Leaves both strings as Nothing and the date at Date.MinValue, so the caller must assign
        ''' each field before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the same order as the Order values. Because v_sStatus and v_sFundCode
        ''' are both String, passing them in swapped positions compiles but sends each value under
        ''' the other element.
        ''' </summary>
        Public Sub New(ByVal v_dtValueDate As Date, ByVal v_sStatus As String, ByVal v_sFundCode As String)
            MyBase.New
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sStatus = v_sStatus
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitOrderforOrderScreen", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUnitOrderforOrderScreenRequest
        
        ''' <summary>
        ''' The fields are serialized in the order fund, account, agent, start date, end date.
        ''' Reordering the Order values changes the element sequence on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        ''' <summary>
        ''' Nothing here checks that v_dtStartDate falls on or before v_dtEndDate, so the pair is
        ''' sent exactly as set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dtEndDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three String parameters come first, so a call such as New(fund, agent, account, …)
        ''' compiles and silently sends the agent value as v_sAccount.
        ''' </summary>
        Public Sub New(ByVal v_sFund As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date)
            MyBase.New
            Me.v_sFund = v_sFund
            Me.v_sAccount = v_sAccount
            Me.v_sAgent = v_sAgent
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateOrderSwitchTransferStatusbyIDArray", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateOrderSwitchTransferStatusbyIDArrayRequest
        
        ''' <summary>
        ''' The whole ID list travels as one string. This class neither splits nor checks it, so any
        ''' separator the caller uses reaches the service unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIDList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        ''' <summary>
        ''' A Nothing payment reference is sent as a nil element, because IsNullable is set, rather
        ''' than being dropped from the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPaymentReference As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns each argument to the field of the same name. With four String parameters, only
        ''' their position tells them apart.
        ''' </summary>
        Public Sub New(ByVal v_sIDList As String, ByVal v_sStatus As String, ByVal v_sType As String, ByVal v_sPaymentReference As String)
            MyBase.New
            Me.v_sIDList = v_sIDList
            Me.v_sStatus = v_sStatus
            Me.v_sType = v_sType
            Me.v_sPaymentReference = v_sPaymentReference
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitTrnReversalView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUnitTrnReversalViewRequest
        
        ''' <summary>
        ''' This class and GetUnitTrnForEditingScreenRequest have identical fields, Order values and
        ''' constructors. On the wire, only their WrapperName differs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        ''' <summary>
        ''' A body member with no Name uses the field name as its element name, so this one is sent
        ''' as sAgent. Renaming the field renames the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sAgent As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two dates sit between the transaction code and the account, so the order in which
        ''' arguments are passed matters only among the four String parameters.
        ''' </summary>
        Public Sub New(ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date, ByVal v_dtEndDate As Date, ByVal v_sAccount As String, ByVal sAgent As String, ByVal v_sFund As String)
            MyBase.New
            Me.v_sTrnCode = v_sTrnCode
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sAccount = v_sAccount
            Me.sAgent = sAgent
            Me.v_sFund = v_sFund
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper element GetUnitTrnForEditingScreen is all that routes this request differently
    ''' from GetUnitTrnReversalViewRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitTrnForEditingScreen", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUnitTrnForEditingScreenRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        ''' <summary>
        ''' Like the matching field in the reversal view request, this one carries no v_ prefix, so
        ''' its element name is sAgent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sAgent As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, New("T1", d1, d2, "A1", "G1", "F1") sets v_sTrnCode to "T1", v_dtAccDate to
        ''' d1, v_dtEndDate to d2, v_sAccount to "A1", sAgent to "G1" and v_sFund to "F1".
        ''' </summary>
        Public Sub New(ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date, ByVal v_dtEndDate As Date, ByVal v_sAccount As String, ByVal sAgent As String, ByVal v_sFund As String)
            MyBase.New
            Me.v_sTrnCode = v_sTrnCode
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sAccount = v_sAccount
            Me.sAgent = sAgent
            Me.v_sFund = v_sFund
        End Sub
    End Class
    
    ''' <summary>
    ''' Only two body members are sent: account first, then fund. This is the reverse of the order
    ''' used by GetUnitOrderforOrderScreenRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTrnsByFundAccountAccDateXReversal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTrnsByFundAccountAccDateXReversalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New("A1", "F1") sets v_sAccount to "A1" and v_sFund to "F1". Passing the fund first
        ''' would swap them with no error, because both parameters are String.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_sFund As String)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sFund = v_sFund
        End Sub
    End Class
    
End Namespace
