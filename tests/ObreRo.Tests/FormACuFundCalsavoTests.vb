Imports ObreRo
Imports Xunit

''' <summary>A new uFund is saved after the confirmation, unless its code exists, and gets its transactions.</summary>
Public Class FormACuFundCalsavoTests

    ''' <summary>
    ''' Writes the screen's permission and two business dates, starts the server, opens the screen
    ''' and fills each field the save sends. The two dates return in the transaction request:
    ''' 2024-03-29 as the valuation date and 2024-03-28 as the last valuation date.
    ''' </summary>
    Private Shared Function OpenFilled(ByVal Server As TestServer) As FormACuFundCalsavo
        Server.WritePermission("FormACuFundCalsavo")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-29")
        Server.WriteData("UtilityService", "GetLstBizDateByDate", "2024-03-28")
        Server.Start()
        Dim Screen As FormACuFundCalsavo = Server.OpenScreen("FormACuFundCalsavo")
        Screen.txtuFundCode.Text = "UF1"
        Screen.txtuFundName.Text = "Balanced uFund"
        Screen.cmbCurrency.EditValue = "MYR"
        Screen.CalcMgtRate.EditValue = 0.015
        Screen.CalcTrusteeRate.EditValue = 0.0005
        Screen.CalcMargin.EditValue = 0.1
        Screen.cmbPoolID.EditValue = "P1"
        Return Screen
    End Function

    <Fact>
    Public Sub SavingANewUFundSendsItAndCreatesItsTransactions()
        Using Server As New TestServer
            ' The transaction call is answered "true" before the screen opens, and the save is
            ' expected to go on to a CreateTrnNStrategy request.
            Server.WriteData("AssetClassPricingService", "CreateTrnNStrategy", "true")
            Dim Screen As FormACuFundCalsavo = OpenFilled(Server)
            ' One Yes for the save confirmation and two OKs. The count check below proves exactly
            ' three dialogs appeared.
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes), ModalAnswers.Press(DialogResult.OK), ModalAnswers.Press(DialogResult.OK))
                Screen.btnSave.PerformClick()
                Assert.Equal(3, Answers.Text.Count)
            End Using
            Dim Sent As String = Server.Request("UpdateuFund")
            Assert.Contains("<uFundCode>UF1</uFundCode>", Sent)
            Assert.Contains("<uFundCurrency>MYR</uFundCurrency>", Sent)
            Assert.Contains("<qPoolID>P1</qPoolID>", Sent)
            ' The keyed-in user is the signed-in test user, not a field of the screen.
            Assert.Contains("<KeyInBy>" & TestServer.UserID & "</KeyInBy>", Sent)
            Dim Created As String = Server.Request("CreateTrnNStrategy")
            Assert.Contains("v_suFundCode = UF1", Created)
            Assert.Contains("v_dtLastValDate = 2024-03-28T00:00:00", Created)
            Assert.Contains("v_dtValDate = 2024-03-29T00:00:00", Created)
            Assert.True(Screen.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub AnExistingCodeIsNotSaved()
        Using Server As New TestServer
            ' GetUFund returns a row with the same code UF1, so the save stops at the existence
            ' check. Only the Yes and one OK are used, no UpdateuFund request is made, and the
            ' screen stays open.
            Server.WriteRows("AssetClassPricingService", "GetUFund", New PelnoVik.RS_AssetClassPricingService.DsProGenAc.aaAAAACFundCalsavoDataTable,
                "uFundCode=UF1;uFundName=Old")
            Dim Screen As FormACuFundCalsavo = OpenFilled(Server)
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes), ModalAnswers.Press(DialogResult.OK))
                Screen.btnSave.PerformClick()
                Assert.Equal("Record Found: " & MainMdl.MYLanguage.Str_UFundExist, Answers.Text.Last())
            End Using
            Assert.Equal("", Server.Request("UpdateuFund"))
            Assert.False(Screen.IsDisposed)
        End Using
    End Sub

End Class
