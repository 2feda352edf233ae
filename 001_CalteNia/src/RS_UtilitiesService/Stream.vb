Option Strict On
Option Explicit On


Namespace RS_UtilitiesService
    
    ''' <summary>
    ''' The service's System.IO.Stream as its schema shows it (RemoteFileInfo.FileByteStream);
    ''' MarshalByRefObject in Reference.Email.vb names it as its derived type.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/System.IO")>  _
    Public MustInherit Class Stream
        Inherits MarshalByRefObject
    End Class
End Namespace
