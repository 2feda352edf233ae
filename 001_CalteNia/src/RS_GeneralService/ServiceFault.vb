Imports System.Runtime.Serialization

Namespace RS_GeneralService
    
    ''' <summary>
    ''' Fault detail type, the same shape as the other services' ServiceFault.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private messageTextField As String
        
        Private stackTraceTextField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' IsNullable makes XmlSerializer write a Nothing value as an element marked nil instead of
        ''' leaving it out. Order 0 places MessageText ahead of StackTraceText in the serialized
        ''' fault.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                ' The field is stored before the event is raised, so handlers that read the
                ' property see the new text. The event fires on every set, even when the value is
                ' unchanged.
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
        
        ''' <summary>
        ''' Both setters call this with their own property name, so a listener can tell which of the
        ''' two fields changed. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
