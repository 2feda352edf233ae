' Defines the message shapes a client uses to call a remote service for email and reference-data
' operations: populating an email body, sending mail with attachments, looking up an active
' campaign code, fetching data by attribute, reading the email log and refreshing email status.
' Each request class is a wrapped message contract whose wrapper element carries the operation
' name, and its public fields become child elements in the sequence set by their Order values.
' FileUploadContent is the only nested data type. It travels inside SendMailWithAttachmentsRequest
' as an array of extra attachments and is serialized with the XML serializer under its own type
' namespace. None of the classes hold shared state or require a call order; callers fill the
' fields, either directly or through the full constructor, and hand the object to the channel.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace RS_GeneralService
    
    ''' <summary>
    ''' One extra attachment, pairing raw bytes with a file name. It raises PropertyChanged on every
    ''' set so that bound UI or observers can react, and its XmlType namespace must match the item
    ''' namespace declared on additionalAttachments or the items will not be recognized on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
    Public Class FileUploadContent
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for fileByte. The array reference is stored as given, so later changes to
        ''' the caller's array show through here.
        ''' </summary>
        Private fileByteField() As Byte
        
        Private fileNameField As String
        
        ''' <summary>
        ''' Fires from both setters through RaisePropertyChanged, even when the new value equals the
        ''' old one, because neither setter compares values.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=0)>  _
        Public Property fileByte() As Byte()
            Get
                ' Returns the stored reference directly, so a caller can change the bytes in place
                ' without raising PropertyChanged.
                Return Me.fileByteField
            End Get
            Set
                Me.fileByteField = value
                ' The string passed must match the property name exactly, since listeners usually
                ' look properties up by this text; renaming the property without updating it would
                ' silently break notifications.
                Me.RaisePropertyChanged("fileByte")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property fileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                ' A null name is accepted, and because IsNullable is true it is written as a nil
                ' element rather than left out.
                Me.fileNameField = value
                Me.RaisePropertyChanged("fileName")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected so that a derived type can raise notifications for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setting a property on an
            ' unobserved instance costs only the allocation of the event arguments.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="PopulateEmailBody", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PopulateEmailBodyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public emailTemplateName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public emailBody As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public emailFooter As String
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor lets the serializer build an empty instance and then
            ' fill its fields; all strings start as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal emailTemplateName As String, ByVal emailBody As String, ByVal emailFooter As String)
            ' Arguments are copied in the same sequence as the body members' Order values, which
            ' fixes the element order on the wire.
            MyBase.New
            Me.emailTemplateName = emailTemplateName
            Me.emailBody = emailBody
            Me.emailFooter = emailFooter
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailWithAttachments", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMailWithAttachmentsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Host As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Username As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Password As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MailFrom As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public Port As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MailTo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MailCc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Subject As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public body As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public ov_sAttachmentFiles() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AttachmentFileName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
        Public additionalAttachments() As CalteNia.RS_GeneralService.FileUploadContent
        
        '''<remarks/>
        Public Sub New()
            ' Leaves Port at 0 and every reference field at Nothing, which is what the message
            ' carries if the caller sets nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal MailCc As String, ByVal Subject As String, ByVal body As String, ByVal ov_sAttachmentFiles() As Byte, ByVal AttachmentFileName As String, ByVal additionalAttachments() As CalteNia.RS_GeneralService.FileUploadContent)
            ' Twelve positional parameters, several of them adjacent strings such as MailFrom,
            ' MailTo and MailCc. Swapping two of them still compiles, so check call sites by
            ' position.
            MyBase.New
            Me.Host = Host
            Me.Username = Username
            Me.Password = Password
            Me.MailFrom = MailFrom
            ' Port is an Integer with no nullable marker, so it is always sent; an unset port goes
            ' out as 0 rather than being left out.
            Me.Port = Port
            Me.MailTo = MailTo
            Me.MailCc = MailCc
            Me.Subject = Subject
            Me.body = body
            ' ov_sAttachmentFiles goes out as base64Binary, and AttachmentFileName belongs to it.
            ' Further files go through additionalAttachments instead.
            Me.ov_sAttachmentFiles = ov_sAttachmentFiles
            Me.AttachmentFileName = AttachmentFileName
            ' The array reference is kept, not copied. With IsNullable set on the XmlArray,
            ' Nothing is sent as a nil element, while an empty array produces an element with no
            ' items.
            Me.additionalAttachments = additionalAttachments
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetActiveCampaignCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetActiveCampaignCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPlanCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccountCode As String
        
        '''<remarks/>
        Public Sub New()
            ' v_dtTradeDate is a Date value and cannot be Nothing; unless set, it is sent as
            ' Date's default value.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sPlanCode As String, ByVal v_sAgentCode As String, ByVal v_sAccountCode As String)
            MyBase.New
            ' Trade date comes first, followed by four code strings in the order fund, plan,
            ' agent, account; the strings are not validated here.
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sPlanCode = v_sPlanCode
            Me.v_sAgentCode = v_sAgentCode
            Me.v_sAccountCode = v_sAccountCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByAttriCodeByAttri", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDataByAttriCodeByAttriRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAttributeCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAttribute As String
        
        '''<remarks/>
        Public Sub New()
            ' Both fields are strings that start as Nothing and are sent as nil elements if left
            ' unset.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal v_sAttributeCode As String, ByVal v_sAttribute As String)
            ' The attribute code is the first argument and the attribute the second; both are
            ' strings, so reversing them still compiles.
            MyBase.New
            Me.v_sAttributeCode = v_sAttributeCode
            Me.v_sAttribute = v_sAttribute
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="Email_GetLog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Email_GetLogRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public StartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public EndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qAccountCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReportType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Status As String
        
        '''<remarks/>
        Public Sub New()
            ' StartDate and EndDate are value types and are always sent; nothing here checks that
            ' StartDate is no later than EndDate.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal StartDate As Date, ByVal EndDate As Date, ByVal qAccountCode As String, ByVal ReportType As String, ByVal Status As String)
            ' The parameter order is dates first, then account code, report type and status. This
            ' differs from Email_RefreshEmailStatusRequest, whose constructor puts the account
            ' code first.
            MyBase.New
            Me.StartDate = StartDate
            Me.EndDate = EndDate
            Me.qAccountCode = qAccountCode
            Me.ReportType = ReportType
            Me.Status = Status
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="Email_RefreshEmailStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Email_RefreshEmailStatusRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qAccountCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReportType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public StartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public EndDate As Date
        
        '''<remarks/>
        Public Sub New()
            ' Same fields as Email_GetLogRequest minus Status, but declared with the two strings
            ' ahead of the dates, and the Order values follow that sequence.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal qAccountCode As String, ByVal ReportType As String, ByVal StartDate As Date, ByVal EndDate As Date)
            ' Account code and report type come first, then the two dates. Mixing this up with
            ' Email_GetLogRequest's constructor would fail to compile for the dates, but the two
            ' strings could still be swapped unnoticed.
            MyBase.New
            Me.qAccountCode = qAccountCode
            Me.ReportType = ReportType
            ' Both dates are copied as values, so later changes to the caller's variables do not
            ' affect the request.
            Me.StartDate = StartDate
            Me.EndDate = EndDate
        End Sub
    End Class
End Namespace
