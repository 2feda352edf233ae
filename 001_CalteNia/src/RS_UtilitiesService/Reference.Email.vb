' Defines the message and data types that a service client sends to an email and utilities
' service. The operations are filling an email body from a template, sending mail with
' attachments, looking up an active campaign code, fetching data by attribute, and reading or
' refreshing an email log. Each request class is a wrapped message contract. Its public fields
' become body elements, in the sequence given by their Order values, under a wrapper element named
' after the operation. RemoteFileInfo travels inside the send-mail request, and MarshalByRefObject
' is the serializable type the remaining data type builds on. Both store each value set on their
' properties and then raise PropertyChanged.
Option Strict On
Option Explicit On


Namespace RS_UtilitiesService
    
    ''' <summary>
    ''' File description carried inside SendMailWithAttachmentsRequest. XmlSerializer writes its
    ''' four elements in the URServer data-contract namespace, and because each is nullable, a null
    ''' property is written as an explicit nil element rather than left out.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
    Public Class RemoteFileInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for FileByteStream. Code should write through the property so that
        ''' listeners are notified.
        ''' </summary>
        Private fileByteStreamField As Stream
        
        Private fileNameField As String
        
        Private fileOptionField As String
        
        Private userIdField As String
        
        ''' <summary>
        ''' Order fixes the element sequence (stream, name, option, user id). Renumbering changes
        ''' the XML produced, and the service side expects that sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property FileByteStream() As Stream
            Get
                Return Me.fileByteStreamField
            End Get
            Set
                Me.fileByteStreamField = value
                ' The event is raised after the field is stored, so a handler that reads
                ' FileByteStream sees the new value. No equality check is made, so assigning the
                ' same value still raises the event.
                Me.RaisePropertyChanged("FileByteStream")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
                ' The string passed must match the property name exactly, because listeners use it
                ' to tell which property changed.
                Me.RaisePropertyChanged("FileName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property FileOption() As String
            Get
                Return Me.fileOptionField
            End Get
            Set
                Me.fileOptionField = value
                Me.RaisePropertyChanged("FileOption")
            End Set
        End Property
        
        ''' <summary>
        ''' UserId is the last element, at Order 3, so it follows FileOption on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property UserId() As String
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
                Me.RaisePropertyChanged("UserId")
            End Set
        End Property
        
        ''' <summary>
        ''' If nothing has subscribed, RaiseEvent does nothing, so setters work on an instance
        ''' without handlers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclasses can raise the event with their own property names. All four
        ''' setters route through this one method.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Placed in the System data-contract namespace. XmlInclude registers Stream as a type the
    ''' serializer accepts wherever this type is declared, so a Stream value keeps its own type name
    ''' in the XML instead of failing to serialize.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Stream)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/System")>  _
    Public Class MarshalByRefObject
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Typed as Object, so what ends up in the XML depends on the runtime type of whatever is
        ''' assigned.
        ''' </summary>
        Private __identityField As Object
        
        ''' <summary>
        ''' The element name __identity comes from this property name, and the attribute sets no
        ''' other name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property __identity() As Object
            Get
                Return Me.__identityField
            End Get
            Set
                Me.__identityField = value
                ' Notification follows the store, as in RemoteFileInfo.
                Me.RaisePropertyChanged("__identity")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped means the three fields below are nested inside a PopulateEmailBody element in the
    ''' tempuri namespace, rather than sent as separate body parts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PopulateEmailBody", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PopulateEmailBodyRequest
        
        ''' <summary>
        ''' These are public fields rather than properties, so there is no change notification.
        ''' Their Order values 0 to 2 set the element sequence inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public emailTemplateName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public emailBody As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public emailFooter As String
        
        ''' <summary>
        ''' A parameterless constructor lets the serializer create an empty instance and then fill
        ''' the fields one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the field names, so Me is required. Without it, each assignment
        ''' would write the parameter to itself and leave the field unset.
        ''' </summary>
        Public Sub New(ByVal emailTemplateName As String, ByVal emailBody As String, ByVal emailFooter As String)
            MyBase.New
            Me.emailTemplateName = emailTemplateName
            Me.emailBody = emailBody
            Me.emailFooter = emailFooter
        End Sub
    End Class
    
    ''' <summary>
    ''' Connection settings (host, credentials, sender, port) travel in the same message body as the
    ''' recipients, subject, body and attachments. Every send therefore carries all twelve elements,
    ''' in Order 0 to 11.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailWithAttachments", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMailWithAttachmentsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Host As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MailFrom As String
        
        ''' <summary>
        ''' Port is a value type, so it has no IsNullable setting and is always written. An instance
        ''' built with the empty constructor sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public Port As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MailTo As String
        
        ''' <summary>
        ''' MailCc sits between MailTo and Subject at Order 6. Like the other string fields, it is
        ''' sent as a nil element when left Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MailCc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Subject As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public body As String
        
        ''' <summary>
        ''' base64Binary makes the serializer write the byte array as base64 text. For example, 3
        ''' bytes become 4 characters and 10 bytes become 16 characters including padding.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public ov_sAttachmentFiles() As Byte
        
        ''' <summary>
        ''' This file name goes with the bytes in ov_sAttachmentFiles. The further files carry their
        ''' own names inside each RemoteFileInfo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AttachmentFileName As String
        
        ''' <summary>
        ''' XmlArray wraps the items in one additionalAttachments element, and XmlArrayItem puts
        ''' each item in the URServer namespace. A Nothing array is written as a nil wrapper, while
        ''' an empty array gives a wrapper with no items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
        Public additionalAttachments() As RemoteFileInfo
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order matches the Order values, so positional calls line up with the wire
        ''' sequence. For example, the fifth argument is Port, at Order 4.
        ''' </summary>
        Public Sub New(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal MailCc As String, ByVal Subject As String, ByVal body As String, ByVal ov_sAttachmentFiles() As Byte, ByVal AttachmentFileName As String, ByVal additionalAttachments() As RemoteFileInfo)
            MyBase.New
            Me.Host = Host
            Me.Username = Username
            Me.Password = Password
            Me.MailFrom = MailFrom
            Me.Port = Port
            Me.MailTo = MailTo
            Me.MailCc = MailCc
            Me.Subject = Subject
            Me.body = body
            Me.ov_sAttachmentFiles = ov_sAttachmentFiles
            Me.AttachmentFileName = AttachmentFileName
            Me.additionalAttachments = additionalAttachments
        End Sub
    End Class
    
    ''' <summary>
    ''' Its five elements are sent in the order trade date, fund, plan, agent and account code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetActiveCampaignCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetActiveCampaignCodeRequest
        
        ''' <summary>
        ''' Date is a value type and is always serialized. If never assigned, it holds
        ''' Date.MinValue, and that value is what gets sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPlanCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccountCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me is needed on each assignment because the parameter names match the fields.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sPlanCode As String, ByVal v_sAgentCode As String, ByVal v_sAccountCode As String)
            MyBase.New
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sPlanCode = v_sPlanCode
            Me.v_sAgentCode = v_sAgentCode
            Me.v_sAccountCode = v_sAccountCode
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name GetDataByAttriCodeByAttri is kept as it stands, because it must match the
    ''' operation's element name on the service side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByAttriCodeByAttri", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDataByAttriCodeByAttriRequest
        
        ''' <summary>
        ''' The attribute code goes first at Order 0, followed by the attribute value at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAttributeCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAttribute As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sAttributeCode As String, ByVal v_sAttribute As String)
            MyBase.New
            Me.v_sAttributeCode = v_sAttributeCode
            Me.v_sAttribute = v_sAttribute
        End Sub
    End Class
    
    ''' <summary>
    ''' A date range comes first (Order 0 and 1), then the string filters for account code, report
    ''' type and status.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Email_GetLog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Email_GetLogRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public StartDate As Date
        
        ''' <summary>
        ''' EndDate is a separate value-type element. Nothing here checks that it falls after
        ''' StartDate, so any range is passed through as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public EndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qAccountCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReportType As String
        
        ''' <summary>
        ''' Status is the only filter that Email_RefreshEmailStatusRequest lacks.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Status As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters are in wire order, with the dates first.
        ''' </summary>
        Public Sub New(ByVal StartDate As Date, ByVal EndDate As Date, ByVal qAccountCode As String, ByVal ReportType As String, ByVal Status As String)
            MyBase.New
            Me.StartDate = StartDate
            Me.EndDate = EndDate
            Me.qAccountCode = qAccountCode
            Me.ReportType = ReportType
            Me.Status = Status
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has the same fields as Email_GetLogRequest except Status, but their order
    ''' differs: account code and report type come before the dates. Values copied between the two
    ''' classes must be matched by name, not by position.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Email_RefreshEmailStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Email_RefreshEmailStatusRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qAccountCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReportType As String
        
        ''' <summary>
        ''' StartDate is at Order 2 here, whereas Email_GetLogRequest sends it at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public StartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public EndDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor takes the strings before the dates, matching this class's Order values.
        ''' A call written for the Email_GetLogRequest constructor will not compile against it,
        ''' because its first parameter here is a String rather than a Date.
        ''' </summary>
        Public Sub New(ByVal qAccountCode As String, ByVal ReportType As String, ByVal StartDate As Date, ByVal EndDate As Date)
            MyBase.New
            Me.qAccountCode = qAccountCode
            Me.ReportType = ReportType
            Me.StartDate = StartDate
            Me.EndDate = EndDate
        End Sub
    End Class
    
End Namespace
