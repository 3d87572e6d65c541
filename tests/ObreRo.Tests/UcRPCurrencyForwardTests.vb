Imports System.IO
Imports ObreRo
Imports Xunit

''' <summary>
''' The front-office currency forward screen: deals keyed in its grid, or imported from a workbook,
''' checked against the limit engine's veto and saved as forward orders.
''' </summary>
Public Class UcRPCurrencyForwardTests
    Implements IDisposable

    ''' <summary>
    ''' Drives the front-office currency forward screen against a TestServer built afresh for each
    ''' test; the constructor writes the shared service answers before OpenScreen starts the server.
    ''' Deals are either keyed into the first grid row by KeyInDeal or imported from a workbook.
    ''' WriteWorkbook builds that workbook through Excel interop from OpeningDeal rows. Each test
    ''' then checks the veto, the settled amount, the valuation code or the UpdateFoCurOrdTrn
    ''' payload. A test overrides an answer by writing it again before OpenScreen, as the veto and
    ''' company setting tests do.
    ''' </summary>
    Private ReadOnly Server As New TestServer

    Public Sub New()
        ' One answer serves every company setting: no wholesale, no second cycle.
        Server.WriteData("UtilityService", "GetCompanySetting", "0")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-28")
        ' This working day answer, 29 March, is the date at the end of the valuation code in the
        ' holdings test.
        Server.WriteData("UtilityService", "GetWorkDay", "2024-03-29")
        Server.WriteData("UtilityService", "CheckRecExist", "true")
        Server.WriteData("UtilityService", "GetFendarenRunNo", "FWD0001")
        Server.WriteData("JALVIVIKService", "CheckEODFlag", "true")
        Server.WriteData("LimitEngineService", "GetVetoByFundStock", "true")
        Server.WritePermission("UcRPCurrencyForward")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub

    Private Function OpenScreen() As UcRPCurrencyForward
        Server.Start()
        Return Server.OpenScreen("UcRPCurrencyForward")
    End Function

    ''' <summary>Counterparty CP01, pair USD/MYR hedged in USD, reference price 4.5, one fund row.</summary>
    Private Sub KeyInDeal(ByVal Screen As UcRPCurrencyForward, ByVal FundCode As String)
        Screen.cmbFI.EditValue = "CP01"
        Screen.cmbCurrPair.EditValue = "USD/MYR"
        Screen.cmbHedgeCurr.EditValue = "USD"
        Screen.CalcListRefPrice.Value = 4.5D
        ' The fund and face value go into grid row 0, the row each test reads back.
        Screen.GridView1.SetRowCellValue(0, "qFundCode", FundCode)
        Screen.GridView1.SetRowCellValue(0, "DEV_FaceValue", 1000000.0)
    End Sub

    <Fact>
    Public Sub DealKeyedInIsSavedAsAnOpeningOrder()
        Dim Screen As UcRPCurrencyForward = OpenScreen()
        KeyInDeal(Screen, "FUND01")

        Dim Shown As List(Of String) = Click(Screen.btnSave)

        Assert.Equal({MainMdl.MYLanguage.Str_Successful & ": " & MainMdl.MYLanguage.Str_RecordSaved}, Shown)
        Dim Sent As String = Server.Request("UpdateFoCurOrdTrn")
        Assert.Contains("<qFundCode>FUND01</qFundCode>", Sent)
        Assert.Contains("<qTrnCode>WO</qTrnCode>", Sent)
        Assert.Contains("<qStockCode>DCF*USD*MYR*CP01</qStockCode>", Sent)
        Assert.Contains("<DEV_FaceValue>1000000</DEV_FaceValue>", Sent)
        Assert.Contains("<RefPriceRetail>4.5</RefPriceRetail>", Sent)
        ' An emptied counterparty cash field shows the form was cleared after the save.
        Assert.Equal("", Screen.txtCshCP.Text)
    End Sub

    <Fact>
    Public Sub DealOfAFundThatFailsTheVetoIsNotSaved()
        Server.WriteData("LimitEngineService", "GetVetoByFundStock", "false")
        ' The .Veto answer supplies the reason text that follows the false result.
        Server.WriteData("LimitEngineService", "GetVetoByFundStock.Veto", "Limit FX01 breached")
        Dim Screen As UcRPCurrencyForward = OpenScreen()
        KeyInDeal(Screen, "FUND01")

        Dim Shown As List(Of String) = Click(Screen.btnSave)

        ' The row's veto error joins the result and the reason with " - ", the veto request
        ' carries the deal's stock code, and the message counts rows from 1.
        Assert.Equal("False - Limit FX01 breached", Screen.GridView1.GetRowCellValue(0, "VetoErr"))
        Assert.Contains("StockCode = DCF*USD*MYR*CP01", Server.Request("GetVetoByFundStock"))
        Assert.Equal({MainMdl.MYLanguage.Hdr_Error & ": Row 1 - " & MainMdl.MYLanguage.Str_VetoFailed}, Shown)
        Assert.Equal("", Server.Request("UpdateFoCurOrdTrn"))
    End Sub

    <Fact>
    Public Sub DealKeyedInAfterTheHoldingsWereClosedUnpickedGetsItsValuationCode()
        Dim Screen As UcRPCurrencyForward = OpenScreen()
        ' The holdings list is closed without a pick. The deal keyed in afterwards must still get
        ' its valuation code, dated with the GetWorkDay answer of 29 March.
        Click(Screen.btnListHolding, Sub(Holdings) Holdings.Close())
        KeyInDeal(Screen, "FUND01")

        Assert.Equal("DCF*USD*MYR*CP01*29032024", Screen.txtValCode.Text)
        Click(Screen.btnSave)
        Assert.Contains("<ValCode>DCF*USD*MYR*CP01*29032024</ValCode>", Server.Request("UpdateFoCurOrdTrn"))
    End Sub

    <Fact>
    Public Sub WholesaleRowHedgedInTheSecondCurrencyIsSettledBeforeTheWholesalePriceIsEntered()
        ' Writing 1 replaces the constructor's 0 for every company setting the screen reads.
        Server.WriteData("UtilityService", "GetCompanySetting", "1")
        Dim Screen As UcRPCurrencyForward = OpenScreen()
        Screen.cmbFI.EditValue = "CP01"
        Screen.cmbCurrPair.EditValue = "USD/MYR"
        Screen.cmbHedgeCurr.EditValue = "MYR"
        Screen.CalcExRateBnk.Value = 4D
        Screen.GridView1.SetRowCellValue(0, "qFundCode", "FUND01")
        ' The row's reference price of 5 against the bank rate of 4 gives the 50000 checked below,
        ' with no other price keyed in.
        Screen.GridView1.SetRowCellValue(0, "fRefPrice", 5D)
        Screen.GridView1.SetRowCellValue(0, "DEV_FaceValue", 1000000.0)

        ' Hedged in the pair's second currency, both prices are inverted: (1/4 - 1/5) x 1,000,000.
        Assert.Contains("v_dAmount = 50000" & Environment.NewLine, Server.Journal)
    End Sub

    <Fact>
    Public Sub RowHedgedInTheSecondCurrencyIsSettledAtNilBeforeTheCloseReferencePriceIsEntered()
        Dim Screen As UcRPCurrencyForward = OpenScreen()
        Screen.cmbFI.EditValue = "CP01"
        Screen.cmbCurrPair.EditValue = "USD/MYR"
        Screen.cmbHedgeCurr.EditValue = "MYR"
        Screen.CalcExRateBnk.Value = 4D
        Screen.GridView1.SetRowCellValue(0, "qFundCode", "FUND01")
        ' No close reference price is keyed in, so the row's settled amount must be the number 0
        ' rather than a blank cell.
        Screen.GridView1.SetRowCellValue(0, "DEV_FaceValue", 1000000.0)

        Assert.Equal(0.0, Screen.GridView1.GetRowCellValue(0, "SettledAmt"))
    End Sub

    <Fact>
    Public Sub ThePlusButtonOfTheCurrencyPairOpensTheNewPairDialog()
        Dim Screen As UcRPCurrencyForward = OpenScreen()
        ' The plus button is found among the buttons inside the editor's child controls by its
        ' EditorButton tag of kind Plus. Single throws if there is none or more than one.
        Dim Plus As Button = Screen.cmbCurrPair.Controls.Cast(Of Control).SelectMany(Function(Bar) Bar.Controls.Cast(Of Control)).OfType(Of Button).
            Single(Function(Pressed) CType(Pressed.Tag, DevExpress.XtraEditors.Controls.EditorButton).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)

        Assert.Equal({"New Currency Pair"}, Click(Plus))
    End Sub

    ''' <summary>
    ''' A workbook as the import reads it: headers on row 2, one deal a row from row 3, columns in
    ''' the order of the grid's import columns.
    ''' </summary>
    Private Function WriteWorkbook(ByVal ParamArray Deals()() As Object) As String
        ' Needs Excel installed, since the workbook is written through Office interop into the
        ' server's data folder.
        Dim FileName As String = Path.Combine(Server.DataFolder, "deals.xlsx")
        Dim Excel As New Microsoft.Office.Interop.Excel.Application
        Dim Book = Excel.Workbooks.Add()
        Dim Sheet = Book.Sheets(1)
        Dim Headers() As String = {"qTrnCode", "TradeDate", "SettleDate", "MaturityDate", "FixingDate", "qCPCode", "CurrencyPair", "HedgeCurrency", "SettledCurrency",
                                   "qFundCode", "CloseRefPrice", "ForwardPrice", "DEV_FaceValue", "SettledAmt", "Remarks", "ValCode", "ReferenceNo", "qStockCode", "qMasterID", "fRefPrice", "HoldingLeft"}
        ' Each header goes in row 2, and each deal's value for that column goes below it from row
        ' 3. Every deal therefore needs at least as many values as there are headers, 21.
        For Column As Integer = 0 To Headers.Length - 1
            Sheet.Cells(2, Column + 1).Value = Headers(Column)
            For Row As Integer = 0 To Deals.Length - 1
                Sheet.Cells(Row + 3, Column + 1).Value = Deals(Row)(Column)
            Next
        Next
        Book.SaveAs(FileName)
        Excel.Quit()
        Return FileName
    End Function

    ''' <summary>
    ''' The 21 values match WriteWorkbook's headers one for one, for example close reference price
    ''' 4.5, stock code DCF*USD*MYR*CP01 and reference REF1, around the fund and face value given.
    ''' </summary>
    Private Shared Function OpeningDeal(ByVal FundCode As String, ByVal FaceValue As Double) As Object()
        Return {"WO", #3/28/2024#, #3/28/2024#, #6/28/2024#, #6/26/2024#, "CP01", "USD/MYR", "USD", "MYR",
                FundCode, 4.5, 0, FaceValue, 0, "hedge", "VC1", "REF1", "DCF*USD*MYR*CP01", "-", 0, 0}
    End Function

    <Fact>
    Public Sub TwoDealsImportedFromAWorkbookAreSaved()
        Dim Screen As UcRPCurrencyForward = OpenScreen()
        Dim FileName As String = WriteWorkbook(OpeningDeal("FUND01", 1000000), OpeningDeal("FUND02", 250000))

        ' The file dialog is answered with the workbook's path.
        Click(Screen.btnImport, ModalAnswers.PickFile(FileName))

        Assert.Equal(2, Screen.GridView1.RowCount)
        Assert.False(Screen.gcOrderInfo.Enabled)
        Assert.Equal(0, Screen.ListBoxExcelUpload.ItemCount)

        Dim Shown As List(Of String) = Click(Screen.btnSave)

        Assert.Equal({MainMdl.MYLanguage.Str_Successful & ": " & MainMdl.MYLanguage.Str_RecordSaved}, Shown)
        ' Splitting the journal on the call name gives one piece before the first call and one per
        ' call. Three pieces therefore mean exactly two UpdateFoCurOrdTrn calls, sent in the
        ' workbook's row order.
        Dim Sent() As String = Server.Journal.Split({"RadarDerivativeService UpdateFoCurOrdTrn"}, StringSplitOptions.None)
        Assert.Equal(3, Sent.Length)
        Assert.Contains("<qFundCode>FUND01</qFundCode>", Sent(1))
        Assert.Contains("<DEV_FaceValue>1000000</DEV_FaceValue>", Sent(1))
        Assert.Contains("<qFundCode>FUND02</qFundCode>", Sent(2))
        Assert.Contains("<RefPriceRetail>4.5</RefPriceRetail>", Sent(2))
        Assert.Contains("<ReferenceNo>REF1</ReferenceNo>", Sent(2))
    End Sub

End Class
