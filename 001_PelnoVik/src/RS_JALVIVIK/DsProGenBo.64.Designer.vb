Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexPositionMstHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionMstHstRow)
        
        Private columnHistoryDate As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnPurchaseDate As Global.System.Data.DataColumn
        
        Private columnMarketValueDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnParcelID As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnBookValue As Global.System.Data.DataColumn
        
        Private columnBookValue1Int As Global.System.Data.DataColumn
        
        Private columnMarketValueSC As Global.System.Data.DataColumn
        
        Private columnMarketValueFC As Global.System.Data.DataColumn
        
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
        
        Private columnqIntSector As Global.System.Data.DataColumn
        
        Private columnqRank As Global.System.Data.DataColumn
        
        Private columnBoard As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnKLSESectorName As Global.System.Data.DataColumn
        
        Private columnPlaceFlag As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
        Private columnSpecialValuation As Global.System.Data.DataColumn
        
        Private columnUTFlag As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnqManagerCode As Global.System.Data.DataColumn
        
        Private columnIssuedSize As Global.System.Data.DataColumn
        
        Private columnCshTypeDesc As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnqCountryID As Global.System.Data.DataColumn
        
        Private columnCloseCycle As Global.System.Data.DataColumn
        
        Private columnRefMarketValueFC As Global.System.Data.DataColumn
        
        Private columnFG1 As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnCPName As Global.System.Data.DataColumn
        
        Private columnValuationMethod As Global.System.Data.DataColumn
        
        Private columnqMasterFlag As Global.System.Data.DataColumn
        
        Private columniMultiEvtFlag As Global.System.Data.DataColumn
        
        Private columnfPriceMultiple As Global.System.Data.DataColumn
        
        Private columnfRefPrice As Global.System.Data.DataColumn
        
        Private columniDelta As Global.System.Data.DataColumn
        
        Private columnvaHedgeTagKey As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnTestValue As Global.System.Data.DataColumn
        
        Private columnqIssuerCode As Global.System.Data.DataColumn
        
        Private columnqIssuerGrpCode As Global.System.Data.DataColumn
        
        Private columnISINCode As Global.System.Data.DataColumn
        
        Private columnUnGnL As Global.System.Data.DataColumn
        
        Private columnAmortYTM As Global.System.Data.DataColumn
        
        Private columnAccIntFx As Global.System.Data.DataColumn
        
        Private columnDrAccIntFx As Global.System.Data.DataColumn
        
        Private columnCrAccIntFx As Global.System.Data.DataColumn
        
        Private columnAmortAccreFX As Global.System.Data.DataColumn
        
        Private columnDrAmortAccreFX As Global.System.Data.DataColumn
        
        Private columnCrAmortAccreFX As Global.System.Data.DataColumn
        
        Private columnWTHTax As Global.System.Data.DataColumn
        
        Private columnDrWTHTax As Global.System.Data.DataColumn
        
        Private columnCrWTHTax As Global.System.Data.DataColumn
        
        Private columnAmortAccreationSC As Global.System.Data.DataColumn
        
        Private columnAccruedInterestSC As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_LorvoVexPositionMstHstRowDeleting As v_LorvoVexPositionMstHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_LorvoVexPositionMstHstRowDeleted As v_LorvoVexPositionMstHstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addv_LorvoVexPositionMstHstRow(ByVal row As v_LorvoVexPositionMstHstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addv_LorvoVexPositionMstHstRow( _
                    ByVal HistoryDate As Date,  _
                    ByVal qMasterID As String,  _
                    ByVal qProductType As String,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal MarketValueDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal StockName As String,  _
                    ByVal ParcelID As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal Status As String,  _
                    ByVal BookValue As Decimal,  _
                    ByVal BookValue1Int As Decimal,  _
                    ByVal MarketValueSC As Decimal,  _
                    ByVal MarketValueFC As Decimal,  _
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
                    ByVal qIntSector As Short,  _
                    ByVal qRank As Double,  _
                    ByVal Board As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal FundName As String,  _
                    ByVal KLSESectorName As String,  _
                    ByVal PlaceFlag As Short,  _
                    ByVal StockCurrency As String,  _
                    ByVal qAssetClass As String,  _
                    ByVal SpecialValuation As Short,  _
                    ByVal UTFlag As Short,  _
                    ByVal Description As String,  _
                    ByVal qManagerCode As String,  _
                    ByVal IssuedSize As Double,  _
                    ByVal CshTypeDesc As String,  _
                    ByVal Inactive As Short,  _
                    ByVal qCountryID As String,  _
                    ByVal CloseCycle As Integer,  _
                    ByVal RefMarketValueFC As Decimal,  _
                    ByVal FG1 As String,  _
                    ByVal qCPCode As String,  _
                    ByVal CPName As String,  _
                    ByVal ValuationMethod As Integer,  _
                    ByVal qMasterFlag As Integer,  _
                    ByVal iMultiEvtFlag As Integer,  _
                    ByVal fPriceMultiple As Double,  _
                    ByVal fRefPrice As Double,  _
                    ByVal iDelta As Short,  _
                    ByVal vaHedgeTagKey As String,  _
                    ByVal qBankAccNo As String,  _
                    ByVal TestValue As Decimal,  _
                    ByVal qIssuerCode As String,  _
                    ByVal qIssuerGrpCode As String,  _
                    ByVal ISINCode As String,  _
                    ByVal UnGnL As Decimal,  _
                    ByVal AmortYTM As Double,  _
                    ByVal AccIntFx As Decimal,  _
                    ByVal DrAccIntFx As String,  _
                    ByVal CrAccIntFx As String,  _
                    ByVal AmortAccreFX As Decimal,  _
                    ByVal DrAmortAccreFX As String,  _
                    ByVal CrAmortAccreFX As String,  _
                    ByVal WTHTax As Decimal,  _
                    ByVal DrWTHTax As String,  _
                    ByVal CrWTHTax As String,  _
                    ByVal AmortAccreationSC As Decimal,  _
                    ByVal AccruedInterestSC As Decimal) As v_LorvoVexPositionMstHstRow
            Dim rowv_LorvoVexPositionMstHstRow As v_LorvoVexPositionMstHstRow = CType(Me.NewRow,v_LorvoVexPositionMstHstRow)
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, StockName, ParcelID, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qIntSector, qRank, Board, KeyInDate, KeyInBy, FundName, KLSESectorName, PlaceFlag, StockCurrency, qAssetClass, SpecialValuation, UTFlag, Description, qManagerCode, IssuedSize, CshTypeDesc, Inactive, qCountryID, CloseCycle, RefMarketValueFC, FG1, qCPCode, CPName, ValuationMethod, qMasterFlag, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, vaHedgeTagKey, qBankAccNo, TestValue, qIssuerCode, qIssuerGrpCode, ISINCode, UnGnL, AmortYTM, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, WTHTax, DrWTHTax, CrWTHTax, AmortAccreationSC, AccruedInterestSC}
            rowv_LorvoVexPositionMstHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowv_LorvoVexPositionMstHstRow)
            Return rowv_LorvoVexPositionMstHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As v_LorvoVexPositionMstHstDataTable = CType(MyBase.Clone,v_LorvoVexPositionMstHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New v_LorvoVexPositionMstHstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnBookValue = MyBase.Columns("BookValue")
            Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
            Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
            Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
            Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
            Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
            Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
            Me.columnValGains = MyBase.Columns("ValGains")
            Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
            Me.columnRatio = MyBase.Columns("Ratio")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            Me.columnValueYTM = MyBase.Columns("ValueYTM")
            Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
            Me.columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
            Me.columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
            Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
            Me.columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
            Me.columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
            Me.columnDiminution = MyBase.Columns("Diminution")
            Me.columnDRDiminution = MyBase.Columns("DRDiminution")
            Me.columnCRDiminution = MyBase.Columns("CRDiminution")
            Me.columnqIntSector = MyBase.Columns("qIntSector")
            Me.columnqRank = MyBase.Columns("qRank")
            Me.columnBoard = MyBase.Columns("Board")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnKLSESectorName = MyBase.Columns("KLSESectorName")
            Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnqManagerCode = MyBase.Columns("qManagerCode")
            Me.columnIssuedSize = MyBase.Columns("IssuedSize")
            Me.columnCshTypeDesc = MyBase.Columns("CshTypeDesc")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnCloseCycle = MyBase.Columns("CloseCycle")
            Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
            Me.columnFG1 = MyBase.Columns("FG1")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCPName = MyBase.Columns("CPName")
            Me.columnValuationMethod = MyBase.Columns("ValuationMethod")
            Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
            Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
            Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
            Me.columnfRefPrice = MyBase.Columns("fRefPrice")
            Me.columniDelta = MyBase.Columns("iDelta")
            Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnTestValue = MyBase.Columns("TestValue")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnqIssuerGrpCode = MyBase.Columns("qIssuerGrpCode")
            Me.columnISINCode = MyBase.Columns("ISINCode")
            Me.columnUnGnL = MyBase.Columns("UnGnL")
            Me.columnAmortYTM = MyBase.Columns("AmortYTM")
            Me.columnAccIntFx = MyBase.Columns("AccIntFx")
            Me.columnDrAccIntFx = MyBase.Columns("DrAccIntFx")
            Me.columnCrAccIntFx = MyBase.Columns("CrAccIntFx")
            Me.columnAmortAccreFX = MyBase.Columns("AmortAccreFX")
            Me.columnDrAmortAccreFX = MyBase.Columns("DrAmortAccreFX")
            Me.columnCrAmortAccreFX = MyBase.Columns("CrAmortAccreFX")
            Me.columnWTHTax = MyBase.Columns("WTHTax")
            Me.columnDrWTHTax = MyBase.Columns("DrWTHTax")
            Me.columnCrWTHTax = MyBase.Columns("CrWTHTax")
            Me.columnAmortAccreationSC = MyBase.Columns("AmortAccreationSC")
            Me.columnAccruedInterestSC = MyBase.Columns("AccruedInterestSC")
        End Sub
        
    End Class
    
End Class
End Namespace
