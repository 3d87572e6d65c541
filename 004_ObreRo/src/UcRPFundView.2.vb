' Rebuilds the whole fund-group portfolio screen each time the fund group selection changes. The
' product type held in m_ProductType (BND, DEV, CSH or EQT) selects one of four typed position
' tables. That table is reloaded from its service, and rows built from the group's FO transactions
' are appended to it. It then gets market-value and gain/loss percentage columns based on the
' group's total NAV. The same table feeds the stock grid, the KLSE and internal sector summaries,
' the asset-class summary and the column layout. A market-value chart for the group is loaded
' last. Every step runs inside one Try block whose failures go to the Enterprise Library
' "PresentationPolicy".
Imports System.ServiceModel
Imports DevExpress.Data
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports PelnoVik
Imports NordeTor
Imports System.Resources
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class UcRPFundView
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Runs the refresh in a fixed order: NAV first, because every percentage divides by it; then
    ''' position rows; then percentage columns; then grid binding; then sector and asset-class
    ''' summaries built from the finished table; and finally the chart. An empty group text skips
    ''' everything and leaves the previous display in place.
    ''' </summary>
    Private Sub CmbFundGrpCode_EditValueChanged(sender As Object, e As EventArgs) Handles CmbFundGrpCode.EditValueChanged

        Try

            If CmbFundGrpCode.Text <> "" Then
                ' Fills the description label from the utility service, keyed on the selected
                ' group code.
                LblFundGrpValue.Text = FendarenServices.UtilityService.GetDesc("FundGrpName", "aaDORDAVIOFundGrpCalsavo", "qFundGrpCode", CmbFundGrpCode.Text, "")

                Dim dNav As Double = 0

                ' dNav is the group's total NAV for the back-office business date. It is the
                ' denominator of every MVP and FundP percentage below. If it is 0, those Double
                ' divisions give Infinity or NaN rather than an exception.
                dNav = FendarenServices.MelbeVelService.GetTotalNAVByFundGrpDate(dtBoBizDate, CmbFundGrpCode.EditValue.ToString)

                Dim dtKLSESector As New RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
                Dim dtIntSector As New RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOSectorInternalCalsavoDataTable

                ' Unbinding the stock grid first means it is rebound only after the chosen table
                ' has its extra rows and columns.
                GridStock.DataSource = Nothing

                ' FormatNumber with two decimals, no forced leading zero and parentheses for
                ' negatives: 0.5 shows as ".50" and -1234.5 as "(1,234.50)".
                LblPortFolioValue.Text = FormatNumber(dNav, 2, TriState.False, TriState.True)

                'Query DM Stock Mst
                If m_ProductType = "BND" Then
                    ' Only one of the four position tables is reloaded per call. The later blocks
                    ' keyed on the same product type work on that one table.
                    DTBndMstFundView = FendarenServices.WelneRioService.GetBondMstFundView(CmbFundGrpCode.EditValue.ToString, dtBoBizDate, m_ProductType)
                ElseIf m_ProductType = "DEV" Then
                    DTDevMstFundView = FendarenServices.RadarDerivativeService.GetDEVMstFundView(CmbFundGrpCode.EditValue.ToString, dtBoBizDate)
                ElseIf m_ProductType = "CSH" Then
                    DTCshMstFundView = FendarenServices.SysaVelService.GetCshMstFundView(CmbFundGrpCode.Text, dtBoBizDate)
                ElseIf m_ProductType = "EQT" Then
                    DTMstFundView = FendarenServices.MelbeVelService.GetMstFundView(CmbFundGrpCode.EditValue.ToString, dtBoBizDate, m_ProductType, CmbIndexBenchmark.Text)

                End If

                ' For equities, each FO transaction of the group becomes an extra position row in
                ' DTMstFundView. These rows are tagged with TTrade = 1 so later steps can tell
                ' them from the loaded positions.
                If m_ProductType = "EQT" Then

                    Dim dtTrans As New RS_MelbeVel.DsProEqtFo.FoEqtPositionTrn_FundViewByFundGrpDataTable

                    dtTrans = FendarenServices.MelbeVelService.GetFoTransByFundGrp(CmbFundGrpCode.EditValue.ToString, CmbIndexBenchmark.Text)

                    For i = 0 To dtTrans.Rows.Count - 1

                        Dim dAvgCost As Double = 0

                        Dim row_MstFundView As RS_MelbeVel.DsProEqtFo.pLorvoVexPositionMstHstSelectByFundViewRow
                        row_MstFundView = DTMstFundView.NewpLorvoVexPositionMstHstSelectByFundViewRow

                        row_MstFundView.qStockCode = dtTrans(i).qStockCode
                        row_MstFundView.StockName = dtTrans(i).StockName
                        row_MstFundView.qAssetClass = dtTrans(i).qAssetClass
                        row_MstFundView.AccruedInterest = "0"

                        ' Allocated quantity and price win when any quantity has been allocated;
                        ' otherwise the order values are used. For example, AlloQty 0 with
                        ' OrderQty 500 at 3.10 gives 500 units at 3.10.
                        If dtTrans(i).AlloQty > 0 Then
                            row_MstFundView.UnitFaceValue = dtTrans(i).AlloQty
                            row_MstFundView.Price = dtTrans(i).AlloPrice
                        Else
                            row_MstFundView.UnitFaceValue = dtTrans(i).OrderQty
                            row_MstFundView.Price = dtTrans(i).OrderPrice
                        End If


                        ' An SS transaction is stored with negative units and negative market
                        ' value and cost. Example: 1000 units become -1000. With an average cost
                        ' of 2.5 from the previous business date, CostFC = -2500. At ExchgRateSF
                        ' 4, CostSC = -10000. OrderMV 8000 gives MarketValueFC = -(8000 / 4) =
                        ' -2000.
                        If dtTrans(i).qTrnCode = "SS" Then
                            row_MstFundView.UnitFaceValue = row_MstFundView.UnitFaceValue * -1
                            'Cost
                            dAvgCost = FendarenServices.MelbeVelService.GetAvgCostFCEQT_ByDateFundGrpStock(FendarenServices.UtilityService.GetBoBizDate(0, -1), CmbFundGrpCode.Text, row_MstFundView.qStockCode)
                            ' Here market value comes from the transaction's OrderMV, not from
                            ' units × price as in the other branch.
                            row_MstFundView.MarketValueFC = (CType(dtTrans(i).OrderMV, Double) / dtTrans(i).ExchgRateSF) * -1
                            row_MstFundView.CostFC = CType(row_MstFundView.UnitFaceValue, Double) * dAvgCost
                            row_MstFundView.CostSC = CType(row_MstFundView.CostFC, Double) * dtTrans(i).ExchgRateSF

                            row_MstFundView.AvgCost = dAvgCost
                            row_MstFundView.AvgCostSC = dAvgCost * dtTrans(i).ExchgRateSF

                        Else

                            'Mkt Val
                            row_MstFundView.MarketValueFC = Math.Round(CType(row_MstFundView.UnitFaceValue, Double) * row_MstFundView.Price / dtTrans(i).ExchgRateSF, 2)

                            'Cost
                            row_MstFundView.CostFC = Math.Round(CType(row_MstFundView.UnitFaceValue, Double) * row_MstFundView.Price / dtTrans(i).ExchgRateSF, 2)
                            ' CostFC is divided by ExchgRateSF, while CostSC keeps units ×
                            ' price unconverted. In the SS branch above, CostSC is instead
                            ' CostFC multiplied by the rate.
                            row_MstFundView.CostSC = Math.Round(CType(row_MstFundView.UnitFaceValue, Double) * row_MstFundView.Price, 2)

                            ' Multiplying by units and then dividing by the same units leaves
                            ' price / rate, rounded to 2 places. For example, price 2.00 at rate 4
                            ' gives AvgCost 0.5 and AvgCostSC 2.00.
                            row_MstFundView.AvgCost = Math.Round(CType(row_MstFundView.UnitFaceValue, Double) * row_MstFundView.Price / dtTrans(i).ExchgRateSF / CType(row_MstFundView.UnitFaceValue, Double), 2)
                            row_MstFundView.AvgCostSC = Math.Round(CType(row_MstFundView.UnitFaceValue, Double) * row_MstFundView.Price / CType(row_MstFundView.UnitFaceValue, Double), 2)

                        End If


                        row_MstFundView.qKLSESector = dtTrans(i).qKLSESector
                        row_MstFundView.qIntSector = dtTrans(i).qIntSector

                        ' Gain/loss compares magnitudes, so the same formula serves short
                        ' (negative) rows. In the SS example, |-2000| - |-2500| = -500. For a
                        ' normal row with market value equal to cost, it is 0.
                        row_MstFundView.UnGnL = Math.Abs(row_MstFundView.MarketValueFC) - Math.Abs(row_MstFundView.CostFC)

                        ' TTrade = 1 excludes these rows from the sector Weight sums further down.
                        ' FreezeUnit 0 keeps them out of the freeze-unit total.
                        row_MstFundView.TTrade = 1
                        row_MstFundView.FreezeUnit = 0
                        row_MstFundView.StockCurrency = dtTrans(i).StockCurrency
                        row_MstFundView.SectorName = dtTrans(i).SectorName
                        row_MstFundView.Weight = dtTrans(i).Weight

                        ' Appended rows join the loaded ones, so every later total, sector sum and
                        ' asset-class count includes them.
                        DTMstFundView.Rows.Add(row_MstFundView)

                    Next

                End If


                'FO Trn By Fund Grp
                If m_ProductType = "BND" Then
                    ' For bonds, each FO bond transaction of the group becomes an extra row in
                    ' DTBndMstFundView, keyed by its buy transaction ID in qMasterID.
                    Dim dtTrans As New RS_WelneRio.dsProBndFo.FoBndFundViewDataTable
                    '1. Query from Fo Bnd Txn Based On Fund Grp
                    dtTrans = FendarenServices.WelneRioService.GetFoBondFundView(CmbFundGrpCode.EditValue.ToString)
                    '2. Looping 
                    For i = 0 To dtTrans.Rows.Count - 1

                        Dim row_MstFundView As RS_WelneRio.DsProBndBo.sp_GetBndMstFundViewRow
                        row_MstFundView = DTBndMstFundView.Newsp_GetBndMstFundViewRow

                        row_MstFundView.qStockCode = dtTrans(i).qStockCode
                        row_MstFundView.StockName = dtTrans(i).StockName
                        row_MstFundView.qAssetClass = dtTrans(i).qAssetClass
                        row_MstFundView.PurchaseYTM = dtTrans(i).Yield
                        ' ValueYTM gets a zero value so the later step that multiplies ValueYTM by
                        ' 100 has a number to read on these rows.
                        row_MstFundView.ValueYTM = "0.0"
                        row_MstFundView.AccruedInterest = dtTrans(i).AccInt
                        row_MstFundView.qMasterID = dtTrans(i).BndBuyTrnID
                        ' The far-future purchase date places these rows after any dated row with
                        ' the same qMasterID when the grid sorts by qMasterID and then
                        ' PurchaseDate.
                        row_MstFundView.PurchaseDate = "1-Jan-3000"
                        row_MstFundView.UnitFaceValue = dtTrans(i).FaceValue


                        'Mkt Val
                        row_MstFundView.MarketValueFC = CType(dtTrans(i).Cost, Double) / dtTrans(i).ExchgRateSF

                        'Cost
                        row_MstFundView.CostFC = CType(dtTrans(i).Cost, Double) / dtTrans(i).ExchgRateSF
                        ' Market value and cost are both Cost / ExchgRateSF. For example, Cost
                        ' 400,000 at rate 4 gives 100,000 for each, so these rows always carry
                        ' UnGnL 0. CostSC equals CostFC rather than the unconverted cost.
                        row_MstFundView.CostSC = row_MstFundView.CostFC

                        row_MstFundView.PurchaseYTM = dtTrans(i).Yield
                        ' Accrued interest goes through the same rate division as cost. AccInt
                        ' 8,000 at rate 4 becomes 2,000.
                        row_MstFundView.AccruedInterest = CType(dtTrans(i).AccInt, Double) / dtTrans(i).ExchgRateSF

                        'Avg Cost
                        row_MstFundView.AvgCost = CType(IIf(dtTrans(i).FaceValue = 0, 0, CType(dtTrans(i).Cost, Double) / dtTrans(i).ExchgRateSF / CType(dtTrans(i).FaceValue, Double)), Double)
                        ' AvgCost is the converted cost per unit of face value, and 0 when face
                        ' value is 0. For example, 100,000 / 100,000 face gives 1.0. AvgCostSC
                        ' copies it unchanged.
                        row_MstFundView.AvgCostSC = row_MstFundView.AvgCost

                        row_MstFundView.qKLSESector = dtTrans(i).qKLSESector
                        row_MstFundView.qIntSector = dtTrans(i).qIntSector
                        row_MstFundView.Price = dtTrans(i).Price
                        row_MstFundView.UnGnL = row_MstFundView.MarketValueFC - CType(row_MstFundView.CostFC, Double)
                        row_MstFundView.TTrade = 1
                        row_MstFundView.MaturityDate = dtTrans(i).MaturityDate
                        row_MstFundView.Tenor = dtTrans(i).Tenor
                        row_MstFundView.PVBP = dtTrans(i).PVBP
                        row_MstFundView.AmortAccreation = 0
                        row_MstFundView.StockCurrency = dtTrans(i).StockCurrency
                        row_MstFundView.SectorName = dtTrans(i).SectorName

                        DTBndMstFundView.Rows.Add(row_MstFundView)

                    Next

                End If

                'FO Trn By Fund Grp
                If m_ProductType = "CSH" Then
                    ' For cash, each FO cash transaction of the group becomes an extra row in
                    ' DTCshMstFundView. As with bonds, market value equals converted cost, so
                    ' UnGnL is 0.
                    Dim dtTrans As New RS_SysaVel.DsProCshFo.FoCshFundViewDataTable
                    '1. Query from Fo Csh Txn Based On Fund Grp
                    dtTrans = FendarenServices.SysaVelService.GetCashByFundGrp(CmbFundGrpCode.Text)
                    '2. Looping 
                    For i = 0 To dtTrans.Rows.Count - 1

                        Dim row_MstFundView As RS_SysaVel.DsProCshFo.GetCshMstFundViewRow
                        row_MstFundView = DTCshMstFundView.NewGetCshMstFundViewRow

                        row_MstFundView.qStockCode = dtTrans(i).qStockCode
                        row_MstFundView.StockName = dtTrans(i).StockName
                        row_MstFundView.qAssetClass = dtTrans(i).qAssetClass
                        row_MstFundView.AccruedInterest = "0"
                        ' Face value is the unit count. AvgCost and AvgCostSC are not assigned for
                        ' cash rows.
                        row_MstFundView.UnitFaceValue = dtTrans(i).FaceValue


                        'Mkt Val
                        row_MstFundView.MarketValueFC = CType(dtTrans(i).Cost, Double) / dtTrans(i).ExchgRateSF

                        'Cost
                        row_MstFundView.CostFC = CType(dtTrans(i).Cost, Double) / dtTrans(i).ExchgRateSF
                        row_MstFundView.CostSC = row_MstFundView.CostFC

                        row_MstFundView.qKLSESector = dtTrans(i).qKLSESector
                        row_MstFundView.qIntSector = dtTrans(i).qIntSector

                        row_MstFundView.UnGnL = row_MstFundView.MarketValueFC - row_MstFundView.CostFC
                        row_MstFundView.TTrade = 1
                        ' The transaction Rate fills both Price and PurchaseYTM. Later the yield
                        ' is multiplied by 100, while Price keeps the raw rate.
                        row_MstFundView.Price = dtTrans(i).Rate
                        row_MstFundView.FreezeUnit = 0

                        row_MstFundView.MaturityDate = dtTrans(i).MaturityDate
                        row_MstFundView.PurchaseDate = dtTrans(i).TradeDate
                        row_MstFundView.PurchaseYTM = dtTrans(i).Rate
                        ' qMasterID holds the cash transaction ID, and PurchaseDate holds the real
                        ' trade date, unlike the placeholder used for bonds.
                        row_MstFundView.qMasterID = dtTrans(i).qCshTrnID

                        row_MstFundView.StockCurrency = dtTrans(i).StockCurrency
                        row_MstFundView.SectorName = dtTrans(i).SectorName

                        DTCshMstFundView.Rows.Add(row_MstFundView)

                    Next
                End If


                ' Only FO derivative transactions whose qProductType is FWD or LNK produce rows.
                ' Any other product type in the result is skipped.
                If m_ProductType = "DEV" Then
                    Dim dtTrans As New RS_RadarDerivative.DsProDevFo.FoDevMstFundViewDataTable
                    '1. Query from Fo Dev Txn Based On Fund Grp
                    dtTrans = FendarenServices.RadarDerivativeService.GetFoDEVMstFundView(CmbFundGrpCode.EditValue.ToString)
                    '2. Looping 
                    For i = 0 To dtTrans.Rows.Count - 1

                        ' Forward rows carry face value, dates and the retail reference price, but
                        ' every money field is 0. Their UnGnL and MVP therefore come out as 0.
                        If dtTrans(i).qProductType = "FWD" Then

                            Dim row_MstFundView As RS_RadarDerivative.DsProDevFo.sp_GetDevMstFundViewRow
                            row_MstFundView = DTDevMstFundView.Newsp_GetDevMstFundViewRow

                            row_MstFundView.qProductType = dtTrans(i).qProductType
                            row_MstFundView.qStockCode = dtTrans(i).qStockCode
                            row_MstFundView.qDerType = dtTrans(i).qDerType
                            row_MstFundView.StockName = dtTrans(i).StockName
                            row_MstFundView.qAssetClass = dtTrans(i).qAssetClass
                            row_MstFundView.PurchaseYTM = "0"
                            row_MstFundView.ValueYTM = "0.0"
                            row_MstFundView.AccruedInterest = "0"
                            row_MstFundView.PurchaseDate = dtTrans(i).TradeDate
                            row_MstFundView.MaturityDate = dtTrans(i).MaturityDate
                            row_MstFundView.UnitFaceValue = dtTrans(i).FaceValue


                            'Mkt Val
                            row_MstFundView.MarketValueFC = 0

                            'Cost
                            row_MstFundView.CostFC = 0
                            row_MstFundView.CostSC = 0

                            'Avg Cost
                            row_MstFundView.AvgCost = 0
                            row_MstFundView.AvgCostSC = 0

                            row_MstFundView.qKLSESector = dtTrans(i).qKLSESector
                            row_MstFundView.Price = 0
                            row_MstFundView.RefPrice = dtTrans(i).RefPriceRetail
                            row_MstFundView.UnGnL = row_MstFundView.MarketValueFC - row_MstFundView.CostFC
                            row_MstFundView.TTrade = 1
                            row_MstFundView.StockCurrency = dtTrans(i).StockCurrency
                            row_MstFundView.SectorName = dtTrans(i).SectorName

                            DTDevMstFundView.Rows.Add(row_MstFundView)

                        End If

                        ' Linked rows take cost from SettleAmount. For example, SettleAmount
                        ' 40,000, rate 4 and face 10,000 give CostFC 10,000, CostSC 40,000,
                        ' AvgCost 1 and AvgCostSC 4. With MarketValueFC 0, UnGnL = -10,000.
                        If dtTrans(i).qProductType = "LNK" Then

                            Dim row_MstFundView As RS_RadarDerivative.DsProDevFo.sp_GetDevMstFundViewRow
                            row_MstFundView = DTDevMstFundView.Newsp_GetDevMstFundViewRow

                            row_MstFundView.qProductType = dtTrans(i).qProductType
                            row_MstFundView.qStockCode = dtTrans(i).qStockCode
                            row_MstFundView.qDerType = dtTrans(i).qDerType
                            row_MstFundView.StockName = dtTrans(i).StockName
                            row_MstFundView.qAssetClass = dtTrans(i).qAssetClass
                            row_MstFundView.PurchaseYTM = "0"
                            row_MstFundView.ValueYTM = "0.0"
                            row_MstFundView.AccruedInterest = "0"
                            row_MstFundView.PurchaseDate = dtTrans(i).TradeDate
                            row_MstFundView.MaturityDate = dtTrans(i).MaturityDate
                            row_MstFundView.UnitFaceValue = dtTrans(i).FaceValue
                            row_MstFundView.MarketValueFC = 0
                            ' The IIf picks 0 instead of the quotient when the exchange rate is 0.
                            ' The Decimal conversion matches the typed column.
                            row_MstFundView.CostFC = CType(IIf(dtTrans(i).ExchgRateSF = 0, 0, CType(dtTrans(i).SettleAmount, Double) / dtTrans(i).ExchgRateSF), Decimal)
                            row_MstFundView.CostSC = dtTrans(i).SettleAmount
                            row_MstFundView.AvgCost = CType(IIf(dtTrans(i).ExchgRateSF = 0 Or dtTrans(i).FaceValue = 0, 0, (CType(dtTrans(i).SettleAmount, Double) / dtTrans(i).ExchgRateSF) / CType(dtTrans(i).FaceValue, Double)), Decimal)
                            row_MstFundView.AvgCostSC = CType(IIf(dtTrans(i).FaceValue = 0, 0, dtTrans(i).SettleAmount / dtTrans(i).FaceValue), Decimal)
                            row_MstFundView.qKLSESector = dtTrans(i).qKLSESector
                            row_MstFundView.Price = 0
                            row_MstFundView.RefPrice = dtTrans(i).RefPriceRetail
                            row_MstFundView.UnGnL = row_MstFundView.MarketValueFC - row_MstFundView.CostFC
                            row_MstFundView.TTrade = 1
                            row_MstFundView.StockCurrency = dtTrans(i).StockCurrency
                            row_MstFundView.SectorName = dtTrans(i).SectorName

                            DTDevMstFundView.Rows.Add(row_MstFundView)

                        End If

                    Next

                End If

                ' MVP (share of NAV) and UnGnLP (gain/loss as a percentage of cost) are added as
                ' untyped extra columns on the bond table after all rows exist.
                If m_ProductType = "BND" Then

                    DTBndMstFundView.Columns.Add(New DataColumn("MVP", GetType(Double)))
                    DTBndMstFundView.Columns.Add(New DataColumn("UnGnLP", GetType(Double)))


                    For i = 0 To DTBndMstFundView.Rows.Count - 1

                        ' MVP example: MarketValueFC 250,000 against dNav 10,000,000 gives 2.5.
                        ' Midpoints round away from zero, so 2.345 becomes 2.35.
                        DTBndMstFundView(i)("MVP") = Math.Round((CType(DTBndMstFundView(i).MarketValueFC, Double) / dNav) * 100, 2, MidpointRounding.AwayFromZero)

                        ' A zero or negative cost gives UnGnLP 0 instead of a percentage. So every
                        ' appended bond row, with UnGnL 0, shows 0 either way.
                        If DTBndMstFundView(i).CostFC <= 0 Then
                            DTBndMstFundView(i)("UnGnLP") = 0
                        Else
                            DTBndMstFundView(i)("UnGnLP") = Math.Round(((DTBndMstFundView(i).UnGnL / DTBndMstFundView(i).CostFC) * 100), 2, MidpointRounding.AwayFromZero)
                        End If

                    Next

                    ' Compute returns DBNull when the table has no rows, and the IIf turns that
                    ' into 0 before formatting.
                    LblMV.Text = FormatNumber(IIf(IsDBNull(DTBndMstFundView.Compute("SUM(MarketValueFC)", "")), 0, DTBndMstFundView.Compute("SUM(MarketValueFC)", "")), 2, TriState.False, TriState.True)

                    ' Yields are stored as fractions and shown as percentages here: 0.045 becomes
                    ' 4.5. This runs after the FO rows are added, so they are scaled too. The
                    ' DirectCast requires the column to hold Double values.
                    For Each row As DataRow In DTBndMstFundView
                        row("PurchaseYTM") = DirectCast(row("PurchaseYTM"), Double) * 100

                    Next

                    For Each row As DataRow In DTBndMstFundView
                        row("ValueYTM") = DirectCast(row("ValueYTM"), Double) * 100

                    Next

                    ' Tenor and PVBP grid columns are created only on the first bond refresh.
                    ' Clearing firstTime keeps later refreshes from adding duplicate columns to
                    ' GridViewStock.
                    If firstTime = True Then

                        Dim newColTenor As New GridColumn() With
                                                        {
                                                            .FieldName = "Tenor",
                                                            .Caption = "Tenor",
                                                            .Visible = True,
                                                            .VisibleIndex = 10
                                                        }
                        GridViewStock.Columns.Add(newColTenor)

                        Dim newColPVBP As New GridColumn() With
                                                        {
                                                            .FieldName = "PVBP",
                                                            .Caption = "PVBP",
                                                            .Visible = True,
                                                            .VisibleIndex = 11
                                                        }
                        ' N2 shows PVBP with thousands separators and two decimals.
                        newColPVBP.DisplayFormat.FormatType = FormatType.Numeric
                        newColPVBP.DisplayFormat.FormatString = "N2"
                        GridViewStock.Columns.Add(newColPVBP)

                        firstTime = False
                    End If

                    GridStock.DataSource = DTBndMstFundView
                End If

                If m_ProductType = "DEV" Then

                    DTDevMstFundView.Columns.Add(New DataColumn("MVP", GetType(Double)))
                    DTDevMstFundView.Columns.Add(New DataColumn("UnGnLP", GetType(Double)))

                    For i = 0 To DTDevMstFundView.Rows.Count - 1

                        DTDevMstFundView(i)("MVP") = Math.Round((CType(DTDevMstFundView(i).MarketValueFC, Double) / dNav) * 100, 2, MidpointRounding.AwayFromZero)

                        ' Only rows with TTrade 0 get a computed gain/loss percentage. The FWD and
                        ' LNK rows added above carry TTrade 1 and show 0.
                        If DTDevMstFundView(i)("TTrade") = 0 Then

                            If DTDevMstFundView(i).CostFC <= 0 Then
                                DTDevMstFundView(i)("UnGnLP") = 0
                            Else
                                DTDevMstFundView(i)("UnGnLP") = Math.Round(((DTDevMstFundView(i).UnGnL / DTDevMstFundView(i).CostFC) * 100), 2, MidpointRounding.AwayFromZero)
                            End If

                        Else
                            DTDevMstFundView(i)("UnGnLP") = 0
                        End If

                    Next

                    LblMV.Text = FormatNumber(IIf(IsDBNull(DTDevMstFundView.Compute("SUM(MarketValueFC)", "")), 0, DTDevMstFundView.Compute("SUM(MarketValueFC)", "")), 2, TriState.False, TriState.True)

                    For Each row As DataRow In DTDevMstFundView
                        row("PurchaseYTM") = DirectCast(row("PurchaseYTM"), Double) * 100
                    Next

                    For Each row As DataRow In DTDevMstFundView
                        row("ValueYTM") = DirectCast(row("ValueYTM"), Double) * 100
                    Next

                    GridStock.DataSource = DTDevMstFundView
                End If

                ' Cash gets the same MVP and UnGnLP columns. Only PurchaseYTM is scaled to a
                ' percentage, since cash rows have no ValueYTM step.
                If m_ProductType = "CSH" Then

                    DTCshMstFundView.Columns.Add(New DataColumn("MVP", GetType(Double)))
                    DTCshMstFundView.Columns.Add(New DataColumn("UnGnLP", GetType(Double)))

                    For i = 0 To DTCshMstFundView.Rows.Count - 1

                        DTCshMstFundView(i)("MVP") = Math.Round((CType(DTCshMstFundView(i).MarketValueFC, Double) / dNav) * 100, 2, MidpointRounding.AwayFromZero)

                        If DTCshMstFundView(i).CostFC <= 0 Then
                            DTCshMstFundView(i)("UnGnLP") = 0
                        Else
                            DTCshMstFundView(i)("UnGnLP") = Math.Round(((DTCshMstFundView(i).UnGnL / DTCshMstFundView(i).CostFC) * 100), 2, MidpointRounding.AwayFromZero)
                        End If

                    Next

                    LblMV.Text = FormatNumber(IIf(IsDBNull(DTCshMstFundView.Compute("SUM(MarketValueFC)", "")), 0, DTCshMstFundView.Compute("SUM(MarketValueFC)", "")), 2, TriState.False, TriState.True)

                    For Each row As DataRow In DTCshMstFundView
                        row("PurchaseYTM") = DirectCast(row("PurchaseYTM"), Double) * 100
                    Next 'Changes Yield to %

                    GridStock.DataSource = DTCshMstFundView

                End If

                If m_ProductType = "EQT" Then

                    '1. Looping DTMstFundView To Add MV%
                    DTMstFundView.Columns.Add(New DataColumn("MVP", GetType(Double)))
                    DTMstFundView.Columns.Add(New DataColumn("UnGnLP", GetType(Double)))

                    'Looping
                    For i = 0 To DTMstFundView.Rows.Count - 1

                        DTMstFundView(i)("MVP") = Math.Round((CType(DTMstFundView(i).MarketValueFC, Double) / dNav) * 100, 2, MidpointRounding.AwayFromZero)


                        ' Zero cost is shown as a 100% gain instead of dividing by zero.
                        If DTMstFundView(i).CostFC = 0 Then
                            DTMstFundView(i)("UnGnLP") = 100
                        ElseIf DTMstFundView(i).MarketValueFC < 0 Then
                            DTMstFundView(i)("UnGnLP") = Math.Round((DTMstFundView(i).UnGnL / DTMstFundView(i).CostFC) * 100 * -1, 2, MidpointRounding.AwayFromZero)
                        Else
                            DTMstFundView(i)("UnGnLP") = Math.Round((DTMstFundView(i).UnGnL / DTMstFundView(i).CostFC) * 100, 2, MidpointRounding.AwayFromZero)
                        End If

                    Next

                    LblMV.Text = FormatNumber(IIf(IsDBNull(DTMstFundView.Compute("SUM(MarketValueFC)", "")), 0, DTMstFundView.Compute("SUM(MarketValueFC)", "")), 2, TriState.False, TriState.True)

                    GridStock.DataSource = DTMstFundView

                End If


                ' Column widths are fitted once here for the bound table and again at the end,
                ' after visibility changes.
                GridViewStock.BestFitColumns()

                GridKLSESector.DataSource = Nothing
                ' The KLSE sector list is reloaded each time and gets Holding, FundP and Weight
                ' columns. Each sector's figures are summed from the current position table.
                dtKLSESector = FendarenServices.CALSAVOCommonService.GetSectorKLSE()

                dtKLSESector.Columns.Add(New DataColumn("Holding", GetType(Double)))
                dtKLSESector.Columns.Add(New DataColumn("FundP", GetType(Double)))
                dtKLSESector.Columns.Add(New DataColumn("Weight", GetType(Double)))

                ' This is a nested scan. For each sector, every position row of the selected table
                ' is compared on qKLSESector, so the cost grows with sectors × positions.
                For i = 0 To dtKLSESector.Rows.Count - 1

                    Dim dMV As Double = 0
                    Dim dWeight As Double = 0

                    If m_ProductType = "BND" Then

                        For x = 0 To DTBndMstFundView.Rows.Count - 1

                            If DTBndMstFundView(x).qKLSESector = dtKLSESector(i).qKLSESector Then
                                dMV += DTBndMstFundView(x).MarketValueFC

                            End If

                        Next
                    End If

                    If m_ProductType = "DEV" Then

                        For x = 0 To DTDevMstFundView.Rows.Count - 1

                            If DTDevMstFundView(x).qKLSESector = dtKLSESector(i).qKLSESector Then
                                dMV += DTDevMstFundView(x).MarketValueFC

                            End If

                        Next

                    End If

                    If m_ProductType = "CSH" Then

                        For x = 0 To DTCshMstFundView.Rows.Count - 1

                            If DTCshMstFundView(x).qKLSESector = dtKLSESector(i).qKLSESector Then
                                dMV += CType(DTCshMstFundView(x).MarketValueFC, Double)

                            End If

                        Next

                    End If

                    ' For equities, Weight sums only rows with TTrade 0, so the appended
                    ' transaction rows add market value but no weight.
                    If m_ProductType = "EQT" Then

                        For x = 0 To DTMstFundView.Rows.Count - 1

                            If DTMstFundView(x).qKLSESector = dtKLSESector(i).qKLSESector Then
                                dMV += DTMstFundView(x).MarketValueFC
                                If DTMstFundView(x).TTrade = 0 Then
                                    dWeight += DTMstFundView(x).Weight
                                End If
                            End If

                        Next

                    End If

                    ' Sectors with no holdings are deleted, so only sectors the group holds
                    ' appear. FundP example: 500,000 held against dNav 10,000,000 gives 5.
                    If dMV = 0 Then
                        dtKLSESector(i).Delete()
                    Else
                        dtKLSESector(i).Item("Holding") = dMV
                        dtKLSESector(i).Item("FundP") = Math.Round((dMV / dNav) * 100, 2, MidpointRounding.AwayFromZero)
                        dtKLSESector(i).Item("Weight") = dWeight

                    End If

                Next

                GridKLSESector.DataSource = dtKLSESector
                CType(GridKLSESector.FocusedView, GridView).BestFitColumns()

                GridIntSector.DataSource = Nothing
                ' The internal sector summary repeats the KLSE logic but matches on qIntSector. It
                ' has no DEV branch, so for derivatives every internal sector sums to 0 and is
                ' deleted.
                dtIntSector = FendarenServices.CALSAVOCommonService.GetInternalSector()

                dtIntSector.Columns.Add(New DataColumn("Holding", GetType(Double)))
                dtIntSector.Columns.Add(New DataColumn("FundP", GetType(Double)))
                dtIntSector.Columns.Add(New DataColumn("Weight", GetType(Double)))

                For i = 0 To dtIntSector.Rows.Count - 1

                    Dim dMV As Double = 0
                    Dim dWeight As Double = 0

                    If m_ProductType = "BND" Then

                        For x = 0 To DTBndMstFundView.Rows.Count - 1

                            If DTBndMstFundView(x).qIntSector = dtIntSector(i).qIntSector Then
                                dMV += DTBndMstFundView(x).MarketValueFC

                            End If

                        Next
                    End If


                    If m_ProductType = "CSH" Then

                        For x = 0 To DTCshMstFundView.Rows.Count - 1

                            If DTCshMstFundView(x).qIntSector = dtIntSector(i).qIntSector Then
                                dMV += CType(DTCshMstFundView(x).MarketValueFC, Double)

                            End If

                        Next

                    End If

                    If m_ProductType = "EQT" Then

                        For x = 0 To DTMstFundView.Rows.Count - 1

                            If DTMstFundView(x).qIntSector = dtIntSector(i).qIntSector Then
                                dMV += CType(DTMstFundView(x).MarketValueFC, Double)
                                If DTMstFundView(x).TTrade = 0 Then
                                    dWeight += DTMstFundView(x).Weight
                                End If
                            End If

                        Next

                    End If

                    If dMV = 0 Then
                        dtIntSector(i).Delete()
                    Else
                        dtIntSector(i).Item("Holding") = dMV
                        dtIntSector(i).Item("FundP") = Math.Round((dMV / dNav) * 100, 2, MidpointRounding.AwayFromZero)
                        dtIntSector(i).Item("Weight") = dWeight

                    End If

                Next

                GridIntSector.DataSource = dtIntSector
                CType(GridIntSector.FocusedView, GridView).BestFitColumns()


                'Do Checking Whether is Bond/Dev/Cash
                '1. Asset Class
                '2. Holding %
                If m_ProductType = "BND" Then
                    ' This binding to the position table is replaced further down by the
                    ' per-asset-class summary table.
                    GridAssetClass.DataSource = DTBndMstFundView
                ElseIf m_ProductType = "DEV" Then
                    GridAssetClass.DataSource = DTDevMstFundView
                ElseIf m_ProductType = "CSH" Then
                    GridAssetClass.DataSource = DTCshMstFundView
                ElseIf m_ProductType = "EQT" Then
                    GridAssetClass.DataSource = DTMstFundView
                End If

                ' The summary has one row per distinct asset class. The integer qAssetClass column
                ' receives the number of position rows in that class, AssetClass the class code,
                ' Holding the summed market value and FundP its share of NAV.
                Dim dtNewDT As New DataTable
                dtNewDT.Columns.Add(New DataColumn("qAssetClass", GetType(Integer)))
                dtNewDT.Columns.Add(New DataColumn("AssetClass", GetType(String)))
                dtNewDT.Columns.Add(New DataColumn("FundP", GetType(Double)))
                dtNewDT.Columns.Add(New DataColumn("Holding", GetType(Double)))

                If m_ProductType = "BND" Then

                    ' The distinct asset-class codes come from the untyped row values. The For
                    ' Each converts each one to String.
                    Dim boCon = (From d In DTBndMstFundView
                                 Select New With {.ASC = d("qAssetClass")}).Select(Function(dr) dr.ASC).Distinct()
                    For Each rowAsset As String In boCon
                        ' The count compares each row's qAssetClass with the code. For example,
                        ' three rows of class "B" give QACount 3.
                        Dim QACount As Integer = DTBndMstFundView.Rows.Cast(Of Object).Select(Function(row) row).Where(Function(dr) dr("qAssetClass") = rowAsset).Count()
                        Dim dMV As Double = 0
                        Dim dFundP As Double = 0

                        ' Holding sums MarketValueFC over the class. FundP follows the same NAV
                        ' formula as the sector grids: 300,000 of 10,000,000 gives 3.
                        dMV = (From pDev As RS_WelneRio.DsProBndBo.sp_GetBndMstFundViewRow In DTBndMstFundView Where pDev.qAssetClass = rowAsset Select pDev.MarketValueFC).Sum
                        dFundP = Math.Round((dMV / dNav) * 100, 2, MidpointRounding.AwayFromZero)

                        dtNewDT.Rows.Add(QACount, rowAsset, dFundP, dMV)


                    Next
                End If

                If m_ProductType = "DEV" Then

                    Dim boCon = (From d In DTDevMstFundView
                                 Select New With {.ASC = d("qAssetClass")}).Select(Function(dr) dr.ASC).Distinct()
                    For Each rowAsset As String In boCon
                        Dim QACount As Integer = DTDevMstFundView.Rows.Cast(Of Object).Select(Function(row) row).Where(Function(dr) dr("qAssetClass") = rowAsset).Count()
                        Dim dMV As Double = 0
                        Dim dFundP As Double = 0

                        dMV = (From pDev As RS_RadarDerivative.DsProDevFo.sp_GetDevMstFundViewRow In DTDevMstFundView Where pDev.qAssetClass = rowAsset Select pDev.MarketValueFC).Sum
                        dFundP = Math.Round((dMV / dNav) * 100, 2, MidpointRounding.AwayFromZero)

                        dtNewDT.Rows.Add(QACount, rowAsset, dFundP, dMV)


                    Next
                End If

                If m_ProductType = "CSH" Then

                    Dim boCon = (From d In DTCshMstFundView
                                 Select New With {.ASC = d("qAssetClass")}).Select(Function(dr) dr.ASC).Distinct()
                    For Each rowAsset As String In boCon
                        Dim QACount As Integer = DTCshMstFundView.Rows.Cast(Of Object).Select(Function(row) row).Where(Function(dr) dr("qAssetClass") = rowAsset).Count()
                        Dim dMV As Double = 0
                        Dim dFundP As Double = 0

                        dMV = (From pDev As RS_SysaVel.DsProCshFo.GetCshMstFundViewRow In DTCshMstFundView Where pDev.qAssetClass = rowAsset Select pDev.MarketValueFC).Sum
                        dFundP = Math.Round((dMV / dNav) * 100, 2, MidpointRounding.AwayFromZero)
                        dtNewDT.Rows.Add(QACount, rowAsset, dFundP, dMV)

                    Next

                End If

                If m_ProductType = "EQT" Then


                    'Looping 
                    Dim boAsset = (From d In DTMstFundView
                                   Select New With {.ASC = d("qAssetClass")}).Select(Function(dr) dr.ASC).Distinct()
                    For Each rowAsset As String In boAsset

                        Dim QACount As Integer = DTMstFundView.Rows.Cast(Of Object).Select(Function(row) row).Where(Function(dr) dr("qAssetClass") = rowAsset).Count()
                        Dim dMV As Double = 0
                        Dim dFundP As Double = 0

                        dMV = (From pEqt As RS_MelbeVel.DsProEqtFo.pLorvoVexPositionMstHstSelectByFundViewRow In DTMstFundView Where pEqt.qAssetClass = rowAsset Select pEqt.MarketValueFC).Sum

                        dFundP = Math.Round((dMV / dNav) * 100, 2, MidpointRounding.AwayFromZero)

                        dtNewDT.Rows.Add(QACount, rowAsset, dFundP, dMV)

                    Next

                End If

                ' The asset-class grid always ends up showing dtNewDT. It is empty when
                ' m_ProductType matches none of the four types.
                GridAssetClass.DataSource = dtNewDT

                ' Derivative positions reveal product type and derivative type next to the code
                ' and show purchase date, cost in SC and maturity. ValueYTM and both average-cost
                ' columns are hidden. Each Columns.Item lookup needs those field names to exist in
                ' the grid view.
                If m_ProductType = "DEV" Then

                    GridViewStock.Columns.Item("qProductType").Visible = True
                    GridViewStock.Columns.Item("qProductType").VisibleIndex = 1
                    GridViewStock.Columns.Item("qDerType").Visible = True
                    GridViewStock.Columns.Item("qDerType").VisibleIndex = 2
                    GridViewStock.Columns.Item("RefPrice").VisibleIndex = 11

                    GridViewStock.Columns.Item("PurchaseDate").Visible = True
                    GridViewStock.Columns.Item("ValueYTM").Visible = False
                    GridViewStock.Columns.Item("CostSC").Visible = True
                    GridViewStock.Columns.Item("AvgCost").Visible = False
                    GridViewStock.Columns.Item("AvgCostSC").Visible = False
                    GridViewStock.Columns.Item("MaturityDate").Visible = True

                End If

                ' For these CellValueAsset codes, rows are sorted by master ID and then purchase
                ' date. BeginDataUpdate batches both sort changes into one refresh, and the
                ' Finally makes sure EndDataUpdate runs even if a column lookup throws.
                If CellValueAsset = "BND" Or CellValueAsset = "LRA" Or CellValueAsset = "O-BND" Then
                    With GridViewStock
                        .BeginDataUpdate()
                        Try
                            GridViewStock.ClearSorting()

                            GridViewStock.Columns("qMasterID").SortOrder = ColumnSortOrder.Ascending
                            GridViewStock.Columns("PurchaseDate").SortOrder = ColumnSortOrder.Ascending

                        Finally
                            .EndDataUpdate()
                        End Try
                    End With

                End If

                'FM/LSR Freeze Column
                Dim dTotWeight As Double = IIf(IsDBNull(DTMstFundView.Compute("SUM(Weight)", "")), 0, DTMstFundView.Compute("SUM(Weight)", ""))

                ' Both totals are read from DTMstFundView, whatever product type is selected. A
                ' DBNull sum from an empty table counts as 0.
                Dim dFreezeUnit As Double = IIf(IsDBNull(DTMstFundView.Compute("SUM(FreezeUnit)", "")), 0, DTMstFundView.Compute("SUM(FreezeUnit)", ""))
                ' Weight columns in the stock grid and both sector grids are shown only when some
                ' weight exists.
                If dTotWeight = 0 Then
                    GvColWeight.Visible = False
                    GvColKLSEWeight.Visible = False
                    GvColIntWeight.Visible = False
                Else
                    GvColWeight.Visible = True
                    GvColKLSEWeight.Visible = True
                    GvColIntWeight.Visible = True
                End If

                ' The freeze-unit column appears only when some row has freeze units, and it is
                ' then moved to position 3.
                If dFreezeUnit = 0 Then
                    GvColFreezeUnits.Visible = False
                Else

                    GvColFreezeUnits.Visible = True
                    GridViewStock.Columns.Item("FreezeUnit").VisibleIndex = 3

                End If


                ' RefreshData makes the view re-read the bound tables after the column and sort
                ' changes made above.
                GridViewStock.RefreshData()

                CType(GridAssetClass.FocusedView, GridView).BestFitColumns()

                'BestFitColumns
                GridViewStock.BestFitColumns()

                'Chart To Add Market Value by Product Type
                Dim dtBizDate As Date = FendarenServices.UtilityService.GetBoBizDate(0, -1)
                ' The chart covers the 15 days up to the business date returned by GetBoBizDate(0,
                ' -1). It loads market-value history for the group and product type.
                Dim dtDateMinusTenYear As Date = dtBizDate.AddDays(-15)
                Dim pBoDsDORDAVIONavTwrrHstProductMarketValueChartData As New RS_UtilityService.DsProGenFo.pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable

                pBoDsDORDAVIONavTwrrHstProductMarketValueChartData = FendarenServices.UtilityService.GetLorvoVexNavTwrrHstProductMarketValueChartData(CmbFundGrpCode.Text, m_ProductType, dtDateMinusTenYear, dtBizDate)
                ChartPrice.DataSource = pBoDsDORDAVIONavTwrrHstProductMarketValueChartData

            End If

        Catch ex As Exception
            ' Enterprise Library decides through "PresentationPolicy" how the failure is handled.
            ' When HandleException returns True, the policy asks for a rethrow, and Throw keeps
            ' the original stack trace.
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try


    End Sub


End Class
