Imports ObreRo
Imports PelnoVik
Imports Xunit

''' <summary>
''' The transaction approval screen, opened from its permission row: an equity deal of another
''' dealer is approved when it fits in what is left of the user's approval limit and refused when it
''' does not. Every company setting reads "1": approval and its limit on, one approval a deal.
''' </summary>
Public Class UcRPTranApprovalTests

    ''' <summary>
    ''' Setting answers every GetCompanySetting call, so passing "2" turns on two approvals a deal.
    ''' The single equity deal, keyed in by DEALER, carries the given NetProceed against an approval
    ''' limit of 1000. Category index 2 is the one whose requests carry EQT. The first row is
    ''' selected so that Approve acts on it.
    ''' </summary>
    Private Function OpenScreen(ByVal Server As TestServer, ByVal NetProceed As Double, Optional ByVal Setting As String = "1") As UcRPTranApproval
        Server.WritePermission("UcRPTranApproval")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
        Server.WriteData("UtilityService", "GetCompanySetting", Setting)
        Server.WriteData("UtilityService", "GetDesc", "C01")
        Server.WriteData("UtilityService", "GetFendarenRunNo", "APR0001")
        Server.WriteRows("MelbeVelService", "GetFoEqtPositionTrnForTranApproval", New RS_MelbeVel.DsProEqtFo.FoEqtPositionTrnDataTable,
            "qStkTrnID=EQ0001;qFundCode=F1;qStockCode=S1;TradeDate=2024-03-15;NetProceed=" & NetProceed & ";DealerKeyInBy=DEALER")
        Server.WriteRows("CALSAVOComplianceService", "Get_Limit_ApprovalLimitByUser_CAClass", New RS_CALSAVOCompliance.dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable,
            "qCompanyID=C01;ApprovalLimit=1000")
        Server.Start()
        Dim Screen As UcRPTranApproval = Server.OpenScreen("UcRPTranApproval")
        Screen.CmbCAClass.SelectedIndex = 2
        Screen.GridViewTran.SelectRow(0)
        Return Screen
    End Function

    <Fact>
    Public Sub DealWithinTheLimitIsApproved()
        Using Server As New TestServer
            Dim Screen = OpenScreen(Server, -600)
            ' Both cases agree with the limit less the size of the net proceed: 1000 − 600 = 400
            ' here, and 1000 − 1500 = −500 in the refused case.
            Assert.Equal("400.00", Screen.LblLimit1Amt.Text)

            ' One Yes answers the approval question. The last text caught is the save result.
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes))
                Screen.BtnApprove.PerformClick()
                Assert.Equal("Saved: Successfully saved.", Answers.Text.Last())
            End Using

            Dim Sent As String = Server.Request("UpdateFoDORDAVIOApprovalTrn")
            ' APR0001 comes from the GetFendarenRunNo answer and EQ0001 from the deal row.
            Assert.Contains("<qApprovalID>APR0001</qApprovalID>", Sent)
            Assert.Contains("<qEventTrxID>EQ0001</qEventTrxID>", Sent)
            Assert.Contains("<ComplianceAssetClass>EQT</ComplianceAssetClass>", Sent)
            Assert.Contains("<NetProceed>-600</NetProceed>", Sent)
            Assert.Contains("<ApprovedBy>TESTER</ApprovedBy>", Sent)
        End Using
    End Sub

    <Fact>
    Public Sub DealAboveTheLimitIsRefused()
        Using Server As New TestServer
            Dim Screen = OpenScreen(Server, 1500)
            Assert.Equal("-500.00", Screen.LblLimit1Amt.Text)

            ' No answers are queued, so the refusal has to come as a lone message with no
            ' confirmation before it.
            Using Answers As New ModalAnswers
                Screen.BtnApprove.PerformClick()
                Assert.Equal({"Stop: The transaction total is more than your approval limit."}, Answers.Text)
            End Using
            ' An empty Request means the approval update was never sent.
            Assert.Equal("", Server.Request("UpdateFoDORDAVIOApprovalTrn"))
        End Using
    End Sub

    <Fact>
    Public Sub ADealTheUserApprovedIsRefusedWhileItWaitsForTheSecondApproval()
        Using Server As New TestServer
            ' Two approvals a deal; the one recorded is this user's.
            Server.WriteData("CALSAVOComplianceService", "GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy", "1")
            Server.WriteData("CALSAVOComplianceService", "GetFoDORDAVIOApprovalTrnCountByID", "1")
            Server.WriteRows("CALSAVOComplianceService", "GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy", New RS_CALSAVOCompliance.DsProRskMo.FoDORDAVIOApprovalTrnDataTable,
                "qEventTrxID=EQ0001;NetProceed=-600;Remark=First")
            Dim Screen = OpenScreen(Server, -600, "2")
            ' The filter that hides approved deals is cleared, as the filter panel lets the user do.
            Screen.GridViewTran.ActiveFilterString = ""
            ' AppStatus reads as approvals done, then approvals required.
            Assert.Equal("1 | 2", Screen.GridViewTran.GetRowCellValue(0, "AppStatus"))
            Screen.GridViewTran.SelectRow(0)

            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes))
                Screen.BtnApprove.PerformClick()
                ' The refusal arrives before any confirmation and before any update is sent.
                Assert.Equal({"Invalid Selection: The selection contains a trade that is already approved."}, Answers.Text)
            End Using
            Assert.Equal("", Server.Request("UpdateFoDORDAVIOApprovalTrn"))
        End Using
    End Sub

    <Fact>
    Public Sub OrderUnitAndPriceStayHiddenWhereDealsAreNotApprovedByOrder()
        Using Server As New TestServer
            ' TranApprovalType answers "1", not ORDER; the category picked and left again keeps them hidden.
            Dim Screen = OpenScreen(Server, -600)
            Assert.False(Screen.GvColOrderQty.Visible)
            Screen.CmbCAClass.SelectedIndex = 5
            Screen.CmbCAClass.SelectedIndex = 2
            Assert.False(Screen.GvColOrderQty.Visible)
            Assert.False(Screen.GvColOrderPrice.Visible)
        End Using
    End Sub

End Class
