Imports ObreRo
Imports Xunit

''' <summary>The stock and fund wizards, which hold only their designer: each opens from its permission row.</summary>
Public Class WizardTests
    Implements IDisposable

    ''' <summary>
    ''' Each xUnit test runs on a new instance of this class, so this fact gets its own server, and
    ''' Dispose releases it afterwards.
    ''' </summary>
    Private ReadOnly Server As New TestServer

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub

    <Fact>
    Public Sub EachWizardOpensFromItsPermissionRowOnItsFirstPage()
        ' Both permission rows are written before Start, so the one running server can open both
        ' wizards in turn.
        Server.WritePermission("FormStockWizard")
        Server.WritePermission("FormFundWizard")
        Server.Start()

        Dim StockWizard As FormStockWizard = Server.OpenScreen("FormStockWizard")
        ' DoEvents runs the queued window messages, so the form's visibility is settled before the
        ' asserts.
        Application.DoEvents()
        Assert.True(StockWizard.Visible)
        Assert.Equal(17, StockWizard.Wizard.Pages.Count)
        ' Assert.Same checks identity, so the selected page must be this exact page object, not
        ' merely an equal one.
        Assert.Same(StockWizard.SecurityType, StockWizard.Wizard.SelectedPage)
        Assert.True(StockWizard.RadioGrpStep1.Visible)
        Assert.False(StockWizard.CashMainPage.Visible)

        Dim FundWizard As FormFundWizard = Server.OpenScreen("FormFundWizard")
        Application.DoEvents()
        Assert.True(FundWizard.Visible)
        Assert.Equal(6, FundWizard.Wizard.Pages.Count)
        Assert.Same(FundWizard.WelcomeWizardPage, FundWizard.Wizard.SelectedPage)
        Assert.True(FundWizard.WelcomeWizardPage.Visible)
        Assert.False(FundWizard.PageFundInfo_1.Visible)
    End Sub

End Class
