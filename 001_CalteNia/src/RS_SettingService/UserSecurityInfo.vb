' Holds one user's security record for exchange with a service through XmlSerializer: the last
' access time, the last and next authentication times, a password, a timeout, a user identifier
' and a client IP address. Each property setter stores its value and then raises PropertyChanged,
' so bound listeners see every assignment. Each value-type element has a matching Specified flag
' that decides whether the serializer writes it, and the Order settings fix the sequence of
' elements.
Option Strict On
Option Explicit On

Imports System

Namespace RS_SettingService
    
    ''' <summary>
    ''' XmlType places the elements in the data-contract namespace the service expects, and
    ''' Serializable also allows binary or remoting copies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
     System.SerializableAttribute()>  _
    Public Class UserSecurityInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private lastAccessField As Date
        
        ''' <summary>
        ''' XmlSerializer writes LastAccess only while this flag is True, and sets it to True when
        ''' it reads that element. Assigning LastAccess alone leaves the flag False, so callers must
        ''' set both or the date is silently dropped.
        ''' </summary>
        Private lastAccessFieldSpecified As Boolean
        
        Private lastAuthenticationTimeField As Date
        
        Private lastAuthenticationTimeFieldSpecified As Boolean
        
        Private nextAuthenticationTimeField As Date
        
        Private nextAuthenticationTimeFieldSpecified As Boolean
        
        Private passwordField As String
        
        Private timeoutField As Double
        
        Private timeoutFieldSpecified As Boolean
        
        Private u_IDField As String
        
        Private clientIPAddressField As String
        
        ''' <summary>
        ''' Order values 0 to 6 fix the element sequence on the wire. Once any member uses Order,
        ''' XmlSerializer requires every serialized member to have one, so a new property needs the
        ''' next number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property LastAccess() As Date
            Get
                Return Me.lastAccessField
            End Get
            Set
                Me.lastAccessField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("LastAccess")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only controls whether the paired date
        ''' is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastAccessSpecified() As Boolean
            Get
                Return Me.lastAccessFieldSpecified
            End Get
            Set
                Me.lastAccessFieldSpecified = value
                Me.RaisePropertyChanged("LastAccessSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property LastAuthenticationTime() As Date
            Get
                Return Me.lastAuthenticationTimeField
            End Get
            Set
                Me.lastAuthenticationTimeField = value
                Me.RaisePropertyChanged("LastAuthenticationTime")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastAuthenticationTimeSpecified() As Boolean
            Get
                Return Me.lastAuthenticationTimeFieldSpecified
            End Get
            Set
                Me.lastAuthenticationTimeFieldSpecified = value
                Me.RaisePropertyChanged("LastAuthenticationTimeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property NextAuthenticationTime() As Date
            Get
                Return Me.nextAuthenticationTimeField
            End Get
            Set
                Me.nextAuthenticationTimeField = value
                Me.RaisePropertyChanged("NextAuthenticationTime")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NextAuthenticationTimeSpecified() As Boolean
            Get
                Return Me.nextAuthenticationTimeFieldSpecified
            End Get
            Set
                Me.nextAuthenticationTimeFieldSpecified = value
                Me.RaisePropertyChanged("NextAuthenticationTimeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable set, a Nothing password is written as an empty nil-marked element rather
        ''' than left out. The string properties therefore need no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property
        
        ''' <summary>
        ''' The default of 0 is sent only when TimeoutSpecified is True. Otherwise the element is
        ''' omitted and the receiver applies its own default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property Timeout() As Double
            Get
                Return Me.timeoutField
            End Get
            Set
                Me.timeoutField = value
                Me.RaisePropertyChanged("Timeout")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TimeoutSpecified() As Boolean
            Get
                Return Me.timeoutFieldSpecified
            End Get
            Set
                Me.timeoutFieldSpecified = value
                Me.RaisePropertyChanged("TimeoutSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property U_ID() As String
            Get
                Return Me.u_IDField
            End Get
            Set
                Me.u_IDField = value
                Me.RaisePropertyChanged("U_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is given, so the lower-case property name is the XML element name, and
        ''' renaming the property changes the wire format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property clientIPAddress() As String
            Get
                Return Me.clientIPAddressField
            End Get
            Set
                Me.clientIPAddressField = value
                Me.RaisePropertyChanged("clientIPAddress")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by RaisePropertyChanged with the exact property name, which bindings match
        ''' against.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when there are no handlers, so no null
            ' check is needed. Subclasses can call this method from their own setters.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
