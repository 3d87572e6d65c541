Imports ObreRo
Imports PelnoVik.RS_WelneRio.DsProGenBo
Imports Xunit

''' <summary>
''' The edit/reversal wizard, opened from its permission row: a fund's bond transaction of the
''' accounting date found, chosen and reversed with its related transactions, the position then
''' rolled from the earliest trade date.
''' </summary>
Public Class FormEditReversalWizardTests

    ''' <summary>
    ''' Collects every Button nested anywhere under the wizard control, depth first, and clicks the
    ''' first whose text matches. The default presses "Next &gt;"; "&lt; Back" or "Finish" are
    ''' passed when needed. First throws if no button has that text.
    ''' </summary>
    Private Shared Sub PressNext(ByVal Wizard As FormEditReversalWizard, Optional ByVal Text As String = "Next >")
        Dim Buttons As New List(Of Button)
        ' The lambda calls itself through the variable Add, which has been assigned by the time
        ' the lambda first runs.
        Dim Add As Action(Of Control) = Sub(Parent)
                                            For Each Child As Control In Parent.Controls
                                                If TypeOf Child Is Button Then Buttons.Add(Child)
                                                Add(Child)
                                            Next
                                        End Sub
        Add(Wizard.WizardEditReversalTran)
        Buttons.First(Function(Pressed) Pressed.Text = Text).PerformClick()
    End Sub

    <Fact>
    Public Sub AFundsBondTransactionIsReversedWithItsRelatedTransactions()
        Using Server As New TestServer
            Server.WritePermission("FormEditReversalWizard")
            ' Shared setup of the wizard tests: roll check date 2024-03-01, business date
            ' 2024-03-15, and one bond transaction B0002 whose master buy is B0001.
            Server.WriteData("UtilityService", "getRollCheckDate", "2024-03-01")
            Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
            Server.WriteRows("WelneRioService", "GetTrnbyFundStockTradeDTProdType", New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable,
                "qEventTrxID=B0002;MasterBuyID=B0001;qFundCode=F1;qStockCode=BND1;AccDate=2024-03-12")
            Dim Related As String = "qFundCode=F1;qStockCode=BND1;MasterBuyID=B0001;qTrnCode=BS;LCD=2024-01-01;NCD=2024-07-01;ExchgRateSF=1;AccDate=2024-03-12;"
            ' The master buy B0001 has two related transactions, traded on 2024-03-12 and
            ' 2024-03-11. The earlier date is the one the roll is expected to start from.
            Server.WriteRows("WelneRioService", "GetTrnbyMstBuyIDAccDate", New LorvoVexPositionTrnDataTable,
                Related & "qEventTrxID=B0002;TradeDate=2024-03-12",
                Related & "qEventTrxID=B0003;TradeDate=2024-03-11")
            Server.Start()
            Dim Wizard As FormEditReversalWizard = Server.OpenScreen("FormEditReversalWizard")
            PressNext(Wizard)
            ' The first Next lands on a page whose product is preset to BND.
            Assert.Equal("BND", Wizard.CmbProduct.EditValue)
            ' the product shows though it can't be typed over, and the action's popup shows its last row whole
            Dim Product As TextBox = Wizard.CmbProduct.Controls.OfType(Of TextBox)().Single()
            Assert.Equal("BND", Product.Text)
            Assert.True(Product.Visible AndAlso Product.ReadOnly)
            Wizard.CmbStep2Action.ShowPopup()
            Dim Popup As Control = Wizard.CmbStep2Action.PopupWindow
            Dim Actions As ListBox = Popup.Controls.OfType(Of ListBox)().Single()
            ' The bottom of the last item, offset by the list's top, must fit within the popup's
            ' client height.
            Assert.True(Actions.Top + Actions.GetItemRectangle(Actions.Items.Count - 1).Bottom <= Popup.ClientSize.Height)
            Popup.Hide()
            ' Action 1 is the one this test reverses with; action 0 is used in the face value
            ' test.
            Wizard.CmbStep2Action.SelectedIndex = 1
            Wizard.cmbOptions.SelectedIndex = 0
            Wizard.CmbStep3Fund.SetMyValue("F1")

            PressNext(Wizard)
            ' The search is sent with the chosen fund, and the wizard shows the transaction
            ' selection page.
            Assert.Contains("v_sFund = F1", Server.Request("GetTrnbyFundStockTradeDTProdType"))
            Assert.Same(Wizard.PgTrnSelection, Wizard.WizardEditReversalTran.SelectedPage)
            Wizard.gvTransaction.FocusedRowHandle = 0
            PressNext(Wizard)
            ' The related list is fetched by the master buy ID of the focused row, B0001.
            Assert.Contains("v_sMstBuyID = B0001", Server.Request("GetTrnbyMstBuyIDAccDate"))
            ' Index 0 keeps all related rows, whereas index 1 in the next test keeps only the
            ' chosen one. The single OK answers the confirmation before the status page.
            Wizard.rgpSelection.SelectedIndex = 0
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.OK))
                PressNext(Wizard)
            End Using
            Assert.Same(Wizard.PgStatus, Wizard.WizardEditReversalTran.SelectedPage)

            Using New ModalAnswers
                ' Both related transactions, B0002 and B0003, are reversed, and the bond position
                ' is rolled from 2024-03-11 with master buy B0001.
                Wizard.btnRun.PerformClick()
            End Using
            Assert.Contains("v_sTranID = B0002", Server.Journal)
            Assert.Contains("v_sTranID = B0003", Server.Request("TranReverse"))
            Dim Rolled As String = Server.Request("RollBondService")
            Assert.Contains("2024-03-11", Rolled)
            Assert.Contains("B0001", Rolled)
            Assert.Equal(100.0, Wizard.gvStatus.GetRowCellValue(1, "Status"))
        End Using
    End Sub

    <Fact>
    Public Sub TheRelatedListShowsAllItsRowsAgainAfterTheSelectedOnlyConfirmationIsRefused()
        Using Server As New TestServer
            Server.WritePermission("FormEditReversalWizard")
            Server.WriteData("UtilityService", "getRollCheckDate", "2024-03-01")
            Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
            Server.WriteRows("WelneRioService", "GetTrnbyFundStockTradeDTProdType", New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable,
                "qEventTrxID=B0002;MasterBuyID=B0001;qFundCode=F1;qStockCode=BND1;AccDate=2024-03-12")
            ' These related rows carry no trade dates, since only row counts are checked.
            Dim Related As String = "qFundCode=F1;qStockCode=BND1;MasterBuyID=B0001;qTrnCode=BS;LCD=2024-01-01;NCD=2024-07-01;AccDate=2024-03-12;"
            Server.WriteRows("WelneRioService", "GetTrnbyMstBuyIDAccDate", New LorvoVexPositionTrnDataTable, Related & "qEventTrxID=B0002", Related & "qEventTrxID=B0003")
            Server.Start()
            Dim Wizard As FormEditReversalWizard = Server.OpenScreen("FormEditReversalWizard")
            PressNext(Wizard)
            Wizard.CmbStep2Action.SelectedIndex = 1
            Wizard.cmbOptions.SelectedIndex = 0
            Wizard.CmbStep3Fund.SetMyValue("F1")
            PressNext(Wizard)
            Wizard.gvTransaction.FocusedRowHandle = 0
            PressNext(Wizard)
            ' only the chosen B0002 is ticked; the confirmation of it alone is refused, then given and left by Back
            Wizard.rgpSelection.SelectedIndex = 1
            Using New ModalAnswers(ModalAnswers.Press(DialogResult.Cancel))
                PressNext(Wizard)
            End Using
            ' Refusing the confirmation keeps the wizard on the related list with both rows still
            ' there.
            Assert.Equal(2, Wizard.gvRelatedTrnEdit.RowCount)
            Using New ModalAnswers(ModalAnswers.Press(DialogResult.OK))
                PressNext(Wizard)
            End Using
            ' Accepting it moves on with just the chosen row.
            Assert.Equal(1, Wizard.gvStatus.RowCount)
            PressNext(Wizard, "< Back")
            ' Going back restores the full list of two rows.
            Assert.Equal(2, Wizard.gvRelatedTrnEdit.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub AFaceValueEditedOnTheRelatedListKeepsTheTransactionsYield()
        Using Server As New TestServer
            Server.WritePermission("FormEditReversalWizard")
            Server.WriteData("UtilityService", "getRollCheckDate", "2024-03-01")
            Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
            Server.WriteRows("WelneRioService", "GetTrnbyFundStockTradeDTProdType", New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable,
                "qEventTrxID=B0002;MasterBuyID=B0001;qFundCode=F1;qStockCode=BND1;AccDate=2024-03-12")
            Server.WriteRows("WelneRioService", "GetTrnbyMstBuyIDAccDate", New LorvoVexPositionTrnDataTable,
                "qFundCode=F1;qStockCode=BND1;MasterBuyID=B0001;qTrnCode=BB;LCD=2024-01-01;NCD=2024-07-01;AccDate=2024-03-12;qEventTrxID=B0002;UnitFaceValue=500000;TranPrice=98.5;TranYTM=4.25")
            Server.Start()
            Dim Wizard As FormEditReversalWizard = Server.OpenScreen("FormEditReversalWizard")
            PressNext(Wizard)
            Wizard.CmbStep2Action.SelectedIndex = 0
            Wizard.cmbOptions.SelectedIndex = 0
            Wizard.CmbStep3Fund.SetMyValue("F1")
            PressNext(Wizard)
            Wizard.gvTransaction.FocusedRowHandle = 0
            PressNext(Wizard)
            Assert.Same(Wizard.PgRelatedTrn, Wizard.WizardEditReversalTran.SelectedPage)

            ' a new face value recomputes the cost at the same price; the yield stays as it was
            Wizard.gvRelatedTrnEdit.FocusedRowHandle = 0
            Wizard.gvRelatedTrnEdit.SetFocusedRowCellValue("UnitFaceValue", 600000D)
            ' 600000 × 98.5 / 100 = 591000, the cost at the unchanged price; the old face value of
            ' 500000 gave 492500.
            Assert.Equal(591000D, CDec(Wizard.gvRelatedTrnEdit.GetFocusedRowCellValue("CostSC")))
            Assert.Equal(4.25D, CDec(Wizard.gvRelatedTrnEdit.GetFocusedRowCellValue("TranYTM")))
        End Using
    End Sub

    ''' <summary>A left click on a cell of a grid, as the mouse sends it.</summary>
    Private Shared Sub ClickCell(ByVal Grid As DataGridView, ByVal Column As Integer, ByVal Row As Integer)
        ' The click lands at the middle of the cell's visible rectangle. Column -1 gives the row
        ' header, which is where the detail [+] is clicked below.
        Dim Cell As Drawing.Rectangle = Grid.GetCellDisplayRectangle(Column, Row, False)
        ' The mouse position is packed as lParam: y in the high 16 bits, x in the low 16.
        Dim At As New IntPtr((Cell.Top + Cell.Height \ 2) << 16 Or (Cell.Left + Cell.Width \ 2))
        ' WndProc is protected, so it is reached by reflection and fed the two messages directly.
        Dim WndProc As Reflection.MethodInfo = GetType(DataGridView).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' &H201 is WM_LBUTTONDOWN with MK_LBUTTON (1) held, and &H202 is WM_LBUTTONUP; together
        ' they make one left click.
        WndProc.Invoke(Grid, {Message.Create(Grid.Handle, &H201, New IntPtr(1), At)})
        WndProc.Invoke(Grid, {Message.Create(Grid.Handle, &H202, IntPtr.Zero, At)})
    End Sub

    <Fact>
    Public Sub TheSettlementsTickedInTheTransactionsDetailRowsAreReversed()
        Using Server As New TestServer
            Server.WritePermission("FormEditReversalWizard")
            Server.WriteData("UtilityService", "getRollCheckDate", "2024-03-01")
            Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
            Server.WriteRows("WelneRioService", "GetTrnbyFundStockTradeDTProdType", New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable,
                "qEventTrxID=B0002;SettleID=S1;qFundCode=F1", "qEventTrxID=B0003;SettleID=S2;qFundCode=F1", "qEventTrxID=B0004;SettleID=S3;qFundCode=F1")
            Server.WriteRows("WelneRioService", "GetSettlement4Reversal", New LorvoVexSettlementTrnDataTable,
                "qSettleID=S1;AccDate=2024-03-12", "qSettleID=S2;AccDate=2024-03-13", "qSettleID=S3;AccDate=2024-03-14")
            Server.Start()
            Dim Wizard As FormEditReversalWizard = Server.OpenScreen("FormEditReversalWizard")
            PressNext(Wizard)
            Wizard.CmbStep2Action.SelectedIndex = 1
            ' With chkSettOnly ticked, the reversals go to SettReverse by settlement ID, as the
            ' checks at the end show.
            Wizard.chkSettOnly.Checked = True
            Wizard.CmbStep3Fund.SetMyValue("F1")
            PressNext(Wizard)

            ' the first two transactions (below their group row) open their settlements beneath by their [+], and these are ticked there
            Dim Transactions As DataGridView = Wizard.gcTransaction.Controls.OfType(Of DataGridView)().First()
            For Row As Integer = 1 To 2
                ClickCell(Transactions, -1, Row)
                ' The detail grid of the expanded row is found as the DataGridView of the
                ' GridControl under gcTransaction. It holds the one settlement of that
                ' transaction.
                Dim Settlements As DataGridView = Wizard.gcTransaction.Controls.OfType(Of DevExpress.XtraGrid.GridControl)().Single().Controls.OfType(Of DataGridView)().First()
                Assert.Equal(1, Settlements.RowCount)
                ' Clicking column 0 of its only row ticks that settlement.
                ClickCell(Settlements, 0, 0)
            Next
            PressNext(Wizard)
            ' Ticking settlements in the detail rows is enough to leave the selection page for the
            ' status page.
            Assert.Same(Wizard.PgStatus, Wizard.WizardEditReversalTran.SelectedPage)
            Using New ModalAnswers
                PressNext(Wizard)
                PressNext(Wizard, "Finish")
            End Using
            Assert.Contains("v_sSettleID = S1", Server.Journal)
            Assert.Contains("v_sSettleID = S2", Server.Request("SettReverse"))
            ' S3's transaction was never expanded, so its settlement was not ticked and is not
            ' reversed.
            Assert.DoesNotContain("v_sSettleID = S3", Server.Journal)
        End Using
    End Sub

End Class
