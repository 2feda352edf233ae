' Defines the wrapped request messages for four account-service operations. Each class is a WCF
' message contract whose public fields become child elements of a wrapper element. That wrapper is
' named after the operation and placed in the shared service namespace. Body members are written
' in ascending Order, so the wrapper name, namespace and Order values must match what the service
' expects. The classes share no state, and each can be filled through its full constructor or
' through the parameterless one followed by field assignments.
Option Strict On
Option Explicit On


Namespace RS_AccountService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTodayAccountbyFundHolding", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTodayAccountbyFundHoldingRequest
        
        ''' <summary>
        ''' Order fixes the element sequence inside the wrapper: account at 0, fund at 1, agent at
        ''' 2. Changing these values changes the XML the service receives. Under XmlSerializer
        ''' formatting, IsNullable makes a Nothing string go out as an explicit nil element instead
        ''' of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        ''' <summary>
        ''' Leaves all three strings Nothing; a parameterless constructor is what serializers need
        ''' to build an instance before setting fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters have the same names as the fields, so the Me. qualifier is what sends
        ''' each value to the field rather than back to the parameter.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_sAgent As String)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sFund = v_sFund
            Me.v_sAgent = v_sAgent
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountBeneficialbyAccountClient", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAccountBeneficialbyAccountClientRequest
        
        ''' <summary>
        ''' Same layout as the fund-holding request, but only two members: account at Order 0 and
        ''' client at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClient As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields in the same order as their message positions.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_sClient As String)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sClient = v_sClient
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountBeneficialbyAccountBeneficialFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAccountBeneficialbyAccountBeneficialFlagRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        ''' <summary>
        ''' v_bFlag is an Integer value type, so it has no nullable setting and is always written.
        ''' After the parameterless constructor it goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_bFlag As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the account string and the integer flag; a Nothing account still produces a nil
        ''' element while the flag is sent as given.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_bFlag As Integer)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_bFlag = v_bFlag
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountBeneficialbyAccountClientBeneficialFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAccountBeneficialbyAccountClientBeneficialFlagRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClient As String
        
        ''' <summary>
        ''' The flag comes last at Order 2, after account at 0 and client at 1, so a call with a
        ''' client set and flag 1 carries three elements in that sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_bFlag As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three members at once, matching the Order sequence of the message.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_sClient As String, ByVal v_bFlag As Integer)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sClient = v_sClient
            Me.v_bFlag = v_bFlag
        End Sub
    End Class
End Namespace
