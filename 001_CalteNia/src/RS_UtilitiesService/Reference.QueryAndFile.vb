' Declares the wrapped message contracts for calls to a utilities service: query requests
' (GetDesc, RunSQL), a RunSQL response, a company-setting response, a running-number request, a
' process-sequence update, a file transfer, a file download, a week-day calculation and a
' transaction-code lookup. Each class's public fields become child elements of one wrapper element
' in the tempuri.org namespace, written in the sequence set by their Order values. Every class
' pairs a parameterless constructor, which leaves fields at their defaults for the serializer to
' fill, with one that copies each argument into the field of the same name. The file class alone
' keeps its payload in a stream and exposes it to serialization as a byte array.
Option Strict On
Option Explicit On


Namespace RS_UtilitiesService
    
    ''' <summary>
    ''' GetDescRequest sends five strings inside a GetDesc element. With IsNullable set,
    ''' XmlSerializer writes a field left as Nothing as an element marked xsi:nil rather than
    ''' leaving it out, so the service always receives all five elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDesc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDescRequest
        
        ''' <summary>
        ''' Order fixes where this element sits in the body. The service reads the elements in this
        ''' sequence, so renumbering or reordering these fields changes the message it expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Field As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Table As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_PKey As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_KeyRecord As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ExtraCondition As String
        
        ''' <summary>
        ''' Used when a message is read back. All five fields stay Nothing until the serializer
        ''' assigns them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the fields' names, so the Me. qualifier is what tells each field
        ''' apart from its argument.
        ''' </summary>
        Public Sub New(ByVal v_Field As String, ByVal v_Table As String, ByVal v_PKey As String, ByVal v_KeyRecord As String, ByVal v_ExtraCondition As String)
            MyBase.New
            Me.v_Field = v_Field
            Me.v_Table = v_Table
            Me.v_PKey = v_PKey
            Me.v_KeyRecord = v_KeyRecord
            Me.v_ExtraCondition = v_ExtraCondition
        End Sub
    End Class
    
    ''' <summary>
    ''' RunSQLRequest carries v_sErrMsg as well as the SQL text. RunSQLResponse below has a field of
    ''' the same name, so the message text travels both ways.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunSQL", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RunSQLRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_SQL As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_SQL As String, ByVal v_sErrMsg As String)
            MyBase.New
            Me.v_SQL = v_SQL
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name here is RunSQLResponse, so this class matches the reply to the RunSQL call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunSQLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RunSQLResponse
        
        ''' <summary>
        ''' The result is a DataSet, which is serialized as XML along with its schema. It can arrive
        ''' as nil when the service returns nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RunSQLResult As System.Data.DataSet
        
        ''' <summary>
        ''' Order 1 puts this after the DataSet in the reply, matching the request's second element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RunSQLResult As System.Data.DataSet, ByVal v_sErrMsg As String)
            MyBase.New
            Me.RunSQLResult = RunSQLResult
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds a single string result at order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCompanySettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCompanySettingResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCompanySettingResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCompanySettingResult As String)
            MyBase.New
            Me.GetCompanySettingResult = GetCompanySettingResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper element is "FendarenRunningNo". ModCode and v_sTrnCode must keep orders 0 and 1
    ''' to match it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FendarenRunningNo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class FendarenRunningNoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ModCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ModCode As String, ByVal v_sTrnCode As String)
            MyBase.New
            Me.ModCode = ModCode
            Me.v_sTrnCode = v_sTrnCode
        End Sub
    End Class
    
    ''' <summary>
    ''' The DataTable travels as XML alongside the ID string. A table left as Nothing is sent as a
    ''' nil element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateProcessSequenceCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateProcessSequenceCalsavoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProcessTypeID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_sProcessTypeID As String)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_sProcessTypeID = v_sProcessTypeID
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name differs from its wrapper name, RemoteFileInfo. Renaming the class leaves the
    ''' wire format unchanged, but changing WrapperName does not.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoteFileInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoteFileInfo1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FileOption As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserId As String
        
        ''' <summary>
        ''' This field has no MessageBodyMember attribute, so it is never serialized itself. Its
        ''' content reaches the message only through FileByteArray.
        ''' </summary>
        Public FileByteStream As System.IO.Stream
        
        ''' <summary>
        ''' The stream's bytes, after the three values above: Mono's XmlSerializer can write neither a
        ''' Stream member nor these headers, so all four travel in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Property FileByteArray As Byte()
            Get
                ' With no stream, the getter returns Nothing. Otherwise it copies from the
                ' stream's current position to its end. For example, a 10-byte stream whose first
                ' 4 bytes were already read yields 6 bytes. Reading the property twice without
                ' resetting Position gives an empty array the second time.
                If FileByteStream Is Nothing Then Return Nothing
                Dim ms As New System.IO.MemoryStream()
                FileByteStream.CopyTo(ms)
                Return ms.ToArray()
            End Get
            Set
                ' The new MemoryStream starts at position 0, so the next get returns the whole
                ' array. A Nothing value becomes a zero-length array. After such a set, the getter
                ' returns an empty array rather than Nothing, because the stream is no longer
                ' Nothing.
                FileByteStream = New System.IO.MemoryStream(If(value, New Byte() {}))
            End Set
        End Property
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The stream is kept as passed in, not copied. Its position at serialization time decides
        ''' how many bytes FileByteArray yields.
        ''' </summary>
        Public Sub New(ByVal FileName As String, ByVal FileOption As String, ByVal UserId As String, ByVal FileByteStream As System.IO.Stream)
            MyBase.New
            Me.FileName = FileName
            Me.FileOption = FileOption
            Me.UserId = UserId
            Me.FileByteStream = FileByteStream
        End Sub
    End Class
    
    ''' <summary>
    ''' DownloadFileRequest sends two strings in a DownloadFile element. The second element name is
    ''' the lowercase fileName, and it must stay that way to match the service.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DownloadFileRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DownloadType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public fileName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DownloadType As String, ByVal fileName As String)
            MyBase.New
            Me.DownloadType = DownloadType
            Me.fileName = fileName
        End Sub
    End Class
    
    ''' <summary>
    ''' GetWeekDayRequest mixes value-type and string fields. Only the string has IsNullable,
    ''' because a Date or Integer field can never be Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWeekDay", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWeekDayRequest
        
        ''' <summary>
        ''' A Date element is always written. A request built with the parameterless constructor
        ''' sends Date's default value, midnight on 1 January of year 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtDate As Date
        
        ''' <summary>
        ''' An Integer is always written as well, and it is 0 unless it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iInterval As Integer
        
        ''' <summary>
        ''' Despite its prefix, this is a String, so any text, or nil, reaches the service unchecked
        ''' here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_bIncludeHoliday As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtDate As Date, ByVal v_iInterval As Integer, ByVal v_bIncludeHoliday As String)
            MyBase.New
            Me.v_dtDate = v_dtDate
            Me.v_iInterval = v_iInterval
            Me.v_bIncludeHoliday = v_bIncludeHoliday
        End Sub
    End Class
    
    ''' <summary>
    ''' GetEPFTrnCodeRequest sends a code string and an integer flag inside a GetEPFTrnCode element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEPFTrnCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetEPFTrnCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        ''' <summary>
        ''' Without IsNullable, the flag is always present in the message. The parameterless
        ''' constructor leaves it at 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iReversalFlag As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are copied in field order, which matches the element sequence 0 then 1.
        ''' </summary>
        Public Sub New(ByVal v_sTrnCode As String, ByVal v_iReversalFlag As Integer)
            MyBase.New
            Me.v_sTrnCode = v_sTrnCode
            Me.v_iReversalFlag = v_iReversalFlag
        End Sub
    End Class
End Namespace
