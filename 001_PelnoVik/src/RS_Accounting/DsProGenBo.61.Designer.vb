Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow(ByVal row As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow( _
                    ByVal qMasterFlag As Integer,  _
                    ByVal HistoryDate As Date,  _
                    ByVal qMasterID As String,  _
                    ByVal qProductType As String,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal MarketValueDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal ParcelID As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal DevCostFC As Decimal,  _
                    ByVal Status As String,  _
                    ByVal BookValue As Decimal,  _
                    ByVal BookValue1Int As Decimal,  _
                    ByVal MarketValueSC As Decimal,  _
                    ByVal MarketValueFC As Decimal,  _
                    ByVal RefMarketValueFC As Decimal,  _
                    ByVal LastMarketValue As Decimal,  _
                    ByVal ExchgRate As Double,  _
                    ByVal UnrealisedGainsStock As Decimal,  _
                    ByVal DRGainsStock As String,  _
                    ByVal CRGainsStock As String,  _
                    ByVal UnrealisedGainsExchg As Decimal,  _
                    ByVal DRGainsExchg As String,  _
                    ByVal CRGainsExchg As String,  _
                    ByVal TIncome As Decimal,  _
                    ByVal TRealisedGain As Decimal,  _
                    ByVal TRealisedGainFX As Decimal,  _
                    ByVal TUnrealisedGainsStock As Decimal,  _
                    ByVal TUnrealisedGainsExchg As Decimal,  _
                    ByVal ValGains As Decimal,  _
                    ByVal CheckValReturn As Double,  _
                    ByVal Ratio As Double,  _
                    ByVal PriceCurr As Double,  _
                    ByVal PurchaseYTM As Double,  _
                    ByVal ValueYTM As Double,  _
                    ByVal AccruedInterest As Decimal,  _
                    ByVal DRAccruedInt As String,  _
                    ByVal CRAccruedInt As String,  _
                    ByVal AmortAccreation As Decimal,  _
                    ByVal DRAmortAccre As String,  _
                    ByVal CRAmortAccre As String,  _
                    ByVal Diminution As Decimal,  _
                    ByVal DRDiminution As String,  _
                    ByVal CRDiminution As String,  _
                    ByVal qBankAccNo As String,  _
                    ByVal qIntSector As Short,  _
                    ByVal qRank As Double,  _
                    ByVal Board As String,  _
                    ByVal CloseCycle As Integer,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal BndCalc_c As Double,  _
                    ByVal ExFaceValue As Decimal,  _
                    ByVal ExPreAcq As Decimal,  _
                    ByVal ExPreAcqSC As Decimal,  _
                    ByVal PreAcqSC As Decimal,  _
                    ByVal TestValue As Decimal,  _
                    ByVal vaHedgeTagKey As String,  _
                    ByVal iMultiEvtFlag As Integer,  _
                    ByVal fPriceMultiple As Double,  _
                    ByVal fRefPrice As Double,  _
                    ByVal iDelta As Short,  _
                    ByVal ValFlag As Integer,  _
                    ByVal Duration As Double,  _
                    ByVal MaturityProfit As Decimal,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal StockName As String,  _
                    ByVal StockCurrency As String) As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
            Dim rowpvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, KeyInDate, KeyInBy, StockName, StockCurrency}
            rowpvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
            Return rowpvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
            Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqMasterFlag = Me.Columns("qMasterFlag")
            Me.columnHistoryDate = Me.Columns("HistoryDate")
            Me.columnqMasterID = Me.Columns("qMasterID")
            Me.columnqProductType = Me.Columns("qProductType")
            Me.columnPurchaseDate = Me.Columns("PurchaseDate")
            Me.columnMarketValueDate = Me.Columns("MarketValueDate")
            Me.columnMaturityDate = Me.Columns("MaturityDate")
            Me.columnqFundCode = Me.Columns("qFundCode")
            Me.columnqStockCode = Me.Columns("qStockCode")
            Me.columnParcelID = Me.Columns("ParcelID")
            Me.columnUnitFaceValue = Me.Columns("UnitFaceValue")
            Me.columnCostSC = Me.Columns("CostSC")
            Me.columnCostFC = Me.Columns("CostFC")
            Me.columnDevCostFC = Me.Columns("DevCostFC")
            Me.columnStatus = Me.Columns("Status")
            Me.columnBookValue = Me.Columns("BookValue")
            Me.columnBookValue1Int = Me.Columns("BookValue1Int")
            Me.columnMarketValueSC = Me.Columns("MarketValueSC")
            Me.columnMarketValueFC = Me.Columns("MarketValueFC")
            Me.columnRefMarketValueFC = Me.Columns("RefMarketValueFC")
            Me.columnLastMarketValue = Me.Columns("LastMarketValue")
            Me.columnExchgRate = Me.Columns("ExchgRate")
            Me.columnUnrealisedGainsStock = Me.Columns("UnrealisedGainsStock")
            Me.columnDRGainsStock = Me.Columns("DRGainsStock")
            Me.columnCRGainsStock = Me.Columns("CRGainsStock")
            Me.columnUnrealisedGainsExchg = Me.Columns("UnrealisedGainsExchg")
            Me.columnDRGainsExchg = Me.Columns("DRGainsExchg")
            Me.columnCRGainsExchg = Me.Columns("CRGainsExchg")
            Me.columnTIncome = Me.Columns("TIncome")
            Me.columnTRealisedGain = Me.Columns("TRealisedGain")
            Me.columnTRealisedGainFX = Me.Columns("TRealisedGainFX")
            Me.columnTUnrealisedGainsStock = Me.Columns("TUnrealisedGainsStock")
            Me.columnTUnrealisedGainsExchg = Me.Columns("TUnrealisedGainsExchg")
            Me.columnValGains = Me.Columns("ValGains")
            Me.columnCheckValReturn = Me.Columns("CheckValReturn")
            Me.columnRatio = Me.Columns("Ratio")
            Me.columnPriceCurr = Me.Columns("PriceCurr")
            Me.columnPurchaseYTM = Me.Columns("PurchaseYTM")
            Me.columnValueYTM = Me.Columns("ValueYTM")
            Me.columnAccruedInterest = Me.Columns("AccruedInterest")
            Me.columnDRAccruedInt = Me.Columns("DRAccruedInt")
            Me.columnCRAccruedInt = Me.Columns("CRAccruedInt")
            Me.columnAmortAccreation = Me.Columns("AmortAccreation")
            Me.columnDRAmortAccre = Me.Columns("DRAmortAccre")
            Me.columnCRAmortAccre = Me.Columns("CRAmortAccre")
            Me.columnDiminution = Me.Columns("Diminution")
            Me.columnDRDiminution = Me.Columns("DRDiminution")
            Me.columnCRDiminution = Me.Columns("CRDiminution")
            Me.columnqBankAccNo = Me.Columns("qBankAccNo")
            Me.columnqIntSector = Me.Columns("qIntSector")
            Me.columnqRank = Me.Columns("qRank")
            Me.columnBoard = Me.Columns("Board")
            Me.columnCloseCycle = Me.Columns("CloseCycle")
            Me.columnLCD = Me.Columns("LCD")
            Me.columnNCD = Me.Columns("NCD")
            Me.columnBndCalc_c = Me.Columns("BndCalc_c")
            Me.columnExFaceValue = Me.Columns("ExFaceValue")
            Me.columnExPreAcq = Me.Columns("ExPreAcq")
            Me.columnExPreAcqSC = Me.Columns("ExPreAcqSC")
            Me.columnPreAcqSC = Me.Columns("PreAcqSC")
            Me.columnTestValue = Me.Columns("TestValue")
            Me.columnvaHedgeTagKey = Me.Columns("vaHedgeTagKey")
            Me.columniMultiEvtFlag = Me.Columns("iMultiEvtFlag")
            Me.columnfPriceMultiple = Me.Columns("fPriceMultiple")
            Me.columnfRefPrice = Me.Columns("fRefPrice")
            Me.columniDelta = Me.Columns("iDelta")
            Me.columnValFlag = Me.Columns("ValFlag")
            Me.columnDuration = Me.Columns("Duration")
            Me.columnMaturityProfit = Me.Columns("MaturityProfit")
            Me.columnKeyInDate = Me.Columns("KeyInDate")
            Me.columnKeyInBy = Me.Columns("KeyInBy")
            Me.columnStockName = Me.Columns("StockName")
            Me.columnStockCurrency = Me.Columns("StockCurrency")
        End Sub
        
    End Class
    
End Class
End Namespace
