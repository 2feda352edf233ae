Option Strict On
Option Explicit On


Namespace RS_TransactionService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnsettleUnitTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnsettleUnitTrnRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the GetUnsettleUnitTrn wrapper, so the body reads
        ''' v_sAccount, v_sFund, v_sAgent, v_dtDate, v_sTrnCode. No Name is given, so the element
        ''' name is the field name, and renaming the field changes what goes on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        ''' <summary>
        ''' IsNullable:=true means that, under XmlSerializer formatting, a Nothing value is written
        ''' as an empty element marked xsi:nil="true" instead of being left out of the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        ''' <summary>
        ''' Date is a value type, so this member has no IsNullable setting and can never be Nothing.
        ''' If it is left unset after the parameterless constructor, it is sent as the minimum Date
        ''' value, 1/1/0001.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        ''' <summary>
        ''' Lets a serializer or a caller create an empty message. The string fields then start as
        ''' Nothing and the Date field at its default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter has the same name as the field it fills, so the field must be reached
        ''' through Me. Without Me, v_sAccount = v_sAccount would assign the parameter to itself and
        ''' leave the field Nothing. Arguments are stored exactly as passed, with no checks.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_sAgent As String, ByVal v_dtDate As Date, ByVal v_sTrnCode As String)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sFund = v_sFund
            Me.v_sAgent = v_sAgent
            Me.v_dtDate = v_dtDate
            Me.v_sTrnCode = v_sTrnCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrdersbyAccFundAgentTradeDateStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetOrdersbyAccFundAgentTradeDateStatusRequest
        
        ''' <summary>
        ''' Shares its first three string members with the GetUnsettleUnitTrn request, but the
        ''' fourth is v_dtTradeDate and the fifth is v_sStatus. Because element names follow field
        ''' names, the two requests produce different XML even though their shapes match.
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
        ''' Sent at Order 3, between the agent and the status elements. It always holds a value, as
        ''' a Date cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order values, so positional callers pass account, fund,
        ''' agent, trade date, status. Account, fund and agent are all String, so mixing them up
        ''' compiles without error.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_sAgent As String, ByVal v_dtTradeDate As Date, ByVal v_sStatus As String)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sFund = v_sFund
            Me.v_sAgent = v_sAgent
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSwitchpadbyAccFundFromToAccdateStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSwitchpadbyAccFundFromToAccdateStatusRequest
        
        ''' <summary>
        ''' Carries two fund fields, v_sFundFrom and v_sFundTo, at Orders 1 and 2. Both are String,
        ''' so swapping the constructor arguments silently swaps the contents of the two elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundFrom As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundTo As String
        
        ''' <summary>
        ''' Order 3 places the date after both fund elements and before v_sStatus.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map one to one onto the fields, in Order sequence: account, fund from, fund
        ''' to, date, status.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_sFundFrom As String, ByVal v_sFundTo As String, ByVal v_dtAccDate As Date, ByVal v_sStatus As String)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sFundFrom = v_sFundFrom
            Me.v_sFundTo = v_sFundTo
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSwitchpadbyAccdateXinStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSwitchpadbyAccdateXinStatusRequest
        
        ''' <summary>
        ''' Unlike the other switch requests, the date comes first here at Order 0, and the body has
        ''' only two child elements: v_dtAccdate, then v_sStatus. Note the lower-case d in
        ''' v_dtAccdate, which is also the element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtAccdate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Date first, then status, matching the Order values of the two fields.
        ''' </summary>
        Public Sub New(ByVal v_dtAccdate As Date, ByVal v_sStatus As String)
            MyBase.New
            Me.v_dtAccdate = v_dtAccdate
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSwitchpadview", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSwitchpadviewRequest
        
        ''' <summary>
        ''' Holds the same first four members as the with-status request below but no status member,
        ''' so its wrapper has four child elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundFrom As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundTo As String
        
        ''' <summary>
        ''' The last element in this body, at Order 3. It is sent even when left at its default,
        ''' since a Date has no Nothing state.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtAccDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Four arguments in Order sequence. A caller needing a status filter must use the
        ''' with-status request instead, as this class has no field for it.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_sFundFrom As String, ByVal v_sFundTo As String, ByVal v_dtAccDate As Date)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sFundFrom = v_sFundFrom
            Me.v_sFundTo = v_sFundTo
            Me.v_dtAccDate = v_dtAccDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSwitchpadviewwithStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSwitchpadviewwithStatusRequest
        
        ''' <summary>
        ''' Matches the GetSwitchpadbyAccFundFromToAccdateStatus request member for member, with the
        ''' same names, types and Orders. The two classes differ only in WrapperName, so the wrapper
        ''' element is all that tells their bodies apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundFrom As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundTo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same argument sequence as the other five-member switch request: account, fund from, fund
        ''' to, date, status.
        ''' </summary>
        Public Sub New(ByVal v_sAccount As String, ByVal v_sFundFrom As String, ByVal v_sFundTo As String, ByVal v_dtAccDate As Date, ByVal v_sStatus As String)
            MyBase.New
            Me.v_sAccount = v_sAccount
            Me.v_sFundFrom = v_sFundFrom
            Me.v_sFundTo = v_sFundTo
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricesTrnbyFundValuedate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricesTrnbyFundValuedateRequest
        
        ''' <summary>
        ''' The fund is written first at Order 0, followed by the value date at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        ''' <summary>
        ''' A single Date, so each request for this operation names exactly one date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValueDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund, then value date, following the Order values.
        ''' </summary>
        Public Sub New(ByVal v_sFund As String, ByVal v_dtValueDate As Date)
            MyBase.New
            Me.v_sFund = v_sFund
            Me.v_dtValueDate = v_dtValueDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundPriceView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundPriceViewRequest
        
        ''' <summary>
        ''' Both Date members come first, at Orders 0 and 1, and the fund string comes last. This is
        ''' the reverse of the neighbouring price requests, where the fund leads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtLastValDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        ''' <summary>
        ''' With this constructor both dates default to 1/1/0001 until they are set. That default
        ''' value is what gets sent if they are never assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two Date parameters are adjacent and share a type, so passing them in the wrong
        ''' order compiles and sends them under each other's element names.
        ''' </summary>
        Public Sub New(ByVal v_dtValueDate As Date, ByVal v_dtLastValDate As Date, ByVal v_sFund As String)
            MyBase.New
            Me.v_dtValueDate = v_dtValueDate
            Me.v_dtLastValDate = v_dtLastValDate
            Me.v_sFund = v_sFund
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricesbyFundValueDtRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricesbyFundValueDtRangeRequest
        
        ''' <summary>
        ''' Fund at Order 0, then the two range ends. Nothing here checks that v_dtStart precedes
        ''' v_dtEnd; both are sent as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStart As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEnd As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are stored in Order sequence: fund, start, end.
        ''' </summary>
        Public Sub New(ByVal v_sFund As String, ByVal v_dtStart As Date, ByVal v_dtEnd As Date)
            MyBase.New
            Me.v_sFund = v_sFund
            Me.v_dtStart = v_dtStart
            Me.v_dtEnd = v_dtEnd
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAgentTransactionRequest
        
        ''' <summary>
        ''' This request has only two Date members and no string, so neither can be Nothing and
        ''' every message carries both elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtLstCloseDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtCloseDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The earlier date parameter, v_dtLstCloseDate, comes first, matching Order 0. Because
        ''' both parameters are Date, a swap is not caught at compile time.
        ''' </summary>
        Public Sub New(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDate As Date)
            MyBase.New
            Me.v_dtLstCloseDate = v_dtLstCloseDate
            Me.v_dtCloseDate = v_dtCloseDate
        End Sub
    End Class
End Namespace
