' Defines the message and data types that a WCF client uses to talk to a general service. Each
' request class is a wrapped message contract: its public fields become child elements of the
' named wrapper element, in the sequence their Order values give. ClientEmailContent carries the
' fields of one client email and holds an array of ClientEmailParameter key/value pairs. Both data
' classes keep their values in private backing fields and raise PropertyChanged from every
' property setter, so bound UI or other listeners see each assignment.
Option Strict On
Option Explicit On


Namespace RS_GeneralService
    
    ''' <summary>
    ''' Wrapped request message, so every body member below is serialized inside a single
    ''' GetUnitOrderChargesDetails element. The attributes hide the type from ordinary editor
    ''' browsing and make the debugger step over its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitOrderChargesDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUnitOrderChargesDetailsRequest
        
        ''' <summary>
        ''' With XmlSerializer, IsNullable True writes a Nothing string as an element marked nil
        ''' rather than leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        ''' <summary>
        ''' Double is a value type, so this member is always sent, as 0 when unset; the same holds
        ''' for the other Double, Boolean and Date members.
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
        ''' This rate is sent together with v_bOvr, and it is sent even when that flag is False,
        ''' because a Double always serializes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_dOvrUpfrontRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public v_bOvr As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public v_dtValueDate As Date
        
        ''' <summary>
        ''' Needed so a serializer can build an empty message. Strings start as Nothing, numbers as
        ''' 0 and the Boolean as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets nine of the ten body members in Order sequence. v_dtValueDate keeps the default
        ''' Date value (midnight, 1 January of year 1) unless the caller assigns it after
        ''' construction.
        ''' </summary>
        Public Sub New(ByVal v_sFund As String, ByVal v_sAgent As String, ByVal v_dGrossProceed As Double, ByVal v_sPlanCode As String, ByVal v_sCampaign As String, ByVal v_sAccountCode As String, ByVal v_sTranType As String, ByVal v_dOvrUpfrontRate As Double, ByVal v_bOvr As Boolean)
            MyBase.New
            ' Me. is required because each parameter has the same name as the field it fills, and
            ' the parameter shadows the field.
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
    
    ''' <summary>
    ''' Wrapped request for RoleReportPermission_GetByUser, which sends two string elements in the
    ''' order UserId then ReportType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RoleReportPermission_GetByUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RoleReportPermission_GetByUserRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReportType As String
        
        ''' <summary>
        ''' Leaves both strings as Nothing, and with IsNullable True they are sent as nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UserId As String, ByVal ReportType As String)
            MyBase.New
            Me.UserId = UserId
            Me.ReportType = ReportType
        End Sub
    End Class
    
    ''' <summary>
    ''' XML-serializable data type in the URServer data contract namespace. Serializable also lets
    ''' it pass through binary and remoting serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
    Public Class ClientEmailContent
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The backing fields hold the state; only the properties carry the serialization
        ''' attributes, so the XML element names match the property names.
        ''' </summary>
        Private attachmentPasswordField As String
        
        Private clientCodeField As String
        
        Private emailAddressField As String
        
        Private emailBodyField As String
        
        Private emailCcField As String
        
        Private emailSubjectField As String
        
        ''' <summary>
        ''' May be Nothing or empty. Nothing is written as a nil array element, and an empty array
        ''' becomes an element with no children.
        ''' </summary>
        Private reportParamsField() As ClientEmailParameter
        
        Private userIdField As String
        
        ''' <summary>
        ''' The Order values 0 to 7 fix the element sequence. Because the names run alphabetically,
        ''' the order matches the sequence the data contract namespace expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property attachmentPassword() As String
            Get
                Return Me.attachmentPasswordField
            End Get
            Set
                Me.attachmentPasswordField = value
                ' The event is raised after the field changes, and it is raised even when the new
                ' value equals the old one. Every setter in both data classes follows this
                ' pattern.
                Me.RaisePropertyChanged("attachmentPassword")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Each ClientEmailParameter in the array is serialized as a child element inside this one
        ''' array element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=6)>  _
        Public Property reportParams() As ClientEmailParameter()
            Get
                Return Me.reportParamsField
            End Get
            Set
                ' The event fires only when the whole array reference is replaced. Changing an
                ' element inside the array, or a pair's key or value, does not raise it on this
                ' object.
                Me.reportParamsField = value
                Me.RaisePropertyChanged("reportParams")
            End Set
        End Property
        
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
        ''' Listeners receive the name of the changed property as a string that matches the property
        ''' name exactly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters are fine to call before
        ''' anything subscribes. Being Protected, it lets a subclass raise the event for the same
        ''' property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/URServer")>  _
    Public Class ClientEmailParameter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keyField As String
        
        Private valueField As String
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value names the setter's implicit parameter, not the
                ' property, so the assignment stores the incoming string and does not call the
                ' property again.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as in ClientEmailContent. Handlers get this pair as sender, not the
        ''' ClientEmailContent that holds it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
