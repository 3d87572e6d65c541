Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports StandInServer
Imports Xunit

' The tests of this assembly share the Shared clients of FendarenServices, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The clients of FendarenServices and NordeTor against the stand-in server, started in this process
''' on a free port with a data folder that each test writes.
''' </summary>
Public Class StandInServerTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own temp folder, named with a new Guid. It holds the data folder
    ''' the server reads and the journal the server writes, and Dispose deletes it.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "StandInServerTests." & Guid.NewGuid().ToString("N"))
    Private ReadOnly DataFolder As String = Path.Combine(Folder, "data")
    Private ReadOnly JournalFile As String = Path.Combine(Folder, "journal.log")
    Private Server As StandInHost

    ''' <summary>
    ''' The data file for one operation lives at DataFolder\Service\Operation.xml; for example,
    ''' data\ValidationService\GetSetting.xml holds 4.
    ''' </summary>
    Private Sub WriteData(ByVal Service As String, ByVal Operation As String, ByVal Text As String)
        Directory.CreateDirectory(Path.Combine(DataFolder, Service))
        File.WriteAllText(Path.Combine(DataFolder, Service, Operation & ".xml"), Text)
    End Sub

    Private Sub StartServer()
        Dim Probe As New TcpListener(IPAddress.Loopback, 0)
        Probe.Start()
        Dim Port As Integer = CType(Probe.LocalEndpoint, IPEndPoint).Port
        Probe.Stop()
        Server = New StandInHost(Port, DataFolder, JournalFile)
        Server.Start()
    End Sub

    ''' <summary>
    ''' Server is still Nothing when a test fails before StartServer, hence the check.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Server IsNot Nothing Then Server.Dispose()
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub ValidationGetSettingAnswersWithTheValueInTheServersDataFile()
        WriteData("ValidationService", "GetSetting", "4")
        StartServer()

        ' Points the validation client at the server's service path with company C01, which the
        ' journal then records as CompanyID.
        NordeTor.ValidationManager.Initialize(Server.RootAddress & StandInHost.ServicePath, "C01")

        Assert.Equal("4", New NordeTor.Validation().GetSetting("DecimalPlaces"))
        ' The journal records each request's service and operation, then its parameters as name =
        ' value text, which these asserts look for.
        Dim Journal As String = File.ReadAllText(JournalFile)
        Assert.Contains("ValidationService GetSetting", Journal)
        Assert.Contains("CompanyID = C01", Journal)
        Assert.Contains("Name = DecimalPlaces", Journal)
    End Sub

    <Fact>
    Public Sub FendarenServicesTypedTableComesBackWithTheRowsOfItsDataFile()
        WriteData("CALSAVOGeneralService", "GetaaDORDAVIOGeneralStaticSdfbyqTable",
            <DocumentElement>
                <aaDORDAVIOGeneralStaticCalsavo><qTable>CURRENCY</qTable><qColumn>MYR</qColumn><Active>true</Active></aaDORDAVIOGeneralStaticCalsavo>
                <aaDORDAVIOGeneralStaticCalsavo><qTable>CURRENCY</qTable><qColumn>USD</qColumn><Active>false</Active></aaDORDAVIOGeneralStaticCalsavo>
            </DocumentElement>.ToString())
        StartServer()

        Dim Rows = PelnoVik.FendarenServices.CALSAVOGeneralService.GetaaDORDAVIOGeneralStaticSdfbyqTable("CURRENCY")

        Assert.Equal(2, Rows.Count)
        ' The rows come back in file order, so Rows(1) is the USD row, whose Active is false.
        Assert.Equal("USD", Rows(1).qColumn)
        Assert.False(Rows(1).Active)
        Dim Journal As String = File.ReadAllText(JournalFile)
        Assert.Contains("CALSAVOGeneralService GetaaDORDAVIOGeneralStaticSdfbyqTable", Journal)
        ' The call's only argument is journaled under the parameter name v_qTable.
        Assert.Contains("v_qTable = CURRENCY", Journal)
    End Sub

End Class
