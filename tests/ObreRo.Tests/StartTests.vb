Imports ObreRo
Imports PelnoVik
Imports Xunit

''' <summary>The start: the login against SecurityService, then the main window and its entries.</summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' One server per test instance, disposed after each test.
    ''' </summary>
    Private ReadOnly Server As New TestServer

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub

    <Fact>
    Public Sub LoginAcceptedSignsTheUserInToTheServices()
        ' The constructor's default answers accept TESTER, so only Start is needed before signing
        ' in.
        Server.Start()

        Dim Login As FormLogin = Server.SignIn()

        Assert.Equal(DialogResult.OK, Login.DialogResult)
        Assert.Equal(TestServer.UserID, SecurityManager.CurrentUser.U_ID)
        ' The call is made only so the journal holds a request sent after login. The assertion
        ' below checks that the UserName header follows the operation line directly.
        FendarenServices.UtilityService.GetCompanySetting("GlobalCurrency")
        Assert.Contains("SecurityService Authentication", Server.Journal)
        Assert.Contains("v_sUserID = " & TestServer.UserID, Server.Journal)
        Assert.Contains("UtilityService GetCompanySetting" & Environment.NewLine & "    (header) UserName = " & TestServer.UserID, Server.Journal)
    End Sub

    <Fact>
    Public Sub LoginRefusedShowsTheAnswerAndSignsNobodyIn()
        ' This overwrites the constructor's "Authorized" answer. It must happen before the login
        ' is pressed.
        Server.WriteData("SecurityService", "Authentication", "UserLocked")
        Server.Start()

        Dim Login As FormLogin = Server.SignIn()

        Assert.NotEqual(DialogResult.OK, Login.DialogResult)
        Assert.Contains("UserLocked", Login.lblMessage.Text)
        ' The TestServer constructor sets CurrentUser to Nothing, so a refused login leaves it
        ' Nothing.
        Assert.Null(SecurityManager.CurrentUser)
    End Sub

    <Fact>
    Public Sub MainWindowListsThePermissionRowsAndOpensTheirScreens()
        ' Each call rewrites the whole permission file. The order of the calls is the order of the
        ' tree's entries.
        Server.WritePermission("UcRCBoCashReCreate")
        Server.WritePermission("FormStockWizard")
        Server.Start()

        Dim MainWindow As FormOnePortFolioMain = Server.OpenMainWindow()
        Assert.Contains("SecurityService GetUserFormPermission" & Environment.NewLine & "    v_sUserID = " & TestServer.UserID, Server.Journal)
        Assert.Equal({"UcRCBoCashReCreate", "FormStockWizard"}, MainWindow.tvMenu.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(Entry) Entry.Text))

        ' A user control opens in the selected tab page, filling it. A form opens as a window
        ' owned by the main window.
        Dim CashReCreate As UcRCBoCashReCreate = Server.OpenScreen("UcRCBoCashReCreate")
        Assert.Same(MainWindow.tcScreens.SelectedTabPage, CashReCreate.Parent)
        Assert.Equal(DockStyle.Fill, CashReCreate.Dock)

        Dim Wizard As FormStockWizard = Server.OpenScreen("FormStockWizard")
        Assert.True(Wizard.Visible)
        Assert.Same(MainWindow, Wizard.Owner)
    End Sub

End Class
