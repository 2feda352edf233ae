' Defines the request messages for four service operations (GetLookUpData, GetALLColDT,
' DeleteTableRow and GetWorkDay), each as a class of public fields. Each class gathers its fields
' into one XML body element named after its operation. The caller fills a class through its full
' constructor, or sets the fields after using the empty one. The class is then handed to the
' channel, which serializes the fields in their Order sequence. No state is shared between the
' classes, and no method does more than copy arguments into fields.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_UtilitiesService
    
    ''' <summary>
    ''' IsWrapped:=true places all six body members inside a single GetLookUpData element in the
    ''' tempuri.org namespace, and that wrapper name is what selects the operation.
    ''' DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLookUpData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLookUpDataRequest
        
        ''' <summary>
        ''' The Order values 0 to 5 fix the element sequence in the body. Adding a member in the
        ''' middle means renumbering the members after it. Under the XmlSerializer, IsNullable:=true
        ''' writes a Nothing string as an element marked nil instead of leaving it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sColumnsList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKey As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCriteria As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFilterBy As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderBy As String
        
        ''' <summary>
        ''' Leaves every string field Nothing. A serializer can also use it to create an instance
        ''' before filling the fields from an incoming body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the same order as the Order numbers, so positional arguments land
        ''' in elements 0 through 5. Me is required because each parameter shadows the field of the
        ''' same name.
        ''' </summary>
        Public Sub New(ByVal v_sColumnsList As String, ByVal v_sTableName As String, ByVal v_sKey As String, ByVal v_sCriteria As String, ByVal v_sFilterBy As String, ByVal v_sOrderBy As String)
            MyBase.New
            Me.v_sColumnsList = v_sColumnsList
            Me.v_sTableName = v_sTableName
            Me.v_sKey = v_sKey
            Me.v_sCriteria = v_sCriteria
            Me.v_sFilterBy = v_sFilterBy
            Me.v_sOrderBy = v_sOrderBy
        End Sub
    End Class
    
    ''' <summary>
    ''' The six fields are identical to GetLookUpDataRequest, so only the wrapper name GetALLColDT
    ''' tells the two operations apart on the wire. Swapping the classes would call the other
    ''' operation with the same data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetALLColDT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetALLColDTRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sColumnsList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKey As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCriteria As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFilterBy As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderBy As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the arguments in body order, exactly as the GetLookUpDataRequest constructor
        ''' does.
        ''' </summary>
        Public Sub New(ByVal v_sColumnsList As String, ByVal v_sTableName As String, ByVal v_sKey As String, ByVal v_sCriteria As String, ByVal v_sFilterBy As String, ByVal v_sOrderBy As String)
            MyBase.New
            Me.v_sColumnsList = v_sColumnsList
            Me.v_sTableName = v_sTableName
            Me.v_sKey = v_sKey
            Me.v_sCriteria = v_sCriteria
            Me.v_sFilterBy = v_sFilterBy
            Me.v_sOrderBy = v_sOrderBy
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps four strings in a DeleteTableRow element. Every one of them is nillable, so a Nothing
    ''' argument still produces an element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteTableRow", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteTableRowRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCol As String
        
        ''' <summary>
        ''' The element name comes from the field name, so this one goes out as v_skey with a
        ''' lowercase k, unlike v_sKey in the other requests. Renaming the field would change the
        ''' element that the receiving side reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_skey As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCriteria As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments map, in order, to elements 0 through 3.
        ''' </summary>
        Public Sub New(ByVal v_sTableName As String, ByVal v_sCol As String, ByVal v_skey As String, ByVal v_sCriteria As String)
            MyBase.New
            Me.v_sTableName = v_sTableName
            Me.v_sCol = v_sCol
            Me.v_skey = v_skey
            Me.v_sCriteria = v_sCriteria
        End Sub
    End Class
    
    ''' <summary>
    ''' Mixes value types with a single string. Only the string can be absent or nil, and the Date,
    ''' Integer and Boolean members are always written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkDay", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWorkDayRequest
        
        ''' <summary>
        ''' There is no IsNullable here, because a Date cannot hold Nothing. A value is therefore
        ''' always serialized, even one left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iInterval As Integer
        
        ''' <summary>
        ''' v_sCountry is the only member of this message that can be sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCountry As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_bIncludeWeekend As Boolean
        
        ''' <summary>
        ''' After this constructor, v_dtDate holds the minimum Date, v_iInterval holds 0,
        ''' v_bIncludeWeekend holds False and v_sCountry holds Nothing. All four are sent exactly as
        ''' they stand unless the caller sets them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the four arguments in body order. Because the value-type fields come through
        ''' unchanged, an interval of 0 or a default Date is sent as is.
        ''' </summary>
        Public Sub New(ByVal v_dtDate As Date, ByVal v_iInterval As Integer, ByVal v_sCountry As String, ByVal v_bIncludeWeekend As Boolean)
            MyBase.New
            Me.v_dtDate = v_dtDate
            Me.v_iInterval = v_iInterval
            Me.v_sCountry = v_sCountry
            Me.v_bIncludeWeekend = v_bIncludeWeekend
        End Sub
    End Class
End Namespace
