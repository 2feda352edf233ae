' Defines the types a client uses to exchange SOAP messages with a processing service through WCF:
' one XML-serializable type holding a message text and a stack trace text, and a set of message
' contracts, each carrying the parameters of one service operation. ServiceFault raises
' PropertyChanged whenever either of its properties is assigned, so bound views can refresh. Each
' request class is written as a single wrapper element named after its operation, with its public
' fields as child elements sorted by Order. Both response classes carry a Boolean result first and
' a string second. The types share no state and need no call order; they are filled either by the
' all-fields constructor or by setting fields after the parameterless one.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace RS_ProcessingService

    ''' <summary>
    ''' Serializable allows runtime formatters to copy the two backing fields, while XmlType places
    ''' the type's elements in the given XML namespace for XmlSerializer. DebuggerStepThrough makes
    ''' the debugger step over these members, and DesignerCategory("code") opens the class in code
    ''' view rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for MessageText. It is Nothing until the setter runs or the deserializer
        ''' assigns it.
        ''' </summary>
        Private messageTextField As String

        Private stackTraceTextField As String

        ''' <summary>
        ''' In VB this event is backed by a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. The field is Nothing while no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' IsNullable:=True makes XmlSerializer write a Nothing value as an empty element marked
        ''' xsi:nil instead of leaving the element out. Order:=0 puts this element before
        ''' StackTraceText on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                ' Assigns first and notifies second, so a handler that reads MessageText sees the
                ' new value. Notification fires on every assignment, even when the new value
                ' equals the old one.
                Me.messageTextField = value
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property

        ''' <summary>
        ''' Order:=1 keeps this element second. Swapping the two Order values would change the
        ''' element sequence the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                Return Me.stackTraceTextField
            End Get
            Set
                ' Like the MessageText setter, stores the value before raising the event, so
                ' handlers observe the updated StackTraceText.
                Me.stackTraceTextField = value
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property

        ''' <summary>
        ''' Shared by both setters. propertyName must match the property's declared name exactly,
        ''' because binding clients match on that string; renaming a property without updating the
        ''' literal silently breaks notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local, so a handler detached on another thread between the
            ' test and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the method does nothing.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Wrapped contract: the body is one ImportUnitPrices element in the operation namespace,
    ''' holding v_dtStartDate and then r_sMsg. EditorBrowsable(Advanced) hides the class from
    ''' IntelliSense unless advanced members are shown.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportUnitPrices", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class ImportUnitPricesRequest
        
        ''' <summary>
        ''' A Date is a value type, so it is always sent. Built with the parameterless constructor,
        ''' it goes out as Date.MinValue (midnight, 1 January of year 1) unless it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        ''' <summary>
        ''' r_sMsg travels in the request body like any input. Nothing is written as a nil element
        ''' because of IsNullable:=True.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public r_sMsg As String
        
        ''' <summary>
        ''' Leaves every field at its default: Nothing for strings, Date.MinValue for dates, False
        ''' for Booleans, 0 for integers. The serializer can build an empty instance through this
        ''' constructor and fill it from the incoming body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order values of the fields, so positional arguments line up
        ''' with the wire order.
        ''' </summary>
        Public Sub New(ByVal v_dtStartDate As Date, ByVal r_sMsg As String)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
            Me.r_sMsg = r_sMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Body is a GenerateIncomeDistribution wrapper holding v_sEventID, r_sMsg and v_sScr, in that
    ''' order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateIncomeDistribution", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class GenerateIncomeDistributionRequest
        
        ''' <summary>
        ''' Each string field here is nullable on the wire. Passing Nothing sends a nil element
        ''' rather than omitting the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sEventID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public r_sMsg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sScr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the three strings as given, with no validation; empty or Nothing values pass
        ''' through to the message unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sEventID As String, ByVal r_sMsg As String, ByVal v_sScr As String)
            MyBase.New
            Me.v_sEventID = v_sEventID
            Me.r_sMsg = r_sMsg
            Me.v_sScr = v_sScr
        End Sub
    End Class
    
    ''' <summary>
    ''' Body is a ReverseUnitTrn wrapper holding the string v_sTrnID, then the Date v_dtRevDate.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseUnitTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class ReverseUnitTrnRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sTrnID As String
        
        ''' <summary>
        ''' No IsNullable here, since a Date cannot be Nothing; an unset value is serialized as
        ''' Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtRevDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sTrnID As String, ByVal v_dtRevDate As Date)
            MyBase.New
            Me.v_sTrnID = v_sTrnID
            Me.v_dtRevDate = v_dtRevDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Body is an AccountByFundProcess wrapper with five members: a date, three nullable strings,
    ''' and an integer, in Order 0 to 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AccountByFundProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class AccountByFundProcessRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sAgent As String
        
        ''' <summary>
        ''' A plain Integer sent last. It defaults to 0 when built with the parameterless
        ''' constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iRollCost As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the field Order, so v_dtValDate is first and v_iRollCost is last.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFund As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByVal v_iRollCost As Integer)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFund = v_sFund
            Me.v_sAccount = v_sAccount
            Me.v_sAgent = v_sAgent
            Me.v_iRollCost = v_iRollCost
        End Sub
    End Class
    
    ''' <summary>
    ''' Body is an AgentAccountProcess wrapper holding v_dtValDate and then v_sAgent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AgentAccountProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class AgentAccountProcessRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sAgent As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sAgent As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sAgent = v_sAgent
        End Sub
    End Class
    
    ''' <summary>
    ''' Body is a UnitOrderProcessing wrapper with a date, a fund string and r_sWarningMsg. All
    ''' three are request inputs, and r_sWarningMsg is sent like the others.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnitOrderProcessing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class UnitOrderProcessingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public r_sWarningMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtValueDate As Date, ByVal v_sFundCode As String, ByVal r_sWarningMsg As String)
            MyBase.New
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sFundCode = v_sFundCode
            Me.r_sWarningMsg = r_sWarningMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Body is a MonthEndRecalc wrapper with ten members: a date, four nullable strings at Orders 1
    ''' to 4, then five Booleans at Orders 5 to 9.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MonthEndRecalc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class MonthEndRecalcRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sAgent As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public r_sMsg As String
        
        ''' <summary>
        ''' Each of the five Boolean flags is always present on the wire. Built with the
        ''' parameterless constructor, all five go out as False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_bAgentAcc As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_bAgentOvr As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_bAgentAUM As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_bAgentTrailer As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_bAgentPmt As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Ten positional parameters of which five are adjacent Booleans, so arguments in the wrong
        ''' position still compile. Named arguments make such calls easier to check.
        ''' </summary>
        Public Sub New(ByVal v_dtStartDate As Date, ByVal v_sFund As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByVal r_sMsg As String, ByVal v_bAgentAcc As Boolean, ByVal v_bAgentOvr As Boolean, ByVal v_bAgentAUM As Boolean, ByVal v_bAgentTrailer As Boolean, ByVal v_bAgentPmt As Boolean)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
            Me.v_sFund = v_sFund
            Me.v_sAccount = v_sAccount
            Me.v_sAgent = v_sAgent
            Me.r_sMsg = r_sMsg
            Me.v_bAgentAcc = v_bAgentAcc
            Me.v_bAgentOvr = v_bAgentOvr
            Me.v_bAgentAUM = v_bAgentAUM
            Me.v_bAgentTrailer = v_bAgentTrailer
            Me.v_bAgentPmt = v_bAgentPmt
        End Sub
    End Class
    
    ''' <summary>
    ''' Body is an SODEODProcess wrapper holding two nullable strings, the Boolean v_bMonthEndFlag,
    ''' then r_sWarningMsg.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SODEODProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class SODEODProcessRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sRootID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sScriptID As String
        
        ''' <summary>
        ''' Sent at Order 2, between the two ID strings and the warning string. It defaults to
        ''' False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_bMonthEndFlag As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public r_sWarningMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sRootID As String, ByVal v_sScriptID As String, ByVal v_bMonthEndFlag As Boolean, ByVal r_sWarningMsg As String)
            MyBase.New
            Me.v_sRootID = v_sRootID
            Me.v_sScriptID = v_sScriptID
            Me.v_bMonthEndFlag = v_bMonthEndFlag
            Me.r_sWarningMsg = r_sWarningMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped response contract whose wrapper element is named FundSwitchProcessResponse. The
    ''' client reads the operation's Boolean result and the v_sErrMsg string from it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FundSwitchProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class FundSwitchProcessResponse
        
        ''' <summary>
        ''' Order:=0 puts the result first inside the wrapper. Because it is a Boolean, an element
        ''' missing from the reply deserializes as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public FundSwitchProcessResult As Boolean
        
        ''' <summary>
        ''' Second member of the reply. It is Nothing when the reply carries a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public v_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FundSwitchProcessResult As Boolean, ByVal v_sErrMsg As String)
            MyBase.New
            Me.FundSwitchProcessResult = FundSwitchProcessResult
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as FundSwitchProcessResponse: a Boolean result at Order 0, then a string, here
    ''' named r_sErrMsg, at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UnitTransferProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class UnitTransferProcessResponse
        
        ''' <summary>
        ''' Comes first in the UnitTransferProcessResponse wrapper and reads as False when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UnitTransferProcessResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets the result and message be built in one step, for example in tests. The order
        ''' matches the wire order: result, then message.
        ''' </summary>
        Public Sub New(ByVal UnitTransferProcessResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.UnitTransferProcessResult = UnitTransferProcessResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
End Namespace
