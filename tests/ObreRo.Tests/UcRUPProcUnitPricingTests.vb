Imports ObreRo
Imports Xunit

''' <summary>The unit pricing board: a pricing run, closing, re-opening and the journal set-up.</summary>
Public Class UcRUPProcUnitPricingTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test gets a fresh server that Dispose
    ''' shuts down.
    ''' </summary>
    Private ReadOnly Server As New TestServer

    ''' <summary>
    ''' The constructor writes the answers all tests share: two open funds dated 29 March, F1 with a
    ''' NAV of 1000 and F2 with a NAV of −5. A test may write over these before OpenBoard starts the
    ''' server.
    ''' </summary>
    Public Sub New()
        Server.WritePermission("UcRUPProcUnitPricing")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-29")
        Server.WriteData("UnitPricingService", "GetUnitPricingTrnByCompanyByState", New XElement("DocumentElement", Fund("F1", 1000), Fund("F2", -5)).ToString())
    End Sub

    ''' <summary>A fund's unit pricing row of 29 March 2024, still open.</summary>
    Private Shared Function Fund(ByVal Code As String, ByVal NAV As Decimal) As XElement
        ' The XML literal fills in the code and NAV through embedded expressions. CloseFlag N
        ' marks the row as open, and LastValDate is the day before, which one test removes.
        Return <pBoAAAUPricingTrnSelectByCompanyByState><qFundCode><%= Code %></qFundCode><FundName>Fund <%= Code %></FundName><UTFlag>1</UTFlag><FundCycle>0</FundCycle>
                   <qValDate>2024-03-29T00:00:00</qValDate><LastValDate>2024-03-28T00:00:00</LastValDate><NAV><%= NAV %></NAV><CloseFlag>N</CloseFlag><UPMultiClassType>0</UPMultiClassType>
               </pBoAAAUPricingTrnSelectByCompanyByState>
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub

    ''' <summary>Opens the board in the pricing mode that lists every fund of the date with the actions enabled.</summary>
    Private Function OpenBoard() As UcRUPProcUnitPricing
        Server.Start()
        Dim Board As UcRUPProcUnitPricing = Server.OpenScreen("UcRUPProcUnitPricing")
        ' Index 1 is the mode that lists every fund of the date, so BandedGridView1 then holds
        ' both funds.
        Board.cboPricingMode.SelectedIndex = 1
        Return Board
    End Function

    <Fact>
    Public Sub GenerateRunsThePricingOfTheTickedFundsOnTheirDate()
        ' ProcessUnitPricing answers true with r_sMesg as its message, which ends up in the
        ' success memo.
        Server.WriteData("UnitPricingService", "ProcessUnitPricing", "true")
        Server.WriteData("UnitPricingService", "ProcessUnitPricing.r_sMesg", "Successful - F1 and F2 priced")
        Dim Board As UcRUPProcUnitPricing = OpenBoard()
        Assert.Equal(2, Board.BandedGridView1.RowCount)

        Board.CheckAll.Checked = True
        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.OK))
            Board.BtnGenerate.PerformClick()
            Assert.Contains(Answers.Text, Function(Said) Said.Contains("Unit Pricing Generated"))
        End Using

        Dim Sent As String = Server.Request("ProcessUnitPricing")
        ' Funds and dates go as parallel comma lists, one date per fund in the same order, with
        ' dates written as dd-MMM-yyyy.
        Assert.Contains("v_sFundList = F1,F2" & vbLf & "v_dtStartDate = 29-Mar-2024,29-Mar-2024", Sent)
        Assert.Contains("v_bMultiClassUP = False", Sent)
        Assert.Contains("Successful - F1 and F2 priced", Board.MemoEditSuccess.Text)
    End Sub

    <Fact>
    Public Sub ADoubleClickOnTheTickBoxOpensNoRecord()
        Dim Board As UcRUPProcUnitPricing = OpenBoard()
        ' With the tick column focused, a double click has to count as ticking: no dialog opens
        ' and no record is fetched.
        Board.BandedGridView1.FocusedColumn = Board.chkSelect

        Using Answers As New ModalAnswers
            Dim Grid As DataGridView = Board.GridMain.Controls.OfType(Of DataGridView)().First()
            ' OnDoubleClick is protected on Control, so reflection raises the grid's double click
            ' without a mouse.
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grid, {EventArgs.Empty})
            Assert.Empty(Answers.Text)
        End Using
        Assert.Equal("", Server.Request("GetUnitPricingTrnByDateByFund"))
    End Sub

    <Fact>
    Public Sub ADoubleClickOnAFundWithNoLastDateOpensItsRecord()
        Dim First As XElement = Fund("F1", 1000)
        ' Without LastValDate the row has no last date, which is the case where a double click on
        ' the fund code opens the record for that fund and date.
        First.Element("LastValDate").Remove()
        Server.WriteData("UnitPricingService", "GetUnitPricingTrnByCompanyByState", New XElement("DocumentElement", First).ToString())
        Dim Board As UcRUPProcUnitPricing = OpenBoard()
        Board.BandedGridView1.FocusedColumn = Board.qFundCode

        Using Answers As New ModalAnswers
            Dim Grid As DataGridView = Board.GridMain.Controls.OfType(Of DataGridView)().First()
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grid, {EventArgs.Empty})
            Assert.Equal({"Unit Pricing Record - F1 (29-Mar-2024)"}, Answers.Text)
        End Using
        ' Here the date goes as a date value, not as the formatted text the batch calls send.
        Assert.Contains("v_sFundCode = F1" & vbLf & "v_dtValDate = 2024-03-29T00:00:00", Server.Request("GetUnitPricingTrnByDateByFund"))
    End Sub

    <Fact>
    Public Sub CloseFundClosesTheTickedFundsAndSortsTheReplies()
        ' One comma-joined reply covers both funds. The board splits it per fund, putting each
        ' part into the success memo or the fail memo, as the last three checks show.
        Server.WriteData("ProcessingService", "CloseUnitPricing.v_sMsg", "F1 Fund Closed,F2 has unposted journals")
        Dim Board As UcRUPProcUnitPricing = OpenBoard()

        Board.BandedGridView1.SetRowCellValue(0, "chkSelect", True)
        Board.BandedGridView1.SetRowCellValue(1, "chkSelect", True)
        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.OK))
            Board.BtnCloseFund.PerformClick()
            Assert.Equal(1, Answers.Text.Count)
            Assert.EndsWith(": Process Done.", Answers.Text(0))
        End Using

        Dim Sent As String = Server.Request("CloseUnitPricing")
        Assert.Contains("v_dtValDate = 29-Mar-2024,29-Mar-2024" & vbLf & "v_sFundCode = F1,F2", Sent)
        ' v_sBarRow lists the grid rows of the ticked funds, 0 and 1, in the same order as the
        ' funds.
        Assert.Contains("v_sBarRow = 0,1", Sent)
        Assert.Contains("F1 Fund Closed", Board.MemoEditSuccess.Text)
        Assert.Contains("F2 has unposted journals", Board.MemoEditFail.Text)
        Assert.DoesNotContain("F2", Board.MemoEditSuccess.Text)
    End Sub

    <Fact>
    Public Sub AGroupRowClickedInAMultiClassModeIsPriced()
        ' Each group is a base fund plus one class. Mode 4 shows the groups by base fund. The sent
        ' list is expected to be exactly B2,B2A,B2A, and no call may name B1.
        Server.WriteRows("UnitPricingService", "GetMultiClassUnitPricingTrn", New PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable,
            "BaseFundCode=B1;qFundCode=B1;qValDate=2024-03-29;UPMultiClassType=0", "BaseFundCode=B1;qFundCode=B1A;qValDate=2024-03-29;UPMultiClassType=1",
            "BaseFundCode=B2;qFundCode=B2;qValDate=2024-03-29;UPMultiClassType=0", "BaseFundCode=B2;qFundCode=B2A;qValDate=2024-03-29;UPMultiClassType=1")
        Server.WriteData("UnitPricingService", "ProcessUnitPricing", "true")
        Server.Start()
        Dim Board As UcRUPProcUnitPricing = Server.OpenScreen("UcRUPProcUnitPricing")
        Board.cboPricingMode.SelectedIndex = 4
        ' The group row of B2, below the closed group row of B1.
        ClickCellAndType(Board.GridMain.Controls.OfType(Of DataGridView)().First(), 1, 1, "")

        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.OK))
            Board.BtnGenerate.PerformClick()
            Assert.Equal({"Unit Pricing: Unit Pricing Generated"}, Answers.Text)
        End Using
        Assert.Contains("v_sFundList = B2,B2A,B2A", Server.Request("ProcessUnitPricing"))
        Assert.DoesNotContain("B1", Server.Journal)
    End Sub

    <Fact>
    Public Sub AfterTheModeIsSwitchedTheMultiClassGridGroupsByOneColumn()
        ' All three rows are of class type 4. Switching through mode 6 before mode 7 checks that
        ' the multi-class grid ends up grouped by a single column.
        Server.WriteRows("UnitPricingService", "GetMultiClassUnitPricingTrn", New PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable,
            "BaseFundCode=B1;qFundCode=B1A;qValDate=2024-03-28;UPMultiClassType=4", "BaseFundCode=B1;qFundCode=B1A;qValDate=2024-03-29;UPMultiClassType=4",
            "BaseFundCode=B2;qFundCode=B2A;qValDate=2024-03-29;UPMultiClassType=4")
        Server.WriteData("UnitPricingService", "ProcessUnitPricing", "true")
        Server.Start()
        Dim Board As UcRUPProcUnitPricing = Server.OpenScreen("UcRUPProcUnitPricing")
        Board.cboPricingMode.SelectedIndex = 6
        Board.cboPricingMode.SelectedIndex = 7
        ' The group row of 29 March, below the open group row of 28 March and its one fund.
        ClickCellAndType(Board.GridMain.Controls.OfType(Of DataGridView)().First(), 2, 1, "")

        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.OK))
            Board.BtnGenerate.PerformClick()
            Assert.Equal({"Unit Pricing: Unit Pricing Generated"}, Answers.Text)
        End Using
        Assert.Equal(1, Board.gvMultiClass.GroupCount)
        Assert.Contains("v_sFundList = B1A,B2A" & vbLf & "v_dtStartDate = 29-Mar-2024,29-Mar-2024" & vbLf, Server.Request("ProcessUnitPricing"))
    End Sub

    <Fact>
    Public Sub ReOpenIsRefusedWithoutTheItemPermission()
        ' No GetUserItemPermission answer is written, so the check comes back without the right.
        ' The board asks about the item BtnReOpenUP and never sends the re-open.
        Dim Board As UcRUPProcUnitPricing = OpenBoard()
        Board.CmbFundGrp.SetMyValue("F1")
        Board.BandedGridView1.SetRowCellValue(0, "chkSelect", True)

        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.OK))
            Board.btnReOpenUP.PerformClick()
            Assert.Equal({"Re-Open Unit Pricing: Insufficient Rights To Re-Open"}, Answers.Text)
        End Using

        Dim Asked As String = Server.Request("GetUserItemPermission")
        Assert.Contains("v_sUserID = " & TestServer.UserID & vbLf & "v_sItemName = BtnReOpenUP", Asked)
        Assert.Equal("", Server.Request("ReOpenUnitPricing"))
    End Sub

    <Fact>
    Public Sub ReOpenWithThePermissionReOpensTheTickedFundAfterTheConfirmation()
        ' "true" grants the item right. The confirmation lists each fund with its date, and
        ' r_sMesg comes back in the closing message.
        Server.WriteData("SettingService", "GetUserItemPermission", "true")
        Server.WriteData("UnitPricingService", "ReOpenUnitPricing.r_sMesg", "F2 re-opened")
        Dim Board As UcRUPProcUnitPricing = OpenBoard()
        Board.CmbFundGrp.SetMyValue("F2")
        ' The last row of the list, which has no later row to tick.
        Board.BandedGridView1.SetRowCellValue(1, "chkSelect", True)

        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes), ModalAnswers.Press(DialogResult.OK))
            Board.btnReOpenUP.PerformClick()
            Assert.Equal(2, Answers.Text.Count)
            Assert.EndsWith("Confirm Re-Open? " & vbCrLf & "F2 (29-Mar-2024)", Answers.Text(0))
            Assert.EndsWith("Re-Open" & vbCrLf & "F2 re-opened", Answers.Text(1))
        End Using
        Assert.Contains("v_dtValDate = 29-Mar-2024" & vbLf & "v_sFundList = F2" & vbLf, Server.Request("ReOpenUnitPricing"))
    End Sub

    <Fact>
    Public Sub ReOpenInAMultiClassModeStartsFromTheDayOfTheFirstSelectedRow()
        ' The two closed rows have different dates and are both selected. The confirmation and the
        ' request list them in row order, so the dates start with 28 March from the first row.
        Server.WriteRows("UnitPricingService", "GetMultiClassUnitPricingTrn", New PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable,
            "BaseFundCode=B1;qFundCode=B1;qValDate=2024-03-28;CloseFlag=T", "BaseFundCode=B2;qFundCode=B2;qValDate=2024-03-29;CloseFlag=T")
        Server.WriteData("SettingService", "GetUserItemPermission", "true")
        Server.Start()
        Dim Board As UcRUPProcUnitPricing = Server.OpenScreen("UcRUPProcUnitPricing")
        Board.cboPricingMode.SelectedIndex = 5
        Board.CmbFundGrp.SetMyValue("B1")
        Board.gvMultiClass.SelectRow(0)
        Board.gvMultiClass.SelectRow(1)

        Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes), ModalAnswers.Press(DialogResult.OK))
            Board.btnReOpenUP.PerformClick()
            Assert.EndsWith("Confirm Re-Open? " & vbCrLf & "B1 (28-Mar-2024)" & vbCrLf & "B2 (29-Mar-2024)", Answers.Text(0))
        End Using
        Assert.Contains("v_dtValDate = 28-Mar-2024,29-Mar-2024" & vbLf & "v_sFundList = B1,B2" & vbLf, Server.Request("ReOpenUnitPricing"))
    End Sub

    <Fact>
    Public Sub ReOpenWithNoFundChosenReOpensTheFundsTickedInTheDialog()
        Server.WriteData("SettingService", "GetUserItemPermission", "true")
        ' With no fund chosen, the board opens FormReOpenMultiFund. It lists the closed funds,
        ' fetched with fund code %% and close flag T, and here these are F1 and F2.
        Dim Board As UcRUPProcUnitPricing = OpenBoard()

        ' Shown and TickColumn are captured inside the dialog because the dialog is closed by the
        ' time the Using block ends.
        Dim Shown As Integer = -1
        Dim TickColumn As DataGridViewColumn = Nothing
        Using Answers As New ModalAnswers(
            Sub(Dialog)
                Dim ReOpen As FormReOpenMultiFund = Dialog
                ' Clicked from the dialog's own loop, so that the boxes it opens get their answers.
                ReOpen.BeginInvoke(Sub()
                                       Shown = ReOpen.gvReOpen.RowCount
                                       TickColumn = ReOpen.gcReOpen.Controls.OfType(Of DataGridView)().First().Columns("colchkSelect")
                                       ' Ticking row 1 picks F2, the only fund the re-open sends.
                                       ReOpen.gvReOpen.SetRowCellValue(1, "chkSelect", True)
                                       ReOpen.BtnReOpen.PerformClick()
                                       ReOpen.Close()
                                   End Sub)
            End Sub, ModalAnswers.Press(DialogResult.Yes), ModalAnswers.Press(DialogResult.OK))
            Board.btnReOpenUP.PerformClick()
            ' The dialog's own title is the first text caught, before the confirmation and the
            ' closing message.
            Assert.Equal("Re-Open Unit Pricing", Answers.Text(0))
        End Using

        Assert.Equal(2, Shown)
        Assert.IsType(Of DataGridViewCheckBoxColumn)(TickColumn)
        Assert.Contains("v_sFundCode = %%" & vbLf & "v_sClosesFlag = T", Server.Request("GetUnitPricingTrnByCompanyByState"))
        Assert.Contains("v_dtValDate = 29-Mar-2024" & vbLf & "v_sFundList = F2" & vbLf, Server.Request("ReOpenUnitPricing"))
    End Sub

    <Fact>
    Public Sub JournalSetUpSavesTheEditedGLCodesOfTheGroup()
        ' The answer is a single journal row of group ACR. The GST and multi-class columns come as
        ' empty elements so the columns still exist.
        Server.WriteData("UnitPricingService", "GetUPJournalCalsavoByJournalGrp",
            <DocumentElement><BoAAAUPricingJournalCalsavo><UPricingColName>MngFee</UPricingColName><DebitGLCode>5100</DebitGLCode><CreditGLCode>2100</CreditGLCode>
                <Description>Management fee</Description><JournalGrp>ACR</JournalGrp><GSTFlag>false</GSTFlag><KeyInDate>2024-03-01T00:00:00</KeyInDate><KeyInBy>ADMIN</KeyInBy>
                <GSTDebitGLCode/><GSTCreditGLCode/><GSTFlagField/><SvcNGSTDebitGLCode/><SvcNGSTCreditGLCode/><UPricingGSTColName/><MCJournalFlag>false</MCJournalFlag>
                <MCRExtColName/><MCRExtGSTColName/><UPParamFeeAcrType/></BoAAAUPricingJournalCalsavo></DocumentElement>.ToString())
        Server.WriteData("UnitPricingService", "UpdateUPJournal", "true")
        Dim Board As UcRUPProcUnitPricing = OpenBoard()
        ' The lookup gives GL code 5100 a description for the journal dialog's GL code list.
        Dim Chart As New DataTable("GeneralLookUp")
        Chart.Columns.Add("qGLCode")
        Chart.Columns.Add("Description")
        Chart.Rows.Add("5100", "Management fee expense")
        Dim Written As New IO.StringWriter
        Chart.WriteXml(Written, XmlWriteMode.WriteSchema)
        Server.WriteData("UtilityService", "GetLookUpData", Written.ToString())

        Dim Listed As Integer = -1
        Using Answers As New ModalAnswers(
            Sub(Dialog)
                Dim Journal As FormUnitPricingJournalCalsavo = Dialog
                Journal.BeginInvoke(Sub()
                                        ' Selecting group index 0 loads ACR through
                                        ' GetUPJournalCalsavoByJournalGrp, and Listed records its
                                        ' single row before the edit.
                                        Journal.cmbJournalGrp.SelectedIndex = 0
                                        Listed = Journal.gvUPJournal.RowCount
                                        Journal.gvUPJournal.SetRowCellValue(0, "Description", "Management fee accrual")
                                        Journal.BtnSave.PerformClick()
                                        Journal.Close()
                                    End Sub)
            End Sub, ModalAnswers.Press(DialogResult.OK))
            Board.btnUPJournalCALSAVO.PerformClick()
            Assert.Contains(Answers.Text, Function(Said) Said.EndsWith("Done!"))
        End Using

        Assert.Equal(1, Listed)
        Assert.Contains("v_sJournalGrp = ACR", Server.Request("GetUPJournalCalsavoByJournalGrp"))
        ' Only the edited Description is checked in the update sent.
        Assert.Contains("<Description>Management fee accrual</Description>", Server.Request("UpdateUPJournal"))
    End Sub

End Class
