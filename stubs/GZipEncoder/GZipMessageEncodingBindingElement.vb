' Stands in for Microsoft.ServiceModel.Samples.GZipMessageEncodingBindingElement, the GZip message
' encoder that FendarenServices puts into its binding and that is published in no package. It is a
' working encoder: it wraps an inner message encoder (the binary one in FendarenServices) and
' GZip-compresses (System.IO.Compression) every message that the inner encoder writes, and
' decompresses every message before the inner encoder reads it. Client and server must both use it.

Imports System.IO
Imports System.IO.Compression
Imports System.ServiceModel.Channels
Imports System.Xml

''' <summary>
''' A message encoding element that GZip-compresses what its inner encoding element writes.
''' </summary>
Public Class GZipMessageEncodingBindingElement
    Inherits MessageEncodingBindingElement

    Private ReadOnly _innerBindingElement As MessageEncodingBindingElement

    Public Sub New(ByVal innerMessageEncodingBindingElement As MessageEncodingBindingElement)
        _innerBindingElement = innerMessageEncodingBindingElement
    End Sub

    Public Overrides Property MessageVersion As MessageVersion
        Get
            Return _innerBindingElement.MessageVersion
        End Get
        Set(ByVal value As MessageVersion)
            _innerBindingElement.MessageVersion = value
        End Set
    End Property

    Public Overrides Function CreateMessageEncoderFactory() As MessageEncoderFactory
        Return New GZipMessageEncoderFactory(_innerBindingElement.CreateMessageEncoderFactory())
    End Function

    Public Overrides Function Clone() As BindingElement
        Return New GZipMessageEncodingBindingElement(CType(_innerBindingElement.Clone(), MessageEncodingBindingElement))
    End Function

    ''' <summary>The reader quotas are the inner element's.</summary>
    Public Overrides Function GetProperty(Of T As Class)(ByVal context As BindingContext) As T
        If GetType(T) Is GetType(XmlDictionaryReaderQuotas) Then
            Return _innerBindingElement.GetProperty(Of T)(context)
        End If
        Return MyBase.GetProperty(Of T)(context)
    End Function

    ' The transport below takes its encoder from the binding parameters.
    Public Overrides Function BuildChannelFactory(Of TChannel)(ByVal context As BindingContext) As IChannelFactory(Of TChannel)
        context.BindingParameters.Add(Me)
        Return context.BuildInnerChannelFactory(Of TChannel)()
    End Function

    Public Overrides Function BuildChannelListener(Of TChannel As {Class, IChannel})(ByVal context As BindingContext) As IChannelListener(Of TChannel)
        context.BindingParameters.Add(Me)
        Return context.BuildInnerChannelListener(Of TChannel)()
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

    Private Const GZipContentType As String = "application/x-gzip"

    Private ReadOnly _inner As MessageEncoder

    Public Sub New(ByVal inner As MessageEncoder)
        _inner = inner
    End Sub

    Public Overrides ReadOnly Property ContentType As String
        Get
            Return GZipContentType
        End Get
    End Property

    Public Overrides ReadOnly Property MediaType As String
        Get
            Return GZipContentType
        End Get
    End Property

    Public Overrides ReadOnly Property MessageVersion As MessageVersion
        Get
            Return _inner.MessageVersion
        End Get
    End Property

    ''' <summary>Unzips the buffer, hands it back to the buffer manager and lets the inner encoder read the result.</summary>
    Public Overrides Function ReadMessage(ByVal buffer As ArraySegment(Of Byte), ByVal bufferManager As BufferManager, ByVal contentType As String) As Message
        Dim plain As New MemoryStream()
        Using zip As New GZipStream(New MemoryStream(buffer.Array, buffer.Offset, buffer.Count), CompressionMode.Decompress)
            zip.CopyTo(plain)
        End Using
        bufferManager.ReturnBuffer(buffer.Array)
        Dim length As Integer = CInt(plain.Length)
        Dim unzipped As Byte() = bufferManager.TakeBuffer(length)
        Array.Copy(plain.GetBuffer(), 0, unzipped, 0, length)
        Return _inner.ReadMessage(New ArraySegment(Of Byte)(unzipped, 0, length), bufferManager, _inner.ContentType)
    End Function

    Public Overrides Function ReadMessage(ByVal stream As Stream, ByVal maxSizeOfHeaders As Integer, ByVal contentType As String) As Message
        Return _inner.ReadMessage(New GZipStream(stream, CompressionMode.Decompress), maxSizeOfHeaders, _inner.ContentType)
    End Function

    ''' <summary>Lets the inner encoder write the message, zips it and returns it at messageOffset in a buffer of the buffer manager.</summary>
    Public Overrides Function WriteMessage(ByVal message As Message, ByVal maxMessageSize As Integer, ByVal bufferManager As BufferManager, ByVal messageOffset As Integer) As ArraySegment(Of Byte)
        Dim plain As ArraySegment(Of Byte) = _inner.WriteMessage(message, maxMessageSize, bufferManager, 0)
        Dim zipped As New MemoryStream()
        Using zip As New GZipStream(zipped, CompressionMode.Compress, True)
            zip.Write(plain.Array, plain.Offset, plain.Count)
        End Using
        bufferManager.ReturnBuffer(plain.Array)
        Dim length As Integer = CInt(zipped.Length)
        Dim result As Byte() = bufferManager.TakeBuffer(messageOffset + length)
        Array.Copy(zipped.GetBuffer(), 0, result, messageOffset, length)
        Return New ArraySegment(Of Byte)(result, messageOffset, length)
    End Function

    Public Overrides Sub WriteMessage(ByVal message As Message, ByVal stream As Stream)
        Using zip As New GZipStream(stream, CompressionMode.Compress, True)
            _inner.WriteMessage(message, zip)
        End Using
        stream.Flush()
    End Sub
End Class
