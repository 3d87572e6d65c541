Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
        
        Private columnqMasterFlag As Global.System.Data.DataColumn
        
        Private columnHistoryDate As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnPurchaseDate As Global.System.Data.DataColumn
        
        Private columnMarketValueDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnParcelID As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnDevCostFC As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnBookValue As Global.System.Data.DataColumn
        
        Private columnBookValue1Int As Global.System.Data.DataColumn
        
        Private columnMarketValueSC As Global.System.Data.DataColumn
        
        Private columnMarketValueFC As Global.System.Data.DataColumn
        
        Private columnRefMarketValueFC As Global.System.Data.DataColumn
        
        Private columnLastMarketValue As Global.System.Data.DataColumn
        
        Private columnExchgRate As Global.System.Data.DataColumn
        
        Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
        
        Private columnDRGainsStock As Global.System.Data.DataColumn
        
        Private columnCRGainsStock As Global.System.Data.DataColumn
        
        Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
        
        Private columnDRGainsExchg As Global.System.Data.DataColumn
        
        Private columnCRGainsExchg As Global.System.Data.DataColumn
        
        Private columnValGains As Global.System.Data.DataColumn
        
        Private columnCheckValReturn As Global.System.Data.DataColumn
        
        Private columnRatio As Global.System.Data.DataColumn
        
        Private columnPriceCurr As Global.System.Data.DataColumn
        
        Private columnPurchaseYTM As Global.System.Data.DataColumn
        
        Private columnValueYTM As Global.System.Data.DataColumn
        
        Private columnAccruedInterest As Global.System.Data.DataColumn
        
        Private columnDRAccruedInt As Global.System.Data.DataColumn
        
        Private columnCRAccruedInt As Global.System.Data.DataColumn
        
        Private columnAmortAccreation As Global.System.Data.DataColumn
        
        Private columnDRAmortAccre As Global.System.Data.DataColumn
        
        Private columnCRAmortAccre As Global.System.Data.DataColumn
        
        Private columnDiminution As Global.System.Data.DataColumn
        
        Private columnDRDiminution As Global.System.Data.DataColumn
        
        Private columnCRDiminution As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnqIntSector As Global.System.Data.DataColumn
        
        Private columnqRank As Global.System.Data.DataColumn
        
        Private columnBoard As Global.System.Data.DataColumn
        
        Private columnCloseCycle As Global.System.Data.DataColumn
        
        Private columnLCD As Global.System.Data.DataColumn
        
        Private columnNCD As Global.System.Data.DataColumn
        
        Private columnBndCalc_c As Global.System.Data.DataColumn
        
        Private columnExFaceValue As Global.System.Data.DataColumn
        
        Private columnExPreAcq As Global.System.Data.DataColumn
        
        Private columnExPreAcqSC As Global.System.Data.DataColumn
        
        Private columnPreAcqSC As Global.System.Data.DataColumn
        
        Private columnTestValue As Global.System.Data.DataColumn
        
        Private columnvaHedgeTagKey As Global.System.Data.DataColumn
        
        Private columniMultiEvtFlag As Global.System.Data.DataColumn
        
        Private columnfPriceMultiple As Global.System.Data.DataColumn
        
        Private columnfRefPrice As Global.System.Data.DataColumn
        
        Private columniDelta As Global.System.Data.DataColumn
        
        Private columnValFlag As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnMaturityProfit As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyPair As Global.System.Data.DataColumn
        
        Private columnqDerType As Global.System.Data.DataColumn
        
        Private columnUnderlyingAsset As Global.System.Data.DataColumn
        
        Private columnDayCountBasis As Global.System.Data.DataColumn
        
        Private columnValCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnqFloatCurrency As Global.System.Data.DataColumn
        
        Private columnCapValue As Global.System.Data.DataColumn
        
        Private columnSecondPrincipal As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChanged As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowDeleted As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow( _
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
                    ByVal StockCurrency As String,  _
                    ByVal qCPCode As String,  _
                    ByVal qCurrencyPair As String,  _
                    ByVal qDerType As String,  _
                    ByVal UnderlyingAsset As String,  _
                    ByVal DayCountBasis As Integer,  _
                    ByVal ValCode As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal qFloatCurrency As String,  _
                    ByVal CapValue As Double,  _
                    ByVal SecondPrincipal As Decimal) As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
            Dim pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowTemp As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, StockCurrency, qCPCode, qCurrencyPair, qDerType, UnderlyingAsset, DayCountBasis, ValCode, qCurrencyCode, qFloatCurrency, CapValue, SecondPrincipal}
            pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowTemp.ItemArray = columnValuesArray
            Me.Rows.Add(pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowTemp)
            Return pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowTemp
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
            Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            columnqMasterFlag = MyBase.Columns("qMasterFlag")
            columnHistoryDate = MyBase.Columns("HistoryDate")
            columnqMasterID = MyBase.Columns("qMasterID")
            columnqProductType = MyBase.Columns("qProductType")
            columnPurchaseDate = MyBase.Columns("PurchaseDate")
            columnMarketValueDate = MyBase.Columns("MarketValueDate")
            columnMaturityDate = MyBase.Columns("MaturityDate")
            columnqFundCode = MyBase.Columns("qFundCode")
            columnqStockCode = MyBase.Columns("qStockCode")
            columnParcelID = MyBase.Columns("ParcelID")
            columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            columnCostSC = MyBase.Columns("CostSC")
            columnCostFC = MyBase.Columns("CostFC")
            columnDevCostFC = MyBase.Columns("DevCostFC")
            columnStatus = MyBase.Columns("Status")
            columnBookValue = MyBase.Columns("BookValue")
            columnBookValue1Int = MyBase.Columns("BookValue1Int")
            columnMarketValueSC = MyBase.Columns("MarketValueSC")
            columnMarketValueFC = MyBase.Columns("MarketValueFC")
            columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
            columnLastMarketValue = MyBase.Columns("LastMarketValue")
            columnExchgRate = MyBase.Columns("ExchgRate")
            columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
            columnDRGainsStock = MyBase.Columns("DRGainsStock")
            columnCRGainsStock = MyBase.Columns("CRGainsStock")
            columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
            columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
            columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
            columnValGains = MyBase.Columns("ValGains")
            columnCheckValReturn = MyBase.Columns("CheckValReturn")
            columnRatio = MyBase.Columns("Ratio")
            columnPriceCurr = MyBase.Columns("PriceCurr")
            columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            columnValueYTM = MyBase.Columns("ValueYTM")
            columnAccruedInterest = MyBase.Columns("AccruedInterest")
            columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
            columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
            columnAmortAccreation = MyBase.Columns("AmortAccreation")
            columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
            columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
            columnDiminution = MyBase.Columns("Diminution")
            columnDRDiminution = MyBase.Columns("DRDiminution")
            columnCRDiminution = MyBase.Columns("CRDiminution")
            columnqBankAccNo = MyBase.Columns("qBankAccNo")
            columnqIntSector = MyBase.Columns("qIntSector")
            columnqRank = MyBase.Columns("qRank")
            columnBoard = MyBase.Columns("Board")
            columnCloseCycle = MyBase.Columns("CloseCycle")
            columnLCD = MyBase.Columns("LCD")
            columnNCD = MyBase.Columns("NCD")
            columnBndCalc_c = MyBase.Columns("BndCalc_c")
            columnExFaceValue = MyBase.Columns("ExFaceValue")
            columnExPreAcq = MyBase.Columns("ExPreAcq")
            columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
            columnPreAcqSC = MyBase.Columns("PreAcqSC")
            columnTestValue = MyBase.Columns("TestValue")
            columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
            columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
            columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
            columnfRefPrice = MyBase.Columns("fRefPrice")
            columniDelta = MyBase.Columns("iDelta")
            columnValFlag = MyBase.Columns("ValFlag")
            columnDuration = MyBase.Columns("Duration")
            columnMaturityProfit = MyBase.Columns("MaturityProfit")
            columnStockCurrency = MyBase.Columns("StockCurrency")
            columnqCPCode = MyBase.Columns("qCPCode")
            columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
            columnqDerType = MyBase.Columns("qDerType")
            columnUnderlyingAsset = MyBase.Columns("UnderlyingAsset")
            columnDayCountBasis = MyBase.Columns("DayCountBasis")
            columnValCode = MyBase.Columns("ValCode")
            columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            columnqFloatCurrency = MyBase.Columns("qFloatCurrency")
            columnCapValue = MyBase.Columns("CapValue")
            columnSecondPrincipal = MyBase.Columns("SecondPrincipal")
        End Sub
        
    End Class
    
End Class
End Namespace
