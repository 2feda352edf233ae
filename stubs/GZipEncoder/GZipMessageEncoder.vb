' Stand-in for Microsoft.ServiceModel.Samples.GZipMessageEncodingBindingElement (the gzip message
' encoder that URServices puts into its CustomBinding). Written from its caller: it wraps the inner
' encoder, gzips the bytes the inner encoder writes and unzips them before the inner encoder reads.
' The content type stays the inner encoder's. Client and service side use the same element.
Imports System.IO
Imports System.IO.Compression
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace Microsoft.ServiceModel.Samples

    Public NotInheritable Class GZipMessageEncodingBindingElement
        Inherits MessageEncodingBindingElement

        Private ReadOnly _inner As MessageEncodingBindingElement

        ''' <summary>
        ''' This stub has only this constructor; the WCF sample class also has a parameterless one,
        ''' which wraps a new TextMessageEncodingBindingElement.
        ''' </summary>
        Public Sub New(ByVal innerMessageEncodingBindingElement As MessageEncodingBindingElement)
            _inner = innerMessageEncodingBindingElement
        End Sub

        Public Overrides Property MessageVersion As MessageVersion
            Get
                Return _inner.MessageVersion
            End Get
            Set(value As MessageVersion)
                _inner.MessageVersion = value
            End Set
        End Property

        Public Overrides Function CreateMessageEncoderFactory() As MessageEncoderFactory
            Return New GZipMessageEncoderFactory(_inner.CreateMessageEncoderFactory())
        End Function

        Public Overrides Function Clone() As BindingElement
            Return New GZipMessageEncodingBindingElement(CType(_inner.Clone(), MessageEncodingBindingElement))
        End Function

        Public Overrides Function GetProperty(Of T As Class)(ByVal context As BindingContext) As T
            If GetType(T) Is GetType(Xml.XmlDictionaryReaderQuotas) Then Return _inner.GetProperty(Of T)(context)
            Return MyBase.GetProperty(Of T)(context)
        End Function

        Public Overrides Function BuildChannelFactory(Of TChannel)(ByVal context As BindingContext) As IChannelFactory(Of TChannel)
            context.BindingParameters.Add(Me)
            Return context.BuildInnerChannelFactory(Of TChannel)()
        End Function

        Public Overrides Function BuildChannelListener(Of TChannel As {Class, IChannel})(ByVal context As BindingContext) As IChannelListener(Of TChannel)
            context.BindingParameters.Add(Me)
            Return context.BuildInnerChannelListener(Of TChannel)()
        End Function

        Public Overrides Function CanBuildChannelFactory(Of TChannel)(ByVal context As BindingContext) As Boolean
            context.BindingParameters.Add(Me)
            Return context.CanBuildInnerChannelFactory(Of TChannel)()
        End Function

        Public Overrides Function CanBuildChannelListener(Of TChannel As {Class, IChannel})(ByVal context As BindingContext) As Boolean
            context.BindingParameters.Add(Me)
            Return context.CanBuildInnerChannelListener(Of TChannel)()
        End Function
    End Class

    Friend Class GZipMessageEncoderFactory
        Inherits MessageEncoderFactory

        Private ReadOnly _encoder As MessageEncoder

        Public Sub New(ByVal innerFactory As MessageEncoderFactory)
            _encoder = New GZipMessageEncoder(innerFactory.Encoder)
        End Sub

        Public Overrides ReadOnly Property Encoder As MessageEncoder
            Get
                Return _encoder
            End Get
        End Property

        Public Overrides ReadOnly Property MessageVersion As MessageVersion
            Get
                Return _encoder.MessageVersion
            End Get
        End Property
    End Class

    Friend Class GZipMessageEncoder
        Inherits MessageEncoder

        Private ReadOnly _inner As MessageEncoder

        Public Sub New(ByVal inner As MessageEncoder)
            _inner = inner
        End Sub

        ''' <summary>
        ''' Both this property and MediaType pass through whatever the inner encoder reports, unlike
        ''' the WCF sample class, which reports "application/x-gzip" for both properties.
        ''' </summary>
        Public Overrides ReadOnly Property ContentType As String
            Get
                Return _inner.ContentType
            End Get
        End Property

        Public Overrides ReadOnly Property MediaType As String
            Get
                Return _inner.MediaType
            End Get
        End Property

        Public Overrides ReadOnly Property MessageVersion As MessageVersion
            Get
                Return _inner.MessageVersion
            End Get
        End Property

        Public Overrides Function IsContentTypeSupported(ByVal contentType As String) As Boolean
            Return _inner.IsContentTypeSupported(contentType)
        End Function

        Public Overrides Function ReadMessage(ByVal buffer As ArraySegment(Of Byte), ByVal bufferManager As BufferManager, ByVal contentType As String) As Message
            ' Unzipped whole, then read through the inner encoder's stream form (Mono's binary
            ' encoder has no buffered ReadMessage).
            Dim plain As New MemoryStream()
            Using src As New MemoryStream(buffer.Array, buffer.Offset, buffer.Count), gz As New GZipStream(src, CompressionMode.Decompress)
                gz.CopyTo(plain)
            End Using
            bufferManager.ReturnBuffer(buffer.Array)
            plain.Position = 0
            Return _inner.ReadMessage(plain, Integer.MaxValue, contentType)
        End Function

        Public Overrides Function ReadMessage(ByVal stream As Stream, ByVal maxSizeOfHeaders As Integer, ByVal contentType As String) As Message
            Return _inner.ReadMessage(New GZipStream(stream, CompressionMode.Decompress, True), maxSizeOfHeaders, contentType)
        End Function

        Public Overrides Function WriteMessage(ByVal message As Message, ByVal maxMessageSize As Integer, ByVal bufferManager As BufferManager, ByVal messageOffset As Integer) As ArraySegment(Of Byte)
            ' Written through the inner encoder's stream form (Mono's binary encoder has no
            ' buffered WriteMessage).
            Dim zipped As Byte()
            Using dst As New MemoryStream()
                WriteMessage(message, dst)
                zipped = dst.ToArray()
            End Using
            Dim pooled As Byte() = bufferManager.TakeBuffer(messageOffset + zipped.Length)
            Array.Copy(zipped, 0, pooled, messageOffset, zipped.Length)
            Return New ArraySegment(Of Byte)(pooled, messageOffset, zipped.Length)
        End Function

        Public Overrides Sub WriteMessage(ByVal message As Message, ByVal stream As Stream)
            Using gz As New GZipStream(stream, CompressionMode.Compress, True)
                _inner.WriteMessage(message, gz)
            End Using
            stream.Flush()
        End Sub
    End Class

End Namespace
