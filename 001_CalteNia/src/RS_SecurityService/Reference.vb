' Serializable types for a security service. The first holds a message text and a stack-trace text
' and notifies listeners when either changes. The rest are wrapped request and response messages
' for plain and domain-based authentication. Each request carries an authentication string, the
' caller's IP address and machine name, an error-message slot and a version string; the domain
' variant adds the v_UseSSO flag. Each response returns a ClassSecurityAuthenticationResult plus
' an error text. The messages share no state with one another.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_SecurityService
    
    ''' <summary>
    ''' Shaped for the XML serializer under the namespace given in XmlType, with elements written in
    ''' Order 0 then 1. Each setter stores first and then raises PropertyChanged, so handlers
    ''' already see the new value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for MessageText; assigning it directly bypasses the change notification.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Backing store for StackTraceText; direct assignment likewise raises no event.
        ''' </summary>
        Private stackTraceTextField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                Me.messageTextField = value
                ' Raised on every assignment, even when the new value equals the old one, since no
                ' comparison is made.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                Return Me.stackTraceTextField
            End Get
            Set
                Me.stackTraceTextField = value
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' With no handler attached, RaiseEvent does nothing, so the setters work without
        ''' subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived types can announce their own property changes through the same
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped message for the plain Authentication operation, with five body elements in Order 0
    ''' to 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Authentication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AuthenticationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AuthenticationString As String
        
        '''<summary>
        '''user's PC IP address
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIPAddress As String
        
        '''<summary>
        '''user's PC name
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMachineName As String
        
        '''<summary>
        '''Return Error message
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' Version text, sent last in the body after the error-message slot.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sVersion As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the first four fields only; v_sVersion stays Nothing and is sent as nil unless
        ''' assigned afterwards.
        ''' </summary>
        Public Sub New(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.AuthenticationString = AuthenticationString
            Me.v_sIPAddress = v_sIPAddress
            Me.v_sMachineName = v_sMachineName
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for Authentication: an authentication result object at Order 0, then the returned
    ''' error text at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuthenticationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AuthenticationResponse
        
        ''' <summary>
        ''' This member lacks the IsNullable setting the string members carry. A Nothing result is
        ''' therefore omitted rather than written as nil when the XML serializer formats the
        ''' message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuthenticationResult As CalteNia.RS_SecurityService.ClassSecurityAuthenticationResult
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both body members; the parameterless form leaves both as Nothing.
        ''' </summary>
        Public Sub New(ByVal AuthenticationResult As CalteNia.RS_SecurityService.ClassSecurityAuthenticationResult, ByVal r_sErrMesg As String)
            MyBase.New
            Me.AuthenticationResult = AuthenticationResult
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Domain-based variant of the authentication request. It has the same first four members, plus
    ''' the Boolean v_UseSSO at Order 4, which moves the version to Order 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuthenticationByDomain", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AuthenticationByDomainRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AuthenticationString As String
        
        '''<summary>
        '''user's PC IP address
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIPAddress As String
        
        '''<summary>
        '''user's PC name
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMachineName As String
        
        '''<summary>
        '''Return Error message
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' Being a Boolean, this is always sent, as False when never set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_UseSSO As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sVersion As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the flag but not v_sVersion, which stays Nothing unless assigned separately.
        ''' </summary>
        Public Sub New(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByVal r_sErrMesg As String, ByVal v_UseSSO As Boolean)
            MyBase.New
            Me.AuthenticationString = AuthenticationString
            Me.v_sIPAddress = v_sIPAddress
            Me.v_sMachineName = v_sMachineName
            Me.r_sErrMesg = r_sErrMesg
            Me.v_UseSSO = v_UseSSO
        End Sub
    End Class
    
    ''' <summary>
    ''' Mirrors AuthenticationResponse, but its result member has a different name, so the two
    ''' responses are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuthenticationByDomainResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AuthenticationByDomainResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuthenticationByDomainResult As CalteNia.RS_SecurityService.ClassSecurityAuthenticationResult
        
        '''<summary>
        '''Return Error message
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the result object and the error text in one call; the parameterless form leaves
        ''' both as Nothing.
        ''' </summary>
        Public Sub New(ByVal AuthenticationByDomainResult As CalteNia.RS_SecurityService.ClassSecurityAuthenticationResult, ByVal r_sErrMesg As String)
            MyBase.New
            Me.AuthenticationByDomainResult = AuthenticationByDomainResult
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
End Namespace
