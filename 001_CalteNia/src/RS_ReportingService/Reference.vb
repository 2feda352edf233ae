' Defines two versions of the same fault shape, each holding a message text and a stack trace
' text, for the two .NET serializers. ServiceFault is shaped for XmlSerializer, with nullable
' elements in a fixed order. ServiceFault1 is a data contract that declares the wire name
' ServiceFault in the same namespace, so both classes describe one fault type. Both raise
' PropertyChanged from their setters. ServiceFault raises it on every assignment, while
' ServiceFault1 raises it only when the new value is a different reference.
Option Strict On
Option Explicit On


Namespace RS_ReportingService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private messageTextField As String
        
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' IsNullable writes Nothing as an explicit nil element instead of leaving the element out.
        ''' Order 0 and 1 fix MessageText before StackTraceText in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                ' The event is raised even when the assigned value equals the current one.
                Me.messageTextField = value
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' In VB, RaiseEvent with no handlers attached does nothing, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name carries a suffix, but the declared contract Name maps it to the same wire
    ''' type as ServiceFault; the suffix only avoids a clash inside this namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/URServer"),  _
     System.SerializableAttribute()>  _
    Public Class ServiceFault1
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements the contract does not declare, so they survive a
        ''' deserialize-then-serialize round trip. NonSerialized keeps this field out of binary
        ''' serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary data written without this field still deserialize, leaving it
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StackTraceTextField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MessageText() As String
            Get
                Return Me.MessageTextField
            End Get
            Set
                ' The comparison is by reference, not content. Assigning a different string
                ' instance with the same characters still raises the event, while assigning the
                ' same instance, or Nothing when already Nothing, raises nothing.
                If (Object.ReferenceEquals(Me.MessageTextField, value) <> true) Then
                    Me.MessageTextField = value
                    Me.RaisePropertyChanged("MessageText")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StackTraceText() As String
            Get
                Return Me.StackTraceTextField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StackTraceTextField, value) <> true) Then
                    Me.StackTraceTextField = value
                    Me.RaisePropertyChanged("StackTraceText")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
