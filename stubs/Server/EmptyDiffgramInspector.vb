' Part of the stand-in for the back-end WCF server (see StandInHost). Mono's DataTable reads an
' empty table's diffgram that the message gives with an end tag (<diffgr:diffgram ...></diffgr:diffgram>)
' past its end, so the parameter after an empty table came to the handler as Nothing. Each request
' passes here, and such a diffgram is given as an empty element.
Imports System.IO
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Text.RegularExpressions
Imports System.Xml

Friend NotInheritable Class EmptyDiffgramInspector
    Implements IEndpointBehavior, IDispatchMessageInspector

    Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
        endpointDispatcher.DispatchRuntime.MessageInspectors.Add(Me)
    End Sub

    Public Function AfterReceiveRequest(ByRef request As Message, ByVal channel As IClientChannel, ByVal instanceContext As InstanceContext) As Object Implements IDispatchMessageInspector.AfterReceiveRequest
        request = WithEmptyDiffgrams(request)
        Return Nothing
    End Function

    Public Sub BeforeSendReply(ByRef reply As Message, ByVal correlationState As Object) Implements IDispatchMessageInspector.BeforeSendReply
    End Sub

    Private Shared Function WithEmptyDiffgrams(ByVal Original As Message) As Message
        If Original.IsEmpty Then Return Original
        Dim Buffer As MessageBuffer = Original.CreateBufferedCopy(Integer.MaxValue)
        Dim Reader As XmlDictionaryReader = Buffer.CreateMessage().GetReaderAtBodyContents()
        Reader.MoveToContent()
        Dim Body As String = Reader.ReadOuterXml()
        Dim Fixed As String = Regex.Replace(Body, "<(\w+:diffgram)([^>]*)></\1>", "<$1$2 />")
        If Fixed = Body Then Return Buffer.CreateMessage()
        Dim Copy As Message = Message.CreateMessage(Original.Version, Nothing, XmlReader.Create(New StringReader(Fixed)))
        Copy.Headers.CopyHeadersFrom(Original)
        Copy.Properties.CopyProperties(Original.Properties)
        Return Copy
    End Function

    Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
    End Sub

    Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
    End Sub

End Class
