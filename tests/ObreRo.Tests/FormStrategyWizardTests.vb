Imports ObreRo
Imports Xunit

''' <summary>
''' The strategy wizard lists a strategy's stocks with the cash left over, adds a stock's percentage
''' through FormStrategyPercent and deletes a stock from the row's button.
''' </summary>
Public Class FormStrategyWizardTests

    ''' <summary>
    ''' Gives strategy GROWTH two stocks at 40 and 35 percent, 75 in all, so the cash balance
    ''' checked later is 100 - 75 = 25%.
    ''' </summary>
    Private Shared Sub WriteStocks(ByVal Server As TestServer)
        Server.WriteRows("CALSAVOTranService", "GetStrategyStockByStrategyCode", New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable,
            "qStrategyCode=GROWTH;qStockCode=1155;StrategyPercentage=40", "qStrategyCode=GROWTH;qStockCode=5347;StrategyPercentage=35")
    End Sub

    <Fact>
    Public Sub ListsTheStocksAndAddsOne()
        Using Server As New TestServer
            WriteStocks(Server)
            ' The third argument names the strategy that the screen lists, and the request check
            ' that follows shows GROWTH sent as v_sStrategyCode.
            Server.WritePermission("FormStrategyWizard", "", "GROWTH|Growth")
            Server.Start()
            Dim Screen As FormStrategyWizard = Server.OpenScreen("FormStrategyWizard")
            Assert.Contains("v_sStrategyCode = GROWTH", Server.Request("GetStrategyStockByStrategyCode"))
            Assert.Equal(2, Screen.GridView.RowCount)
            Assert.Equal("Cash Balance: 25%", Screen.LblCashBalance.Text)

            ' The callback gets the dialog that btnNew opens and assigns it to a
            ' FormStrategyPercent. It fills stock 1023 at 20 percent and saves, and the update
            ' request that follows must carry these values with the strategy code and the
            ' signed-in user as KeyInBy.
            Using Answers As New ModalAnswers(Sub(Dialog)
                                                   Dim Percent As FormStrategyPercent = Dialog
                                                   Percent.CmbStockCode.EditValue = "1023"
                                                   Percent.CalcPercentage.EditValue = 20
                                                   Percent.BtnSave.PerformClick()
                                               End Sub)
                Screen.btnNew.PerformClick()
            End Using
            Dim Sent As String = Server.Request("UpdateStrategyStockCalsavo")
            Assert.Contains("<qStrategyCode>GROWTH</qStrategyCode>", Sent)
            Assert.Contains("<qStockCode>1023</qStockCode>", Sent)
            Assert.Contains("<StrategyPercentage>20</StrategyPercentage>", Sent)
            Assert.Contains("<KeyInBy>" & TestServer.UserID & "</KeyInBy>", Sent)
        End Using
    End Sub

    ''' <summary>
    ''' 33.33 + 33.33 + 33.34 = 100.00, so the label must read 0%; if each percentage were cut to a
    ''' whole number, 33 + 33 + 33 = 99 would leave 1%.
    ''' </summary>
    <Fact>
    Public Sub TheCashBalanceKeepsTheFractionsOfThePercentages()
        Using Server As New TestServer
            Server.WriteRows("CALSAVOTranService", "GetStrategyStockByStrategyCode", New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable,
                "qStrategyCode=EVEN;qStockCode=1155;StrategyPercentage=33.33", "qStrategyCode=EVEN;qStockCode=5347;StrategyPercentage=33.33", "qStrategyCode=EVEN;qStockCode=1023;StrategyPercentage=33.34")
            Server.WritePermission("FormStrategyWizard", "", "EVEN|Even")
            Server.Start()
            Dim Screen As FormStrategyWizard = Server.OpenScreen("FormStrategyWizard")
            Assert.Equal("Cash Balance: 0%", Screen.LblCashBalance.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheRowsDeleteButtonDeletesItsStockAfterAYes()
        Using Server As New TestServer
            WriteStocks(Server)
            ' The look-up by strategy and stock answers for 5347, the stock of row 1, whose delete
            ' button the test presses.
            Server.WriteRows("CALSAVOTranService", "GetStrategyStockByStrategyCodeStockCode", New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable,
                "qStrategyCode=GROWTH;qStockCode=5347;StrategyPercentage=35")
            Server.WritePermission("FormStrategyWizard", "", "GROWTH|Growth")
            Server.Start()
            Dim Screen As FormStrategyWizard = Server.OpenScreen("FormStrategyWizard")
            Dim Grid As DataGridView = Screen.GridStrategy.Controls.OfType(Of DataGridView)().First()
            ' Makes column 2 of row 1 current and opens it for editing so that its editing control
            ' exists. It returns the last Button found among that control's descendants, which is
            ' Delete, since the buttons stand as Edit then Delete.
            Dim Delete = Function() As Button
                             Grid.CurrentCell = Grid(2, 1)
                             Grid.BeginEdit(True)
                             Return Descendants(Grid.EditingControl).OfType(Of Button)().Last()
                         End Function

            ' Answering No must send no update, so the update request stays empty.
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.No))
                Delete().PerformClick()
            End Using
            Assert.Equal("", Server.Request("UpdateStrategyStockCalsavo"))

            ' the refill after the delete lists the stock left, laid out while the button cell is open
            Server.WriteRows("CALSAVOTranService", "GetStrategyStockByStrategyCode", New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable,
                "qStrategyCode=GROWTH;qStockCode=1155;StrategyPercentage=40")
            ' With Yes, the screen looks up GROWTH/5347, sends an update and refills from the
            ' one-row answer written above. The grid must end with one row and the button cell no
            ' longer in edit mode.
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes))
                Delete().PerformClick()
            End Using
            Dim Asked As String = Server.Request("GetStrategyStockByStrategyCodeStockCode")
            Assert.Contains("v_sStrategyCode = GROWTH", Asked)
            Assert.Contains("v_sStockCode = 5347", Asked)
            Assert.NotEqual("", Server.Request("UpdateStrategyStockCalsavo"))
            Assert.Equal(1, Grid.RowCount)
            Assert.False(Grid.IsCurrentCellInEditMode)
        End Using
    End Sub

    ''' <summary>
    ''' Unlike the test above, no edit is opened. The button cell shows an empty formatted value,
    ''' and a mouse click at a point inside it must reach the Delete button.
    ''' </summary>
    <Fact>
    Public Sub AClickOnTheLastRowsDeleteButtonDeletesItsStock()
        Using Server As New TestServer
            WriteStocks(Server)
            Server.WriteRows("CALSAVOTranService", "GetStrategyStockByStrategyCodeStockCode", New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable,
                "qStrategyCode=GROWTH;qStockCode=5347;StrategyPercentage=35")
            Server.WritePermission("FormStrategyWizard", "", "GROWTH|Growth")
            Server.Start()
            Dim Screen As FormStrategyWizard = Server.OpenScreen("FormStrategyWizard")
            Dim Grid As DataGridView = Screen.GridStrategy.Controls.OfType(Of DataGridView)().First()
            Assert.Equal("", Grid(2, 1).FormattedValue)
            Server.WriteRows("CALSAVOTranService", "GetStrategyStockByStrategyCode", New PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable,
                "qStrategyCode=GROWTH;qStockCode=1155;StrategyPercentage=40")

            ' the buttons stand at the cell's left, Edit then Delete
            Dim Cell As Drawing.Rectangle = Grid.GetCellDisplayRectangle(2, 1, False)
            Using Answers As New ModalAnswers(ModalAnswers.Press(DialogResult.Yes))
                ' The point is 27 pixels in from the cell's left edge at half its height, which
                ' the test takes to fall on Delete, the second of the two buttons.
                ClickAt(Grid, New Drawing.Point(Cell.Left + 27, Cell.Top + Cell.Height \ 2))
                ' Exactly one prompt is expected, the delete confirmation, before the look-up for
                ' 5347 and the refill to one row.
                Assert.Equal({"Delete: Are you sure you want to delete ?"}, Answers.Text)
            End Using
            Assert.Contains("v_sStockCode = 5347", Server.Request("GetStrategyStockByStrategyCodeStockCode"))
            Assert.Equal(1, Grid.RowCount)
        End Using
    End Sub

    ''' <summary>
    ''' Walks the tree depth first, each child followed by all of its own descendants, so Last() on
    ''' the result gives the last control in that order.
    ''' </summary>
    Private Shared Function Descendants(ByVal Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control)().SelectMany(Function(Child) {Child}.Concat(Descendants(Child)))
    End Function

End Class
