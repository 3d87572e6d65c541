' Stands in for the back-end WCF server, which is not part of this code. It lets the project's own
' FendarenServices.InitWebServiceAddress (and NordeTor's ValidationManager.Initialize) create their
' clients against this machine, and hosts the address, binding and contract of every client they
' create with a ServiceHost. Every operation is answered by OperationHandler.
Imports System.Reflection
Imports System.ServiceModel
Imports System.ServiceModel.Description

Public Class StandInHost
    Implements IDisposable

    ''' <summary>The path under the root where the services of FendarenServices and NordeTor live.</summary>
    Public Const ServicePath As String = "/PortfolioSvc"

    Private ReadOnly Handler As OperationHandler
    Private ReadOnly Hosts As New List(Of ServiceHost)

    ''' <summary>http://127.0.0.1:port, the root of every address hosted.</summary>
    Public ReadOnly RootAddress As String

    ''' <summary>The address of each service hosted.</summary>
    Public ReadOnly Addresses As New List(Of String)

    Public Sub New(ByVal Port As Integer, ByVal DataFolder As String, ByVal JournalFile As String)
        RootAddress = "http://127.0.0.1:" & Port
        Handler = New OperationHandler(DataFolder, JournalFile)
    End Sub

    ''' <summary>
    ''' Points FendarenServices and the validation client at this machine, has them create their
    ''' clients, and hosts the address, binding and contract of each. The clients stay as created, so
    ''' a program or test in the same process calls this server through them.
    ''' </summary>
    Public Sub Start()
        PelnoVik.FendarenServices.BaseWebServiceAddress = RootAddress & ServicePath
        PelnoVik.FendarenServices.CTMLogifyWebServiceAddress = RootAddress
        PelnoVik.FendarenServices.InitWebServiceAddress()
        NordeTor.ValidationManager.Initialize(RootAddress & ServicePath, "")

        Dim Endpoints As New List(Of ServiceEndpoint)
        Dim ClientHolders As Type() = {GetType(PelnoVik.FendarenServices), GetType(NordeTor.ValidationManager).Assembly.GetType("NordeTor.GlobalVariable")}
        For Each Holder As Type In ClientHolders
            For Each Field As FieldInfo In Holder.GetFields(BindingFlags.Public Or BindingFlags.Static)
                If GetType(ICommunicationObject).IsAssignableFrom(Field.FieldType) Then
                    Endpoints.Add(Field.FieldType.GetProperty("Endpoint").GetValue(Field.GetValue(Nothing), Nothing))
                End If
            Next
        Next

        ' Under Mono every listener holds pool threads while it waits, and the pool grows slowly: the
        ' endpoints of one binding in one folder share a listener on the folder, one host each, the
        ' host with the longest path opened first so that it takes the requests for its path.
        Dim ServiceType As Type = ServiceTypeBuilder.Build(Endpoints, Handler)
        Dim Groups = Endpoints.GroupBy(Function(Endpoint) New With {Key Endpoint.Binding, Key .Folder = New Uri(Endpoint.Address.Uri, ".")})
        For Each Group In Groups.OrderByDescending(Function(G) If(G.Count() > 1, G.Key.Folder, G.First().Address.Uri).AbsolutePath.Length)
            Dim Host As New ServiceHost(ServiceType)
            For Each Endpoint As ServiceEndpoint In Group
                ' The binding's scheme can be empty under Mono, so the addresses are given whole.
                Host.AddServiceEndpoint(Endpoint.Contract.ContractType, Endpoint.Binding, Endpoint.Address.Uri, If(Group.Count() > 1, Group.Key.Folder, Endpoint.Address.Uri)).Behaviors.Add(New EmptyDiffgramInspector)
                Addresses.Add(Endpoint.Address.Uri.ToString())
            Next
            Host.Description.Behaviors.Find(Of ServiceDebugBehavior)().IncludeExceptionDetailInFaults = True
            ' A host opened on a thread with windows would otherwise answer through that thread's
            ' message loop, which waits while the same process's windows call it.
            Host.Description.Behaviors.Find(Of ServiceBehaviorAttribute)().UseSynchronizationContext = False
            Hosts.Add(Host)
            Host.Open()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Host As ServiceHost In Hosts
            If Host.State = CommunicationState.Opened Then Host.Close() Else Host.Abort()
        Next
        ' Mono's HTTP channel keeps the listener table of every host it served, closed or not, and with
        ' it the host and its services: the tables of these hosts go, so that a process that starts one
        ' server after another (the tests) does not keep them all.
        Dim Tables As IList = GetType(ServiceHost).Assembly.GetType("System.ServiceModel.Channels.Http.HttpListenerManagerTable").GetField("instances", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        For Each Table As Object In Tables.Cast(Of Object)().ToList()
            If Hosts.Contains(Table.GetType().GetProperty("ServiceHostKey").GetValue(Table, Nothing)) Then Tables.Remove(Table)
        Next
        Hosts.Clear()
    End Sub

End Class
