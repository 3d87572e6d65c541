Imports ObreRo
Imports Xunit

''' <summary>
''' The back-office currency forward screen: one deal opened or closed, its fixing date and
''' valuation code following its maturity, and a deal loaded from the listing reversed.
''' </summary>
Public Class UcRPCurrencyForwardBOTests
    Implements IDisposable

    ''' <summary>
    ''' Drives the back-office currency forward screen against a TestServer that is built afresh for
    ''' each test, since xUnit makes a new class instance per test and calls Dispose after it. The
    ''' constructor writes the shared service answers, and a test may overwrite one of them before
    ''' OpenScreen starts the server, so every answer must be written before OpenScreen. Tests key
    ''' in a deal through KeyInDeal or load one from the listing, then check the requests the screen
    ''' sent and the messages it showed.
    ''' </summary>
    Private ReadOnly Server As New TestServer

    Public Sub New()
        ' One answer serves every company setting: no wholesale, no second cycle.
        Server.WriteData("UtilityService", "GetCompanySetting", "0")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-28")
        ' GetWorkDay's answer becomes the fixing date: 26 June for the 28 June maturity that
        ' KeyInDeal keys in.
        Server.WriteData("UtilityService", "GetWorkDay", "2024-06-26")
        Server.WriteData("UtilityService", "GetDesc", "USD/MYR")
        Server.WriteData("UtilityService", "CheckRecExist", "true")
        Server.WriteData("LimitEngineService", "GetVetoByFundStock", "true")
        Server.WritePermission("UcRPCurrencyForwardBO")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub

    Private Function OpenScreen() As UcRPCurrencyForwardBO
        Server.Start()
        Return Server.OpenScreen("UcRPCurrencyForwardBO")
    End Function

    ''' <summary>Counterparty CP01, pair USD/MYR hedged in USD, maturity 28 June 2024.</summary>
    Private Shared Sub KeyInDeal(ByVal Screen As UcRPCurrencyForwardBO)
        Screen.cmbFI.EditValue = "CP01"
        Screen.cmbCurrPair.EditValue = "USD/MYR"
        Screen.cmbHedgeCurr.EditValue = "USD"
        Screen.dtpMaturityDate.EditValue = #6/28/2024#
        Screen.cmbFundCode.EditValue = "FUND01"
        Screen.CalcFaceValue.EditValue = 1000000D
        Screen.CalcListRefPrice.EditValue = 4.5D
    End Sub

    <Fact>
    Public Sub MaturityDateMovesTheFixingDateAndTheValuationCode()
        Dim Screen As UcRPCurrencyForwardBO = OpenScreen()
        KeyInDeal(Screen)

        ' The fixing date is asked for two working days back from the maturity, and the stubbed 26
        ' June comes back as the fixing date. The valuation code joins the pair's currencies, the
        ' counterparty and the maturity written as ddMMyyyy.
        Dim Sent As String = Server.Request("GetWorkDay")
        Assert.Contains("dtBeginDate = 2024-06-28T00:00:00", Sent)
        Assert.Contains("iNoOfDay = -2", Sent)
        Assert.Equal(#6/26/2024#, Screen.dtpFixDate.DateTime)
        Assert.Equal("DCF*USD*MYR*CP01*28062024", Screen.txtValCode.Text)
    End Sub

    <Fact>
    Public Sub OpeningDealIsSentToTheProcessing()
        Dim Screen As UcRPCurrencyForwardBO = OpenScreen()
        KeyInDeal(Screen)
        ' The veto is fetched as soon as the deal is keyed in, before Save is pressed.
        Assert.Equal("True", Screen.txtVeto.Text)

        Dim Shown As List(Of String) = Click(Screen.btnSave)

        Assert.Equal({MainMdl.MYLanguage.Str_Done & ": Create Currency Forward Event Done."}, Shown)
        Dim Sent As String = Server.Request("RecreateFWDEvent")
        Assert.Contains("v_sTrnCode = WO", Sent)
        Assert.Contains("v_sFundCode = FUND01", Sent)
        Assert.Contains("v_dFaceValue = 1000000", Sent)
        Assert.Contains("v_dClientRefPrice = 4.5", Sent)
        ' The stock code is the valuation code without its maturity suffix.
        Assert.Contains("v_sStockCode = DCF*USD*MYR*CP01", Sent)
        Assert.Contains("v_dtFixDate = 2024-06-26T00:00:00", Sent)
        Assert.Equal("", Screen.cmbFundCode.Text)
    End Sub

    <Fact>
    Public Sub DealOfAFundThatFailsTheVetoIsNotSent()
        ' This later answer replaces the constructor's true, so the limit engine refuses the fund.
        Server.WriteData("LimitEngineService", "GetVetoByFundStock", "false")
        Dim Screen As UcRPCurrencyForwardBO = OpenScreen()
        KeyInDeal(Screen)

        Dim Shown As List(Of String) = Click(Screen.btnSave)

        Assert.Single(Shown)
        Assert.EndsWith(": Veto Failed! Unable to Save!", Shown(0))
        ' An empty request log shows RecreateFWDEvent was never called.
        Assert.Equal("", Server.Request("RecreateFWDEvent"))
    End Sub

    <Fact>
    Public Sub InvertedDealKeyedInBeforeItsReferencePriceIsSettledOnceThePriceComes()
        Dim Screen As UcRPCurrencyForwardBO = OpenScreen()
        Screen.cmbFI.EditValue = "CP01"
        Screen.cmbCurrPair.EditValue = "USD/MYR"
        Screen.cmbHedgeCurr.EditValue = "MYR"
        Screen.CalcExRateClient.EditValue = 4D
        Screen.CalcFaceValue.EditValue = 1000000D
        ' No maturity is keyed in and the list reference price comes last. The journal must still
        ' carry exactly 50000, and the newline in the check keeps a longer number such as 500000
        ' from matching.
        Screen.CalcListRefPrice.EditValue = 5D

        ' Hedged in the pair's second currency, both prices are inverted: (1/4 - 1/5) x 1,000,000.
        Assert.Contains("v_dAmount = 50000" & Environment.NewLine, Server.Journal)
    End Sub

    <Fact>
    Public Sub DealLoadedFromTheListingIsReversed()
        ' One opening deal in the listing, master M0001, for the same pair, counterparty and
        ' maturity as KeyInDeal.
        Server.WriteRows("RadarPortFolioService", "GetFWDTrnListing", New PelnoVik.RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionTrnGetFWDTrnListDataTable,
            "qTrnCode=WO;qMasterID=M0001;qEventTrxID=E0001;qFundCode=FUND01;qCPCode=CP01;qStockCode=DCF*USD*MYR*CP01;UnitFaceValue=1000000;" &
            "TradeDate=2024-03-20;AccDate=2024-03-20;PayDate=2024-03-22;MaturityDate=2024-06-28;NCD=2024-06-26;PurchaseDate=2024-03-20;ValCode=VC1")
        Server.WriteData("RadarPortFolioService", "ReverseFWDEvent", "true")
        Dim Screen As UcRPCurrencyForwardBO = OpenScreen()

        ' The listing opens as a modal; the handler focuses its first row and selects it, which
        ' must load master M0001 into the screen.
        Click(Screen.btnEdit, Sub(Listing)
                                  With CType(Listing, FormFWDTrnListing)
                                      .gvFWDTrn.FocusedRowHandle = 0
                                      .btnSelect.PerformClick()
                                  End With
                              End Sub)
        Assert.Equal("M0001", Screen.txtMasterID.Text)
        Screen.dtpRevAccDate.EditValue = #3/28/2024#
        Screen.dtpRevDate.EditValue = #3/28/2024#

        ' OK answers the dialog shown before the reversal; two messages are expected, the last
        ' reporting the reversal done.
        Dim Shown As List(Of String) = Click(Screen.btnReverse, ModalAnswers.Press(DialogResult.OK))

        Assert.Equal(2, Shown.Count)
        Assert.Equal(MainMdl.MYLanguage.Str_Done & ": Reverse Currency Forward Event Done.", Shown(1))
        Dim Sent As String = Server.Request("ReverseFWDEvent")
        Assert.Contains("v_sMasterID = M0001", Sent)
        Assert.Contains("v_dtRevAccDate = 2024-03-28T00:00:00", Sent)
        Assert.Contains("v_sStockCode = DCF*USD*MYR*CP01", Sent)
    End Sub

End Class
