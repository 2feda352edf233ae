' Defines two wrapped request messages for a service client: one carries mail server settings,
' sender and recipient addresses, subject, body and attachment data for a send-mail call, and the
' other carries a trade date plus fund, plan and agent codes for an active campaign code lookup.
' Each class only holds data. Callers fill the public fields, either one at a time after the empty
' constructor or all at once through the full constructor. The serializer then writes the fields
' as child elements of a wrapper element named after the operation.
Namespace RS_ReportingService
    
    ''' <summary>
    ''' IsWrapped set to true puts the whole body inside one SendMailWithAttachments element in the
    ''' tempuri.org namespace, so changing WrapperName or WrapperNamespace changes what the service
    ''' receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailWithAttachments", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMailWithAttachmentsRequest
        
        ''' <summary>
        ''' Order fixes each element's position inside the wrapper, from 0 through 10 here, so
        ''' renumbering changes the wire format even if the names stay the same. IsNullable set to
        ''' true sends a Nothing value as an element marked nil instead of leaving it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Host As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MailFrom As String
        
        ''' <summary>
        ''' Port is an Integer and has no IsNullable setting, so it is always written. A request
        ''' built with the empty constructor sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Port As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MailTo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Subject As String
        
        ''' <summary>
        ''' No Name is set on the attribute, so the element on the wire takes the field name,
        ''' lower-case body, and renaming the field renames the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public body As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sAttachmentFiles As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sCC As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sBCC As String
        
        ''' <summary>
        ''' Leaves all string fields Nothing and Port at 0, so each string goes out as a nil element
        ''' unless it is set afterward.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. Me. is required because the
        ''' parameters shadow the fields.
        ''' </summary>
        Public Sub New(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal Subject As String, ByVal body As String, ByVal ov_sAttachmentFiles As String, ByVal ov_sCC As String, ByVal ov_sBCC As String)
            MyBase.New
            Me.Host = Host
            Me.Username = Username
            Me.Password = Password
            Me.MailFrom = MailFrom
            Me.Port = Port
            Me.MailTo = MailTo
            Me.Subject = Subject
            Me.body = body
            Me.ov_sAttachmentFiles = ov_sAttachmentFiles
            Me.ov_sCC = ov_sCC
            Me.ov_sBCC = ov_sBCC
        End Sub
    End Class

    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetActiveCampaignCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetActiveCampaignCodeRequest
        
        ''' <summary>
        ''' This Date also has no IsNullable setting and is always sent. If it is never assigned, it
        ''' carries the Date type's default, Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPlanCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the mail request: each argument goes to its like-named
        ''' field, with Me. resolving the shadowing.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sPlanCode As String, ByVal v_sAgentCode As String)
            MyBase.New
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sPlanCode = v_sPlanCode
            Me.v_sAgentCode = v_sAgentCode
        End Sub
    End Class
End Namespace
