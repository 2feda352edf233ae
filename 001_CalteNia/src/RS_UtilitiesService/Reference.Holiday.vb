' Defines the request messages a client sends to the holiday and utility service operations, one
' class per operation. Each class is a wrapped message contract: its public fields become child
' elements of one wrapper element named after the operation, written in ascending Order. Callers
' either fill the fields through the parameterized constructor or set them after using the empty
' one, then hand the object to the service call. The classes hold no shared state and impose no
' call order; each message stands alone.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_UtilitiesService
    
    ''' <summary>
    ''' Request for one common holiday, keyed by country and a single date. Because IsWrapped is
    ''' true, both fields travel inside one GetSingleCommonHoliday element rather than as separate
    ''' body parts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSingleCommonHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSingleCommonHolidayRequest
        
        ''' <summary>
        ''' IsNullable makes a Nothing country ID go out as an element marked nil instead of being
        ''' left out, so the service still finds an element at position 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CountryID As String
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing, so this element is always sent; if it was
        ''' never assigned, it carries the default Date value rather than being absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_Date As Date
        
        ''' <summary>
        ''' Leaves every field at its default, so both strings stay Nothing and would be sent as nil
        ''' elements unless they are set afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order mirrors the body Order values, so callers pass arguments in the same
        ''' sequence the service reads them.
        ''' </summary>
        Public Sub New(ByVal v_CountryID As String, ByVal v_Date As Date)
            MyBase.New
            Me.v_CountryID = v_CountryID
            Me.v_Date = v_Date
        End Sub
    End Class
    
    ''' <summary>
    ''' Request to add a common holiday: country at position 0, holiday date at 1, description at 2.
    ''' It carries no state ID, unlike the public-holiday add below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCommonHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCommonHolidayRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CountryID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_HolidayDate As Date
        
        ''' <summary>
        ''' Also nullable, so an omitted description reaches the service as an explicit nil element
        ''' at position 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Description As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_CountryID As String, ByVal v_HolidayDate As Date, ByVal v_Description As String)
            MyBase.New
            Me.v_CountryID = v_CountryID
            Me.v_HolidayDate = v_HolidayDate
            Me.v_Description = v_Description
        End Sub
    End Class
    
    ''' <summary>
    ''' Request to remove a common holiday. It holds the same country and date key as the add
    ''' message but no description, so a delete is matched on country and date alone.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCommonHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteCommonHolidayRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CountryID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_HolidayDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_CountryID As String, ByVal v_HolidayDate As Date)
            MyBase.New
            Me.v_CountryID = v_CountryID
            Me.v_HolidayDate = v_HolidayDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the holidays of a country, state and year. It is the only message here with an
    ''' Integer body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetHolidayRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CountryID As String
        
        ''' <summary>
        ''' Sent as nil when Nothing, so the service can tell an unspecified state from an empty
        ''' string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_StateID As String
        
        ''' <summary>
        ''' Integer defaults to 0, so a request built with the empty constructor and never given a
        ''' year asks for year 0 rather than omitting the year.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_Year As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_CountryID As String, ByVal v_StateID As String, ByVal v_Year As Integer)
            MyBase.New
            Me.v_CountryID = v_CountryID
            Me.v_StateID = v_StateID
            Me.v_Year = v_Year
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-date lookup like GetSingleCommonHolidayRequest, but with a state ID inserted at
    ''' position 1, which moves the date to position 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSingleHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSingleHolidayRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CountryID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_StateID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_Date As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_CountryID As String, ByVal v_StateID As String, ByVal v_Date As Date)
            MyBase.New
            Me.v_CountryID = v_CountryID
            Me.v_StateID = v_StateID
            Me.v_Date = v_Date
        End Sub
    End Class
    
    ''' <summary>
    ''' Public-holiday add with four members: country, state, date, description. Inserting the state
    ''' at position 1 shifts the date and description one place later than in
    ''' AddCommonHolidayRequest, so the two contracts are not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddPublicHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddPublicHolidayRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CountryID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_StateID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_HolidayDate As Date
        
        ''' <summary>
        ''' The highest Order in this message; the description is read after the date. Nothing here
        ''' becomes a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Description As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order follows positions 0 to 3. Swapping the two string parameters would still
        ''' compile but would send the state as the country.
        ''' </summary>
        Public Sub New(ByVal v_CountryID As String, ByVal v_StateID As String, ByVal v_HolidayDate As Date, ByVal v_Description As String)
            MyBase.New
            Me.v_CountryID = v_CountryID
            Me.v_StateID = v_StateID
            Me.v_HolidayDate = v_HolidayDate
            Me.v_Description = v_Description
        End Sub
    End Class
    
    ''' <summary>
    ''' Deletes a public holiday by country, state and date, matching the first three members of
    ''' AddPublicHolidayRequest without the description.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeletePublicHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeletePublicHolidayRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CountryID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_StateID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_HolidayDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_CountryID As String, ByVal v_StateID As String, ByVal v_HolidayDate As Date)
            MyBase.New
            Me.v_CountryID = v_CountryID
            Me.v_StateID = v_StateID
            Me.v_HolidayDate = v_HolidayDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Generic bulk-insert request that pairs a table name with a DataTable. Unlike the other
    ''' messages, it is not tied to holiday fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertByDataTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InsertByDataTableRequest
        
        ''' <summary>
        ''' Sent first, so the service knows the target table name before it reads the table data.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public TableName As String
        
        ''' <summary>
        ''' DataTable implements IXmlSerializable, so it writes its own schema and rows inside this
        ''' element. A Nothing table is sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public data As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's DataTable reference as is. Changes the caller makes to that table
        ''' before the message is sent will show up in what is serialized.
        ''' </summary>
        Public Sub New(ByVal TableName As String, ByVal data As System.Data.DataTable)
            MyBase.New
            Me.TableName = TableName
            Me.data = data
        End Sub
    End Class
    
    ''' <summary>
    ''' Lookup request for a default bank account number. It carries two nullable strings, an
    ''' account code and a type, and no date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDefBankAccNo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDefBankAccNoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccountCode As String
        
        ''' <summary>
        ''' Position 1, after the account code; a Nothing value is sent as nil, not dropped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are strings, so swapping them compiles silently; the order must be
        ''' account code, then type, to match Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal v_sAccountCode As String, ByVal v_sType As String)
            MyBase.New
            Me.v_sAccountCode = v_sAccountCode
            Me.v_sType = v_sType
        End Sub
    End Class
    
End Namespace
