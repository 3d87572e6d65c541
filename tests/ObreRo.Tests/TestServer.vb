Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports ObreRo
Imports PelnoVik
Imports StandInServer
Imports Xunit

' The tests share FendarenServices, the user signed in and the windows of the program: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The back end of one test: the stand-in server, started in the test's process on a free port with
''' a data folder that the test writes, and the program signed in to it through its login form.
''' The user TESTER is accepted; WritePermission gives the user a main-window entry, OpenScreen
''' opens it there as the user does. Dispose closes the windows and stops the server.
''' </summary>
Public Class TestServer
    Implements IDisposable

    Public Const UserID As String = "TESTER"

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "ObreRo.Tests." & Guid.NewGuid().ToString("N"))
    Private ReadOnly Permissions As New List(Of XElement)
    Private Host As StandInHost
    Private MainWindow As FormOnePortFolioMain

    Public Sub New()
        HangReport.TestStarted()
        ' Mono's file dialogs open in the folder they were last closed in, saved in the user's home by earlier runs
        ' too, and refuse every file while it and the desktop are gone: the tests' open in the test host's folder.
        GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig").GetMethod("SetValue").Invoke(Nothing, {"FileDialog", "LastFolder", Environment.CurrentDirectory})
        SecurityManager.CurrentUser = Nothing
        WriteData("SecurityService", "Authentication", "Authorized")
        WriteData("SecurityService", "Authentication.r_tblUser",
            <DocumentElement><_User><U_ID><%= UserID %></U_ID><Password>-</Password><FirstName>Test</FirstName><LastName>User</LastName>
                <Email>tester@example.com</Email><StartDate>2020-01-01T00:00:00</StartDate><EndDate>2099-12-31T00:00:00</EndDate>
                <Active>true</Active><Locked>false</Locked><LastLogin>2024-01-01T00:00:00</LastLogin><LastPasswordChange>2024-01-01T00:00:00</LastPasswordChange>
                <WrongPasswordCount>0</WrongPasswordCount><Reset>false</Reset><LoggedOn>false</LoggedOn><PasswordExpiry>false</PasswordExpiry>
                <Suspend>false</Suspend><Dormant>false</Dormant></_User></DocumentElement>.ToString())
    End Sub

    Public ReadOnly Property DataFolder As String
        Get
            Return Path.Combine(Folder, "data")
        End Get
    End Property

    ''' <summary>Everything the server received so far.</summary>
    Public ReadOnly Property Journal As String
        Get
            Dim JournalFile As String = Path.Combine(Folder, "journal.log")
            Return If(File.Exists(JournalFile), File.ReadAllText(JournalFile), "")
        End Get
    End Property

    ''' <summary>The answer of one operation: data/Service/Operation.xml (see the server's README section).</summary>
    Public Sub WriteData(ByVal Service As String, ByVal Operation As String, ByVal Text As String)
        Directory.CreateDirectory(Path.Combine(DataFolder, Service))
        File.WriteAllText(Path.Combine(DataFolder, Service, Operation & ".xml"), Text)
    End Sub

    ''' <summary>A permission row of the user: the main window's entry that opens the class WinForm.</summary>
    Public Sub WritePermission(ByVal WinForm As String, Optional ByVal PropertyName As String = "", Optional ByVal PropertyValue As String = "")
        Permissions.Add(<_UserPermission><qItemID><%= WinForm %></qItemID><ItemName><%= WinForm %></ItemName><WinForm><%= WinForm %></WinForm>
                            <PropertyName><%= PropertyName %></PropertyName><PropertyValue><%= PropertyValue %></PropertyValue><ImgPath/><IconPath/><ModuleName>Test</ModuleName></_UserPermission>)
        WriteData("SecurityService", "GetUserFormPermission", New XElement("DocumentElement", Permissions).ToString())
    End Sub

    ''' <summary>Starts the server and points the program's server address at it.</summary>
    Public Sub Start()
        Dim Probe As New TcpListener(IPAddress.Loopback, 0)
        Probe.Start()
        Dim Port As Integer = CType(Probe.LocalEndpoint, IPEndPoint).Port
        Probe.Stop()
        Host = New StandInHost(Port, DataFolder, Path.Combine(Folder, "journal.log"))
        Host.Start()
        Global.ObreRo.My.MySettings.Default.BaseWebServiceAddress = Host.RootAddress & StandInHost.ServicePath
    End Sub

    ''' <summary>Fills the login form as the user does and presses Login; returns the form.</summary>
    Public Function SignIn() As FormLogin
        Dim Login As New FormLogin
        Login.Show()
        Login.txtUserName.Text = UserID
        Login.txtPassword.Text = "Secret1!"
        Login.btnLogin.PerformClick()
        Return Login
    End Function

    ''' <summary>Signs in and shows the main window, which lists the permission rows.</summary>
    Public Function OpenMainWindow() As FormOnePortFolioMain
        SignIn()
        MainWindow = New FormOnePortFolioMain
        MainWindow.Show()
        Return MainWindow
    End Function

    ''' <summary>Opens the main window's entry of WinForm (see WritePermission) and returns the screen.</summary>
    Public Function OpenScreen(ByVal WinForm As String) As Object
        If MainWindow Is Nothing Then OpenMainWindow()
        Dim Entry As TreeNode = MainWindow.tvMenu.Nodes.Find(WinForm, True).First()
        Return MainWindow.OpenScreen(Entry.Tag)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Window As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Window.Dispose()
        Next
        If Host IsNot Nothing Then Host.Dispose()
        SecurityManager.CurrentUser = Nothing
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
    End Sub

End Class
