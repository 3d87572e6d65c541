Imports System.IO
Imports ObreRo
Imports PelnoVik
Imports Xunit

''' <summary>
''' The fund view of one product: picking a fund group lists its holdings with their share of the
''' group's NAV and their gain, the market value total, and the sectors and asset classes it holds.
''' </summary>
Public Class UcRPFundViewTests

    ''' <summary>The equity fund view's entry, the business date and the fund group's NAV of 10000.</summary>
    Private Shared Sub WriteFundGroup(ByVal Server As TestServer)
        ' Drives the fund view screen for the equity product against a TestServer. Each test uses
        ' WriteFundGroup for the permission, company setting, business date and a group NAV of
        ' 10000, then writes the rows of its own queries. Picking fund group G1 makes the screen
        ' request its holdings and work out each row's share of NAV and gain, the market value
        ' total, and the sector and asset class panes. A pending short sale is priced from the
        ' average cost and the rate. The Excel export fetches its template through DownloadFile.
        Server.WritePermission("UcRPFundView", "Set_ProductType", "EQT")
        Server.WriteData("UtilityService", "GetCompanySetting", "False")
        Server.WriteData("UtilityService", "GetBoBizDate", "2024-03-29")
        ' The NAV of 10000 is the denominator of every NAV percentage checked below.
        Server.WriteData("MelbeVelService", "GetTotalNAVByFundGrpDate", "10000")
    End Sub

    <Fact>
    Public Sub PickingAFundGroupShowsTheEquityHoldingsWithTheirTotals()
        Using Server As New TestServer
            WriteFundGroup(Server)
            Server.WriteRows("MelbeVelService", "GetMstFundView", New RS_MelbeVel.DsProEqtFo.pLorvoVexPositionMstHstSelectByFundViewDataTable,
                "qStockCode=S1;StockName=Stock One;qAssetClass=EQ;MarketValueFC=6000;CostFC=5000;UnGnL=1000;qKLSESector=1;qIntSector=10;Weight=0;FreezeUnit=0;TTrade=0",
                "qStockCode=S2;StockName=Stock Two;qAssetClass=EQ;MarketValueFC=2000;CostFC=2500;UnGnL=-500;qKLSESector=2;qIntSector=10;Weight=0;FreezeUnit=0;TTrade=0")
            ' A sector without holdings before the held ones is left out of its pane.
            Server.WriteRows("CALSAVOCommonService", "GetSectorKLSE", New RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable,
                "qKLSESector=3;SectorName=Technology", "qKLSESector=1;SectorName=Finance", "qKLSESector=2;SectorName=Plantation")
            Server.WriteRows("CALSAVOCommonService", "GetInternalSector", New RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOSectorInternalCalsavoDataTable,
                "qIntSector=11;SectorName=Foreign", "qIntSector=10;SectorName=Domestic")
            Server.Start()
            Dim Screen As UcRPFundView = Server.OpenScreen("UcRPFundView")

            ' Picking the group alone fires the holding query; no load button is pressed.
            Screen.CmbFundGrpCode.SetMyValue("G1")

            Dim Sent As String = Server.Request("GetMstFundView")
            Assert.Contains("v_strFundCode = G1", Sent)
            Assert.Contains("v_sProductType = EQT", Sent)
            Assert.Contains("v_sIndexBenchmark = FBMSHA", Sent)
            ' The market value is 6000 + 2000 = 8000. S1's share is 6000 / 10000 x 100 = 60 and
            ' its gain 1000 / 5000 x 100 = 20, while S2's gain is -500 / 2500 x 100 = -20.
            Assert.Equal("Market Value : EQT", Screen.LblTotalMVLabel.Text)
            Assert.Equal("10,000.00", Screen.LblPortFolioValue.Text)
            Assert.Equal("8,000.00", Screen.LblMV.Text)
            Assert.Equal(2, Screen.GridViewStock.RowCount)
            Assert.Equal(60.0, Screen.GridViewStock.GetRowCellValue(0, "MVP"))
            Assert.Equal(20.0, Screen.GridViewStock.GetRowCellValue(0, "UnGnLP"))
            Assert.Equal(-20.0, Screen.GridViewStock.GetRowCellValue(1, "UnGnLP"))
            ' Technology has no holding and is dropped, so the KLSE pane lists Finance with S1's
            ' 6000 first. Both stocks share internal sector 10, whose 8000 is 80 percent of the
            ' NAV.
            Assert.Equal(2, Screen.GridViewKLSESector.RowCount)
            Assert.Equal(6000.0, Screen.GridViewKLSESector.GetRowCellValue(0, "Holding"))
            Assert.Equal(1, Screen.GridViewIntSector.RowCount)
            Assert.Equal(80.0, Screen.GridViewIntSector.GetRowCellValue(0, "FundP"))
            ' Both holdings fall in asset class EQ, so one row holds their 8000.
            Assert.Equal(1, Screen.GridViewAssetClass.RowCount)
            Assert.Equal("EQ", Screen.GridViewAssetClass.GetRowCellValue(0, "AssetClass"))
            Assert.Equal(8000.0, Screen.GridViewAssetClass.GetRowCellValue(0, "Holding"))
        End Using
    End Sub

    <Fact>
    Public Sub APendingShortSaleShowsItsStockCurrencyCostAtTheRate()
        Using Server As New TestServer
            WriteFundGroup(Server)
            ' 1,000 units sold short at a rate of 4, the stock's average cost 2.50 in fund currency.
            Server.WriteRows("MelbeVelService", "GetFoTransByFundGrp", New RS_MelbeVel.DsProEqtFo.FoEqtPositionTrn_FundViewByFundGrpDataTable,
                "qStockCode=S1;StockName=Stock One;qAssetClass=EQ;qTrnCode=SS;OrderQty=1000;OrderPrice=16;OrderMV=16000;AlloQty=0;AlloPrice=0;ExchgRateSF=4;qKLSESector=1;qIntSector=10;SectorName=Finance;StockCurrency=USD;Weight=0")
            Server.WriteData("MelbeVelService", "GetAvgCostFCEQT_ByDateFundGrpStock", "2.5")
            Server.Start()
            Dim Screen As UcRPFundView = Server.OpenScreen("UcRPFundView")

            Screen.CmbFundGrpCode.SetMyValue("G1")

            Assert.Equal(1, Screen.GridViewStock.RowCount)
            ' As a short sale the cost is negative: -1000 x 2.5 = -2500 in fund currency. Times
            ' the rate of 4 that is -10000 in stock currency, and the average cost becomes 2.5 x 4
            ' = 10.
            Assert.Equal(-2500.0, Screen.GridViewStock.GetRowCellValue(0, "CostFC"))
            Assert.Equal(-10000.0, Screen.GridViewStock.GetRowCellValue(0, "CostSC"))
            Assert.Equal(10.0, Screen.GridViewStock.GetRowCellValue(0, "AvgCostSC"))
        End Using
    End Sub

    <Fact>
    Public Sub TheExcelExportDownloadsTheTemplateFromTheServerAndFillsIt()
        Using Server As New TestServer
            WriteFundGroup(Server)
            Server.WriteRows("MelbeVelService", "GetMstFundView", New RS_MelbeVel.DsProEqtFo.pLorvoVexPositionMstHstSelectByFundViewDataTable,
                "qStockCode=S1;StockName=Stock One;qAssetClass=EQ;MarketValueFC=6000;CostFC=5000;UnGnL=1000;qKLSESector=1;qIntSector=10;Weight=0;FreezeUnit=0;TTrade=0")
            ' The template in the server's ExcelReport folder, a workbook the export opens.
            Dim Template As String = Path.Combine(Server.DataFolder, "UtilityService", "DownloadFile.xml")
            ' The empty workbook saved here is the file the server returns for DownloadFile;
            ' writing it needs Excel installed.
            Dim Xl As New Microsoft.Office.Interop.Excel.Application
            Xl.Workbooks.Add().SaveAs(Template)
            Server.Start()
            Dim Screen As UcRPFundView = Server.OpenScreen("UcRPFundView")
            ' The group is picked first so the grids hold the row the export writes.
            Screen.CmbFundGrpCode.SetMyValue("G1")

            ' No message: the workbook opened and took every cell the export writes from the grids.
            Assert.Empty(Click(Screen.BtnExcel))

            ' The template is asked for by report type and file name. The downloaded copy in the
            ' local application data Report folder must match the template byte for byte.
            Dim Sent As String = Server.Request("DownloadFile")
            Assert.Contains("DownloadType = ExcelReport", Sent)
            Assert.Contains("fileName = MelbeVel_FundView.xls", Sent)
            Dim Downloaded As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "ObreRo", "Report", "MelbeVel_FundView.xls")
            Assert.Equal(File.ReadAllBytes(Template), File.ReadAllBytes(Downloaded))
        End Using
    End Sub

End Class
