' Declares the request messages and data types that a client uses to exchange SOAP messages with a
' utilities service. The two request classes each describe the body of one operation: the members
' are wrapped in an element named after the operation and written in their Order sequence, so a
' caller only needs to fill the fields or use the full constructor. ClientEmailContent and
' ClientEmailParameter are XML-serialized types. Each property setter stores the new value and
' then raises PropertyChanged, so bound views stay current. ClientEmailContent carries its report
' parameters as an array of ClientEmailParameter key/value pairs.
Option Strict On
Option Explicit On


Namespace RS_UtilitiesService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitOrderChargesDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitOrderChargesDetailsRequest
        
        ''' <summary>
        ''' Order sets this element's position inside the wrapper element. IsNullable makes a
        ''' Nothing string go out as an explicit nil element rather than being left out. The same
        ''' pattern holds for every string member below.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        ''' <summary>
        ''' A Double is a value type, so it has no nullable setting and is always sent. When the
        ''' parameterless constructor is used and nothing is assigned, it goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dGrossProceed As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPlanCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCampaign As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccountCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranType As String
        
        ''' <summary>
        ''' Like v_bOvr below, this value is written to the message regardless of the other fields.
        ''' Nothing in this class makes one depend on the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_dOvrUpfrontRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public v_bOvr As Boolean
        
        ''' <summary>
        ''' Leaves the five strings as Nothing, both Doubles as 0 and v_bOvr as False. They
        ''' serialize as nil elements, zeros and false unless the caller sets them before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter has the same name as its field and shadows it. The Me. qualifier is
        ''' therefore what directs each assignment to the field and not back to the parameter.
        ''' </summary>
        Public Sub New(ByVal v_sFund As String, ByVal v_sAgent As String, ByVal v_dGrossProceed As Double, ByVal v_sPlanCode As String, ByVal v_sCampaign As String, ByVal v_sAccountCode As String, ByVal v_sTranType As String, ByVal v_dOvrUpfrontRate As Double, ByVal v_bOvr As Boolean)
            MyBase.New
            Me.v_sFund = v_sFund
            Me.v_sAgent = v_sAgent
            Me.v_dGrossProceed = v_dGrossProceed
            Me.v_sPlanCode = v_sPlanCode
            Me.v_sCampaign = v_sCampaign
            Me.v_sAccountCode = v_sAccountCode
            Me.v_sTranType = v_sTranType
            Me.v_dOvrUpfrontRate = v_dOvrUpfrontRate
            Me.v_bOvr = v_bOvr
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RoleReportPermission_GetByUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RoleReportPermission_GetByUserRequest
        
        ''' <summary>
        ''' UserId goes first (Order 0) and ReportType second (Order 1) inside the wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReportType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both arguments as given. A Nothing argument is kept and then serialized as nil.
        ''' </summary>
        Public Sub New(ByVal UserId As String, ByVal ReportType As String)
            MyBase.New
            Me.UserId = UserId
            Me.ReportType = ReportType
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
    Partial Public Class ClientEmailContent
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These backing fields are reached through the properties below, which raise
        ''' PropertyChanged. Assigning a field directly from inside the class skips the
        ''' notification.
        ''' </summary>
        Private attachmentPasswordField As String
        
        Private clientCodeField As String
        
        Private emailAddressField As String
        
        Private emailBodyField As String
        
        Private emailCcField As String
        
        Private emailSubjectField As String
        
        ''' <summary>
        ''' May be Nothing, which is written as a nil array element. An empty array is written as an
        ''' empty element.
        ''' </summary>
        Private reportParamsField() As ClientEmailParameter
        
        Private userIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property attachmentPassword() As String
            Get
                Return Me.attachmentPasswordField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read the
                ' property see the new value. The event fires on every set, even when the value
                ' has not changed.
                Me.attachmentPasswordField = value
                Me.RaisePropertyChanged("attachmentPassword")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property clientCode() As String
            Get
                Return Me.clientCodeField
            End Get
            Set
                Me.clientCodeField = value
                Me.RaisePropertyChanged("clientCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property emailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
                Me.RaisePropertyChanged("emailAddress")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property emailBody() As String
            Get
                Return Me.emailBodyField
            End Get
            Set
                Me.emailBodyField = value
                Me.RaisePropertyChanged("emailBody")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property emailCc() As String
            Get
                Return Me.emailCcField
            End Get
            Set
                Me.emailCcField = value
                Me.RaisePropertyChanged("emailCc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property emailSubject() As String
            Get
                Return Me.emailSubjectField
            End Get
            Set
                Me.emailSubjectField = value
                Me.RaisePropertyChanged("emailSubject")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property reportParams() As ClientEmailParameter()
            Get
                Return Me.reportParamsField
            End Get
            Set
                ' Only replacing the whole array raises a notification. Changing an element in
                ' place or editing a parameter inside it does not notify this object's listeners,
                ' because an array sends no change events.
                Me.reportParamsField = value
                Me.RaisePropertyChanged("reportParams")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property userId() As String
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
                Me.RaisePropertyChanged("userId")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners subscribe here. The event is raised only through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed. The name passed in must match the property name exactly. Renaming a property
            ' therefore also means updating its string, or listeners will look for the wrong
            ' property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
    Partial Public Class ClientEmailParameter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Together with valueField, this holds one named parameter.
        ''' ClientEmailContent.reportParams holds these pairs in array order.
        ''' </summary>
        Private keyField As String
        
        Private valueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
                Me.RaisePropertyChanged("key")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this Set, value means the setter's incoming argument, not the property
                ' that is also named value. The field receives the new value, not a read of the
                ' current one.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
