' Defines the request messages a client sends to the transaction service, one class per operation.
' Each class is wrapped in a single element named after its operation, inside a shared namespace.
' Its public fields become child elements of that wrapper, written in ascending Order. Every class
' has an empty constructor and a constructor that fills every field in that same order. Renaming a
' wrapper, namespace, field or Order value changes the XML the service receives, so both ends must
' stay in step.
Option Strict On
Option Explicit On


Namespace RS_TransactionService
    
    ''' <summary>
    ''' Six body members travel inside one wrapper element because IsWrapped is true. The date goes
    ''' first at Order 0, followed by five strings at Orders 1 to 5.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrentUnitsValueforRedemption", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCurrentUnitsValueforRedemptionRequest
        
        ''' <summary>
        ''' Date is a value type, so this element is always written. A request built with the empty
        ''' constructor sends the default Date value rather than leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtAccDate As Date
        
        ''' <summary>
        ''' IsNullable makes a string left as Nothing appear as an element marked nil instead of
        ''' being omitted. The service therefore always sees all five string elements, even when
        ''' some are empty of value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        ''' <summary>
        ''' This is a single string member, so whatever it holds is passed through as one element
        ''' value, not as repeated elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_StatusList As String
        
        ''' <summary>
        ''' Order 4 places this between the status and agent elements. Reordering these declarations
        ''' without changing Order leaves the message unchanged, but changing Order moves the
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        ''' <summary>
        ''' Leaves every field at its default: Nothing for the strings and the default Date for
        ''' v_dtAccDate. XmlSerializer needs a public parameterless constructor like this one to
        ''' create the object when reading a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order 0 to 5 sequence, so a positional call fills fields in wire
        ''' order. Me is needed because each parameter has the same name as the field it sets and
        ''' would otherwise shadow it.
        ''' </summary>
        Public Sub New(ByVal v_dtAccDate As Date, ByVal v_sAccount As String, ByVal v_sFund As String, ByVal v_StatusList As String, ByVal v_sOrderID As String, ByVal v_sAgent As String)
            MyBase.New
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sAccount = v_sAccount
            Me.v_sFund = v_sFund
            Me.v_StatusList = v_StatusList
            Me.v_sOrderID = v_sOrderID
            Me.v_sAgent = v_sAgent
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the two TransferPad requests below, the string status comes first here at Order 0 and
    ''' the date second. The constructor follows that same order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSwitchpadby2AccDaten2Status", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSwitchpadby2AccDaten2StatusRequest
        
        ''' <summary>
        ''' When Nothing is sent, the element is written as nil because of IsNullable, not dropped,
        ''' so the service can tell a missing value from an absent element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        ''' <summary>
        ''' Despite the s prefix, this field is a Date and is written as an XML date-time value, not
        ''' as text chosen by the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_sAccDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order is status then date, matching Order 0 and 1 for this wrapper only.
        ''' </summary>
        Public Sub New(ByVal v_sStatus As String, ByVal v_sAccDate As Date)
            MyBase.New
            Me.v_sStatus = v_sStatus
            Me.v_sAccDate = v_sAccDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a fund code and a date. It has no status member, so it sends less than the
    ''' TransferPad requests that take the same date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSwitchCount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSwitchCountRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_sAccDate As Date
        
        ''' <summary>
        ''' A request created through this constructor sends a nil fund code and the default date
        ''' unless both fields are set before the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sAccDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sAccDate = v_sAccDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same two members in the same order as GetTransferPadByAccDateXStatusRequest below.
    ''' Only the wrapper name tells the service which operation is meant, so swapping the two
    ''' classes calls the other operation with identical data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransferPadByAccDatenStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTransferPadByAccDatenStatusRequest
        
        ''' <summary>
        ''' The date is first here at Order 0, the reverse of GetSwitchpadby2AccDaten2StatusRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_sAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sAccDate As Date, ByVal v_sStatus As String)
            MyBase.New
            Me.v_sAccDate = v_sAccDate
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    ''' <summary>
    ''' Matches the previous class member for member, except for WrapperName, which alone routes the
    ''' message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransferPadByAccDateXStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTransferPadByAccDateXStatusRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_sAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the date first and the status second, mirroring Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal v_sAccDate As Date, ByVal v_sStatus As String)
            MyBase.New
            Me.v_sAccDate = v_sAccDate
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries five members: three strings, a date at Order 3, and a trailing status string.
    ''' GetTransferPadViewRequest below uses the same five names, types and orders under a different
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransferPadByFundAccountAgentAccDateStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTransferPadByFundAccountAgentAccDateStatusRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        ''' <summary>
        ''' As the only value-type member, this element is written even when the request came from
        ''' the empty constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_sAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order is fund, account, agent, date, status, matching Order 0 to 4. The three
        ''' leading strings can be passed in the wrong order without any compile error, so named
        ''' arguments are worth using.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByVal v_sAccDate As Date, ByVal v_sStatus As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sAccount = v_sAccount
            Me.v_sAgent = v_sAgent
            Me.v_sAccDate = v_sAccDate
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    ''' <summary>
    ''' Same member layout as the previous request, so one set of values can fill either class. The
    ''' wrapper name decides which operation runs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransferPadView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTransferPadViewRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_sAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all five fields in wire order. Any string passed as Nothing is sent as a nil
        ''' element.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sAccount As String, ByVal v_sAgent As String, ByVal v_sAccDate As Date, ByVal v_sStatus As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sAccount = v_sAccount
            Me.v_sAgent = v_sAgent
            Me.v_sAccDate = v_sAccDate
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the other requests, this one carries no date. It sends two strings and a whole
    ''' DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PriceUpload", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PriceUploadRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sFileLoc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sType As String
        
        ''' <summary>
        ''' DataTable serializes itself through IXmlSerializable, writing its schema along with its
        ''' rows. Serialization fails if its TableName is empty, so a table passed here needs a
        ''' name. Nothing is still allowed and goes out as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtManual As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's DataTable reference without copying it. Rows added or changed after
        ''' construction but before the message is written will therefore be part of what is sent.
        ''' </summary>
        Public Sub New(ByVal sFileLoc As String, ByVal sType As String, ByVal dtManual As System.Data.DataTable)
            MyBase.New
            Me.sFileLoc = sFileLoc
            Me.sType = sType
            Me.dtManual = dtManual
        End Sub
    End Class
    
End Namespace
