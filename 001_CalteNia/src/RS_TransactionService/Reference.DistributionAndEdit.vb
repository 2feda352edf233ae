' Defines the wrapped WCF message contracts that a client proxy uses to call the transaction
' service: income-distribution lookups and resets, transaction and detail queries by account, fund
' and agent, and reversing, editing and cancelling unit transactions. Each class becomes one SOAP
' body element, named by its WrapperName in the tempuri.org namespace, and its public fields are
' written inside that element in the sequence set by each Order value. The Reverse, Edit and
' Cancel operations each pair a request class with a response class, and each of those responses
' returns a Boolean outcome together with ErrMsg. No class shares state with another or calls
' anything; each one only carries values between the proxy and the service.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel


Namespace RS_TransactionService
    
    ''' <summary>
    ''' Request body for GetIncomeDistMethod, carrying account then fund. DebuggerStepThrough makes
    ''' the debugger skip these members, and EditorBrowsable Advanced can hide the type from
    ''' IntelliSense when advanced members are filtered out.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIncomeDistMethod", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetIncomeDistMethodRequest
        
        ''' <summary>
        ''' The Order values and the tempuri.org namespace fix the XML the service receives, so they
        ''' must stay in step with the service's own contract. Renumbering them or renaming a field
        ''' changes the wire format even though the VB code still compiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        ''' <summary>
        ''' The empty constructor lets the framework create an instance before it fills the fields
        ''' from an incoming message, so it has to stay public.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the arguments straight into the fields with no checks. A Nothing argument stays
        ''' Nothing and, because IsNullable is True, is written as an element marked nil rather than
        ''' left out.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_sFund As String)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sFund = v_sFund
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetIncomeDistUnitbyFund with six members in order: fund, ex-date,
    ''' distribution method, amount per unit, and then the two r_ doubles.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIncomeDistUnitbyFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetIncomeDistUnitbyFundRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing, so it has no IsNullable setting. A field
        ''' that was never set is still sent, carrying the Date type's default value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtExDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDistMethod As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dDistPerUnit As Double
        
        ''' <summary>
        ''' Although their names start with r_, r_DistUnit and r_DistWTHUnit are part of this
        ''' request body, so whatever the caller holds is sent to the service. An unset Double goes
        ''' out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public r_DistUnit As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public r_DistWTHUnit As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order matches Order 0 through 5. A positional call such as New("F1",
        ''' exDate, "M", 0.5, 0, 0) therefore fills fund, ex-date, method and per-unit amount, and
        ''' sends both r_ values as 0.
        ''' </summary>
        Public Sub New(ByVal v_sFund As String, ByVal v_dtExDate As Date, ByVal v_sDistMethod As String, ByVal v_dDistPerUnit As Double, ByVal r_DistUnit As Double, ByVal r_DistWTHUnit As Double)
            MyBase.New
            Me.v_sFund = v_sFund
            Me.v_dtExDate = v_dtExDate
            Me.v_sDistMethod = v_sDistMethod
            Me.v_dDistPerUnit = v_dDistPerUnit
            Me.r_DistUnit = r_DistUnit
            Me.r_DistWTHUnit = r_DistWTHUnit
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for ResetIncomeDistribution: event id, fund, ex-date and r_sMsg, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ResetIncomeDistribution", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ResetIncomeDistributionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEventID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtExDate As Date
        
        ''' <summary>
        ''' r_sMsg travels in the request like any other body member. When it is Nothing, it is sent
        ''' as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sEventID As String, ByVal v_sFund As String, ByVal v_dtExDate As Date, ByVal r_sMsg As String)
            MyBase.New
            Me.v_sEventID = v_sEventID
            Me.v_sFund = v_sFund
            Me.v_dtExDate = v_dtExDate
            Me.r_sMsg = r_sMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetTrnsByFundAccountAgent, with account, fund and agent at Order 0, 1 and
    ''' 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTrnsByFundAccountAgent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTrnsByFundAccountAgentRequest
        
        ''' <summary>
        ''' Each of the three string members is nullable on the wire. A search that supplies only
        ''' the fund still sends nil elements for the account and the agent.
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
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_sAgent As String)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sFund = v_sFund
            Me.v_sAgent = v_sAgent
        End Sub
    End Class
    
    ''' <summary>
    ''' Has exactly the same three fields and order as the GetTrnsByFundAccountAgent request. Only
    ''' the wrapper element name, GetDetailsByFundAccountAgent, tells the service which operation is
    ''' being called.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDetailsByFundAccountAgent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDetailsByFundAccountAgentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns account, fund and agent in the same order as their Order values, so both query
        ''' requests can be built with identical argument lists.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_sAgent As String)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sFund = v_sFund
            Me.v_sAgent = v_sAgent
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for ReverseUnitTrn: transaction id, reversal date and ErrMsg.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseUnitTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReverseUnitTrnRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtRevDate As Date
        
        ''' <summary>
        ''' ErrMsg is also a member of ReverseUnitTrnResponse, so it travels in both directions. The
        ''' caller's value goes out in the request, and the service's value comes back in the
        ''' response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the transaction id, reversal date and ErrMsg with no checks. An empty or Nothing id
        ''' is passed through for the service to judge.
        ''' </summary>
        Public Sub New(ByVal v_sTrnID As String, ByVal v_dtRevDate As Date, ByVal ErrMsg As String)
            MyBase.New
            Me.v_sTrnID = v_sTrnID
            Me.v_dtRevDate = v_dtRevDate
            Me.ErrMsg = ErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for ReverseUnitTrn. The wrapper name ReverseUnitTrnResponse has to match the
    ''' element the service returns, or the reply will not map onto this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseUnitTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReverseUnitTrnResponse
        
        ''' <summary>
        ''' Holds the operation's outcome at Order 0, ahead of ErrMsg. As a Boolean it cannot be
        ''' Nothing, so a response built with the empty constructor reads False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ReverseUnitTrnResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ReverseUnitTrnResult As Boolean, ByVal ErrMsg As String)
            MyBase.New
            Me.ReverseUnitTrnResult = ReverseUnitTrnResult
            Me.ErrMsg = ErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for EditUnitTrn, sending a whole DataTable of rows together with ErrMsg.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditUnitTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditUnitTrnRequest
        
        ''' <summary>
        ''' The DataTable is serialized as a single body member. Nothing goes out as a nil element,
        ''' and an empty table is still sent as a table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's DataTable reference as it is. Rows changed after construction and
        ''' before the call is sent are part of what gets serialized.
        ''' </summary>
        Public Sub New(ByVal v_sDT As System.Data.DataTable, ByVal ErrMsg As String)
            MyBase.New
            Me.v_sDT = v_sDT
            Me.ErrMsg = ErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for EditUnitTrn, pairing the Boolean result with the returned ErrMsg.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditUnitTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EditUnitTrnResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public EditUnitTrnResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets the proxy build the reply from the result flag and message in the same order as
        ''' their Order values.
        ''' </summary>
        Public Sub New(ByVal EditUnitTrnResult As Boolean, ByVal ErrMsg As String)
            MyBase.New
            Me.EditUnitTrnResult = EditUnitTrnResult
            Me.ErrMsg = ErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for CancelUnitTrn: a DataTable of rows, the cancellation date and ErrMsg, in
    ''' that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CancelUnitTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CancelUnitTrnRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDT As System.Data.DataTable
        
        ''' <summary>
        ''' Like the other Date members, the cancellation date is always sent. Leaving it unset
        ''' sends the type's default value rather than omitting the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtCancelDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sDT As System.Data.DataTable, ByVal v_dtCancelDate As Date, ByVal ErrMsg As String)
            MyBase.New
            Me.v_sDT = v_sDT
            Me.v_dtCancelDate = v_dtCancelDate
            Me.ErrMsg = ErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for CancelUnitTrn, with the same Boolean-plus-ErrMsg layout as the Reverse and
    ''' Edit responses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CancelUnitTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CancelUnitTrnResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CancelUnitTrnResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the result flag first and the message second, matching Order 0 and 1 in the
        ''' response body.
        ''' </summary>
        Public Sub New(ByVal CancelUnitTrnResult As Boolean, ByVal ErrMsg As String)
            MyBase.New
            Me.CancelUnitTrnResult = CancelUnitTrnResult
            Me.ErrMsg = ErrMsg
        End Sub
    End Class
    
End Namespace
