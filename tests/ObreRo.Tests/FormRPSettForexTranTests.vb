Imports ObreRo
Imports Xunit

''' <summary>
''' The forex settlement picker, opened as its caller opens it: the transactions of a currency pair
''' with their settlement amounts, of which the ticked ones are handed back.
''' </summary>
Public Class FormRPSettForexTranTests

    <Fact>
    Public Sub TickedTransactionsAreHandedBackWithTheirSettlementAmounts()
        Using Server As New TestServer
            Server.Start()
            Dim Transactions As New DataTable
            Transactions.Columns.Add("qStockCode")
            Transactions.Columns.Add("qFundCode")
            Transactions.Columns.Add("PayDate", GetType(Date))
            Transactions.Columns.Add("SCNetProceed2", GetType(Double))
            Transactions.Columns.Add("StockCurrency")
            Transactions.Columns.Add("FXCP")
            Transactions.Rows.Add("MAYBANK", "FUND01", #3/28/2024#, 1000.0, "MYR")
            Transactions.Rows.Add("APPLE", "FUND01", #3/28/2024#, 4500.0, "USD")
            Dim Picker As New FormRPSettForexTran(Transactions, "USD/MYR", #3/28/2024#, 4.5, "CP01")
            Picker.Show()

            ' A stock in the pair's second currency settles in the first, any other in the second.
            Assert.Equal("USD", Picker.gcForexTrnView.GetRowCellValue(0, "SettCurrency"))
            Assert.Equal(222.22, Picker.gcForexTrnView.GetRowCellValue(0, "SettleAmt"))
            Assert.Equal("MYR", Picker.gcForexTrnView.GetRowCellValue(1, "SettCurrency"))
            Assert.Equal(1000.0, Picker.gcForexTrnView.GetRowCellValue(1, "SettleAmt"))
            Picker.gcForexTrnView.SetRowCellValue(1, "SelectionFX", True)
            Picker.btnSave.PerformClick()

            Dim Picked As DataView = Picker.ReturnForexDT().DefaultView
            Assert.Equal(1, Picked.Count)
            Assert.Equal("APPLE", Picked(0)("qStockCode"))
            Assert.Equal("CP01", Picked(0)("FXCP"))
            Assert.Equal(4.5, Picked(0)("ExchangeRate"))
        End Using
    End Sub

End Class
