Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports ObreRo
Imports Xunit

''' <summary>The cash-flow screen: a currency's cash flows of the business date, their settlement legs saved, the cash flow regenerated, the grid exported.</summary>
Public Class UCRCCashFlowManagementTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own TestServer, because xUnit builds a new instance of the class for
    ''' every test; the constructor fills it with canned replies before starting it.
    ''' </summary>
    Private ReadOnly Server As New TestServer
    ''' <summary>
    ''' Yes is one delegate shared by all tests; passed to ModalAnswers, it presses Yes on the
    ''' confirmation that save and regenerate put up before they call the server.
    ''' </summary>
    Private Shared ReadOnly Yes As Action(Of Form) = ModalAnswers.Press(DialogResult.Yes)

    ''' <summary>
    ''' Every test starts from the same server state: permission for the screen, a business date, a
    ''' company setting of USD, two USD cash flows, and a successful update reply.
    ''' </summary>
    Public Sub New()
        Server.WritePermission("UCRCCashFlowManagement")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-15")
        Server.WriteData("UtilityService", "GetCompanySetting", "USD")
        ' Reply order sets grid order: C1 (a buy of -1000, fund PS0001) is row 0 and C2 (a sell of
        ' 2500, fund PS0002) is row 1, both with leg flag 0, which the leg test reads back.
        Server.WriteData("CashService", "GetCashFlowTrnByBizDateNStockCurr",
            <DocumentElement>
                <aaDORDAVIOCashFlowTrn><qCshID>C1</qCshID><qTranID>T1</qTranID><qFundCode>PS0001</qFundCode><qTrnCode>PB</qTrnCode><StockCurrency>USD</StockCurrency><AmountSC>-1000</AmountSC><Type>Buy</Type><SettlementLegFlag>0</SettlementLegFlag></aaDORDAVIOCashFlowTrn>
                <aaDORDAVIOCashFlowTrn><qCshID>C2</qCshID><qTranID>T2</qTranID><qFundCode>PS0002</qFundCode><qTrnCode>PS</qTrnCode><StockCurrency>USD</StockCurrency><AmountSC>2500</AmountSC><Type>Sell</Type><SettlementLegFlag>0</SettlementLegFlag></aaDORDAVIOCashFlowTrn>
            </DocumentElement>.ToString())
        ' A "true" reply lets the save path reach its success message.
        Server.WriteData("CashService", "UpdateCashFlowTrn", "true")
        Server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The server is closed inside ModalAnswers so that a dialog raised while it shuts down
        ' does not hold up the test.
        Using Answers As New ModalAnswers()
            Server.Dispose()
        End Using
    End Sub

    Private Function OpenScreen() As UCRCCashFlowManagement
        Dim Screen As UCRCCashFlowManagement = Nothing
        ' Opening happens in its own ModalAnswers block, so messages shown while the screen loads
        ' never reach a test's later Answers.Text.
        Using Answers As New ModalAnswers()
            Screen = Server.OpenScreen("UCRCCashFlowManagement")
        End Using
        Return Screen
    End Function

    ''' <summary>Types Value into the grid's cell as the user does; returns whether the grid took it.</summary>
    Private Function TypeIntoCell(ByVal Screen As UCRCCashFlowManagement, ByVal Row As Integer, ByVal Column As Integer, ByVal Value As Object) As Boolean
        ' grdTrn hosts a WinForms DataGridView, and the helper works on that inner grid rather
        ' than on the wrapper.
        Dim Grid As DataGridView = Screen.grdTrn.Controls.OfType(Of DataGridView)().First()
        ' The DataGridView indexer takes the column first and then the row.
        Grid.CurrentCell = Grid(Column, Row)
        ' Passing True selects the cell's whole text, so the new value replaces it rather than
        ' being added to it.
        Grid.BeginEdit(True)
        ' The value is set on the BaseEdit inside the editing control, with no keystrokes, so only
        ' the commit path's checks are exercised.
        CType(Grid.EditingControl.Controls(0), BaseEdit).EditValue = Value
        ' EndEdit returns False when the cell refuses to commit; the refused-leg test depends on
        ' that False.
        Return Grid.EndEdit()
    End Function

    <Fact>
    Public Sub LoadShowsTheCurrencysCashFlowsOfTheBusinessDate()
        Dim Screen As UCRCCashFlowManagement = OpenScreen()
        Screen.cmbCurrency.SetMyValue("USD")

        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers()
            ' Only this click's messages go into Shown, and the load is expected to end in exactly
            ' one "Done" message.
            Screen.btnLoadAll.PerformClick()
            Shown = Answers.Text
        End Using

        ' The journal entry shows what the load sent: the chosen currency, the business date as
        ' midnight, cycle 0, and "%%" as the fund code.
        Assert.Contains("CashService GetCashFlowTrnByBizDateNStockCurr" & Environment.NewLine & "    (header) UserName = TESTER" & Environment.NewLine &
                        "    v_sStockCurr = USD" & Environment.NewLine & "    v_dtBizDate = 2024-03-15T00:00:00" & Environment.NewLine & "    v_iCycle = 0" & Environment.NewLine & "    sFundCode = %%", Server.Journal)
        ' Both canned rows appear, in reply order, so row 1 is PS0002.
        Assert.Equal(2, Screen.grdCashFlowTrn.RowCount)
        Assert.Equal("PS0002", Screen.grdCashFlowTrn.GetRowCellValue(1, "qFundCode"))
        ' The Selection column that the grid adds starts unticked.
        Assert.Equal(False, Screen.grdCashFlowTrn.GetRowCellValue(1, "Selection"))
        Assert.Equal({"Done: Done"}, Shown)
    End Sub

    <Fact>
    Public Sub SaveSendsTheSettlementLegOfEachTickedRow()
        Dim Screen As UCRCCashFlowManagement = OpenScreen()
        ' Column 2 of row 1 (C2) is the settlement leg; it is set to 1, which comes back as
        ' v_iSettlementLeg = 1.
        Assert.True(TypeIntoCell(Screen, 1, 2, "1"))
        ' the row is ticked by a click on its Select check box
        ClickCellAndType(Screen.grdTrn.Controls.OfType(Of DataGridView)().First(), 1, 0, "")

        Dim Shown As List(Of String)
        ' Yes answers the save confirmation, so Shown(0) is the question and Shown(1) is the
        ' result.
        Using Answers As New ModalAnswers(Yes)
            Screen.btnSave.PerformClick()
            Shown = Answers.Text
        End Using

        Assert.Contains("CashService UpdateCashFlowTrn" & Environment.NewLine & "    (header) UserName = TESTER" & Environment.NewLine & "    v_sCshID = C2" & Environment.NewLine & "    v_iSettlementLeg = 1", Server.Journal)
        ' C1 was never ticked, so it must not be sent at all.
        Assert.DoesNotContain("v_sCshID = C1", Server.Journal)
        Assert.Equal("Saved: record(s) saved.", Shown(1))
        ' the grid is loaded again, with nothing ticked
        Assert.Equal(False, Screen.grdCashFlowTrn.GetRowCellValue(1, "Selection"))
    End Sub

    <Fact>
    Public Sub SaveWithNoRowTickedSavesNothing()
        Dim Screen As UCRCCashFlowManagement = OpenScreen()

        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers(Yes)
            ' Yes is offered, yet the save stops with its own message and no update reaches the
            ' server.
            Screen.btnSave.PerformClick()
            Shown = Answers.Text
        End Using

        Assert.Equal("No record selected.: No record selected.", Shown(1))
        Assert.DoesNotContain("UpdateCashFlowTrn", Server.Journal)
    End Sub

    <Fact>
    Public Sub ASettlementLegOtherThanMinusOneZeroOrOneIsRefused()
        Dim Screen As UCRCCashFlowManagement = OpenScreen()

        ' A leg of 2 falls outside -1, 0 and 1, so the commit is refused and the helper returns
        ' False.
        Assert.False(TypeIntoCell(Screen, 0, 2, "2"))

        ' The bound row keeps the 0 from the canned reply.
        Assert.Equal(0, Screen.grdCashFlowTrn.GetRowCellValue(0, "SettlementLegFlag"))
        Dim Grid As DataGridView = Screen.grdTrn.Controls.OfType(Of DataGridView)().First()
        Assert.Equal(Screen.strMsgSettlementLegError, Grid.CurrentCell.ErrorText)
        ' Escape takes the editor and the reason away; a good value typed then is taken
        Assert.True(Grid.EditingControl.PreProcessMessage(Message.Create(Grid.EditingControl.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)))
        Assert.False(Grid.EditingControl.Visible)
        Assert.Equal("", Grid.CurrentCell.ErrorText)
        ' Once the error is cleared, a valid leg commits and reaches the bound row as 1.
        Assert.True(TypeIntoCell(Screen, 0, 2, "1"))
        Assert.Equal(1, Screen.grdCashFlowTrn.GetRowCellValue(0, "SettlementLegFlag"))
    End Sub

    <Fact>
    Public Sub RegenerateRunsTheCashFlowOfTheCycleChosen()
        Dim Screen As UCRCCashFlowManagement = OpenScreen()
        Dim Shown As List(Of String)
        Using Answers As New ModalAnswers()
            ' No cycle is chosen yet, so the click shows nothing and sends no generation request.
            Screen.btnGenerateCashFlow.PerformClick()
            Shown = Answers.Text
        End Using
        Assert.Empty(Shown)
        Assert.DoesNotContain("SodGenTranCsh", Server.Journal)

        ' Index 1 of the cycle combo is sent as v_iStkCycle = 1.
        Screen.cmbCycle.SelectedIndex = 1
        Using Answers As New ModalAnswers(Yes)
            Screen.btnGenerateCashFlow.PerformClick()
            Shown = Answers.Text
        End Using

        Assert.Contains("ProcessingService SodGenTranCsh" & Environment.NewLine & "    (header) UserName = TESTER" & Environment.NewLine & "    v_iStkCycle = 1", Server.Journal)
        Assert.Equal("Done: Cash Flow Regenerated", Shown(1))
        ' After regeneration the transaction grid's data source is cleared.
        Assert.Null(Screen.grdTrn.DataSource)
    End Sub

    <Fact>
    Public Sub ExportWritesTheGridToTheFileChosen()
        Dim Screen As UCRCCashFlowManagement = OpenScreen()
        Dim FileName As String = Path.Combine(Server.DataFolder, "CashFlow.xls")

        ' PickFile answers the save-file dialog with this path.
        Using Answers As New ModalAnswers(ModalAnswers.PickFile(FileName))
            Screen.btnExport.PerformClick()
        End Using

        Dim Text As String = File.ReadAllText(FileName)
        ' Text from both rows (PS0001 from row 0, C2 from row 1) shows that the whole grid was
        ' written out.
        Assert.Contains("PS0001", Text)
        Assert.Contains("C2", Text)
    End Sub

End Class
