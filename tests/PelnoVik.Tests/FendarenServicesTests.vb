Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Xml
Imports Xunit

''' <summary>
''' Tests the WCF clients held in FendarenServices: the addresses they get from
''' InitWebServiceAddress, and one real call through their binding to an in-process listener.
''' </summary>
Public Class FendarenServicesTests

    ''' <summary>A listener on this machine for every operation of a service address.</summary>
    <ServiceContract>
    Public Interface IAnyOperation
        ''' <summary>
        ''' With Action and ReplyAction set to "*", this one operation receives every action sent to
        ''' the endpoint, so the listener needs no copy of the real service contract.
        ''' </summary>
        <OperationContract(Action:="*", ReplyAction:="*")>
        Function Answer(ByVal request As Message) As Message
    End Interface

    ''' <summary>
    ''' Keeps the action, body and UserName header of each request and answers it with the response
    ''' element of its operation holding Result.
    ''' </summary>
    <ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
    Public Class Listener
        Implements IAnyOperation

        ''' <summary>
        ''' The test sets Result before the call. Actions, LastBody and LastUser collect what the
        ''' client sent, for the asserts.
        ''' </summary>
        Public Result As String
        Public Actions As New List(Of String)
        Public LastBody As String
        Public LastUser As String

        Public Function Answer(ByVal request As Message) As Message Implements IAnyOperation.Answer
            Dim action As String = request.Headers.Action
            Actions.Add(action)
            ' FindHeader returns -1 when there is no UserName header in the tempuri namespace, and
            ' LastUser then keeps its earlier value.
            Dim i As Integer = request.Headers.FindHeader("UserName", "http://tempuri.org/")
            If i >= 0 Then LastUser = request.Headers.GetHeader(Of String)(i)
            LastBody = request.GetReaderAtBodyContents().ReadOuterXml()
            Dim op As String = action.Substring(action.LastIndexOf("/"c) + 1)
            Dim body As String = "<" & op & "Response xmlns=""http://tempuri.org/""><" & op & "Result>" & Result & "</" & op & "Result></" & op & "Response>"
            Return Message.CreateMessage(request.Version, action & "Response", XmlReader.Create(New IO.StringReader(body)))
        End Function
    End Class

    ''' <summary>
    ''' Binding to port 0 makes the system pick a free loopback port, which is released again. Both
    ''' base addresses are set from that host, and only then is InitWebServiceAddress called to
    ''' build the clients.
    ''' </summary>
    Private Shared Function InitOnFreePort() As String
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim host As String = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        FendarenServices.BaseWebServiceAddress = host & "/Svc"
        FendarenServices.CTMLogifyWebServiceAddress = host
        FendarenServices.InitWebServiceAddress()
        Return host
    End Function

    <Fact>
    Public Sub InitWebServiceAddress_CreatesEveryClientUnderTheSetAddresses()
        Dim host As String = InitOnFreePort()

        ' Every public Shared field whose type implements ICommunicationObject counts as a client.
        ' All 42 of them must be created and addressed under the chosen host.
        Dim fields = GetType(FendarenServices).GetFields(BindingFlags.Public Or BindingFlags.Static).Where(Function(f) GetType(ICommunicationObject).IsAssignableFrom(f.FieldType)).ToList()
        Assert.Equal(42, fields.Count)
        For Each f As FieldInfo In fields
            Dim client As Object = f.GetValue(Nothing)
            Assert.NotNull(client)
            Dim address As Uri = client.Endpoint.Address.Uri
            Assert.StartsWith(host & "/", address.AbsoluteUri)
        Next
        Assert.Equal(host & "/Svc/UtilityService.svc", FendarenServices.UtilityService.Endpoint.Address.Uri.AbsoluteUri)
        Assert.Equal(host & "/LOGIFY/Logify.svc", FendarenServices.LOGIFYService.Endpoint.Address.Uri.AbsoluteUri)
    End Sub

    <Fact>
    Public Sub ACallThroughTheGZipBinding_ReachesTheListenerAndComesBack()
        Dim host As String = InitOnFreePort()
        Dim listener As New Listener With {.Result = "AUT000123"}
        Dim service As New ServiceHost(listener)
        ' The host reuses the client's own binding at the exact address the client was given, so
        ' both sides use the same encoding.
        service.AddServiceEndpoint(GetType(IAnyOperation), FendarenServices.UtilityService.Endpoint.Binding, New Uri(host & "/Svc/UtilityService.svc"))
        service.Open()
        Try
            FendarenServices.SetServicesUserPass("U01", "secret")

            Assert.Equal("AUT000123", FendarenServices.UtilityService.GetFendarenRunNo("AUT"))

            Assert.Equal({"http://tempuri.org/IUtilityService/GetFendarenRunNo"}, listener.Actions)
            Assert.Contains(">AUT<", listener.LastBody)
            Assert.Equal("U01", listener.LastUser)
        Finally
            ' Closing in Finally shuts the host down even when an assert fails.
            service.Close()
        End Try
    End Sub
End Class
