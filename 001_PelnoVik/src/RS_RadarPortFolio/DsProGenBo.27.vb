' Defines the column layout, typed-row creation, typed change events and XML schema hook for a
' position-history table nested in the DsProGenBo DataSet, and begins a second table for
' spRollByProduct. InitClass builds every column and its null and length constraints. Rows created
' through NewRow come back as the typed row class because NewRowFromBuilder produces them. Each
' base row event is passed on as a typed event after the DataTable's own handling runs.
' GetTypedTableSchema supplies the XML schema type used to serialize the table and registers the
' DataSet schema in the caller's set no more than once per identical copy.
Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class v_LorvoVexPositionMstHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' Creates each DataColumn, adds it to the table, then applies constraints; it runs
            ''' once per table instance, and the column fields it assigns must be set before any
            ''' typed row accessor reads them. Columns are added in this order, so ordinal positions
            ''' follow it (HistoryDate is 0, qMasterID is 1), which matters for ItemArray and
            ''' LoadDataRow, which take values by position. Changing a column's order, name or type
            ''' here changes how existing data maps onto it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is an Element mapping with no namespace, so in DataSet XML it
                ' appears as a child element named after the column, for example <HistoryDate>.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' String columns get no length limit until MaxLength is set in the constraint
                ' block below; the limit is checked when a value is assigned, not here.
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' Money amounts are held as Decimal while rates, prices, yields and ratios below
                ' are Double, so arithmetic mixing them needs a conversion, which Option Strict
                ' Off lets the compiler insert without complaint.
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New Global.System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New Global.System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate is a Double and is non-null, so a row cannot be added without a rate
                ' being set.
                Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnDRGainsStock = New Global.System.Data.DataColumn("DRGainsStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New Global.System.Data.DataColumn("CRGainsStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New Global.System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New Global.System.Data.DataColumn("DRGainsExchg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New Global.System.Data.DataColumn("CRGainsExchg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnValGains = New Global.System.Data.DataColumn("ValGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                Me.columnCheckValReturn = New Global.System.Data.DataColumn("CheckValReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New Global.System.Data.DataColumn("Ratio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New Global.System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New Global.System.Data.DataColumn("DRAccruedInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New Global.System.Data.DataColumn("CRAccruedInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New Global.System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New Global.System.Data.DataColumn("DRAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New Global.System.Data.DataColumn("CRAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New Global.System.Data.DataColumn("Diminution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New Global.System.Data.DataColumn("DRDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New Global.System.Data.DataColumn("CRDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                ' qIntSector, PlaceFlag, SpecialValuation, UTFlag, Inactive and iDelta are Short,
                ' so values outside -32768 to 32767 fail when stored.
                Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New Global.System.Data.DataColumn("Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnKLSESectorName = New Global.System.Data.DataColumn("KLSESectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKLSESectorName)
                Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnSpecialValuation = New Global.System.Data.DataColumn("SpecialValuation", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSpecialValuation)
                Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqManagerCode)
                Me.columnIssuedSize = New Global.System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnCshTypeDesc = New Global.System.Data.DataColumn("CshTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshTypeDesc)
                Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                ' CloseCycle, ValuationMethod, qMasterFlag and iMultiEvtFlag are Integer columns;
                ' of these, only ValuationMethod is left nullable by the constraints below.
                Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnRefMarketValueFC = New Global.System.Data.DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnFG1 = New Global.System.Data.DataColumn("FG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFG1)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPName)
                Me.columnValuationMethod = New Global.System.Data.DataColumn("ValuationMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValuationMethod)
                Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columniMultiEvtFlag = New Global.System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New Global.System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New Global.System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New Global.System.Data.DataColumn("iDelta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnvaHedgeTagKey = New Global.System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnTestValue = New Global.System.Data.DataColumn("TestValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnqIssuerGrpCode = New Global.System.Data.DataColumn("qIssuerGrpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerGrpCode)
                Me.columnISINCode = New Global.System.Data.DataColumn("ISINCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                ' UnGnL is made read-only further down and, unlike most numeric columns, is never
                ' marked non-null, so it can hold DBNull.
                Me.columnUnGnL = New Global.System.Data.DataColumn("UnGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnL)
                Me.columnAmortYTM = New Global.System.Data.DataColumn("AmortYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortYTM)
                Me.columnAccIntFx = New Global.System.Data.DataColumn("AccIntFx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccIntFx)
                Me.columnDrAccIntFx = New Global.System.Data.DataColumn("DrAccIntFx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAccIntFx)
                Me.columnCrAccIntFx = New Global.System.Data.DataColumn("CrAccIntFx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAccIntFx)
                Me.columnAmortAccreFX = New Global.System.Data.DataColumn("AmortAccreFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreFX)
                Me.columnDrAmortAccreFX = New Global.System.Data.DataColumn("DrAmortAccreFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAmortAccreFX)
                Me.columnCrAmortAccreFX = New Global.System.Data.DataColumn("CrAmortAccreFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAmortAccreFX)
                Me.columnWTHTax = New Global.System.Data.DataColumn("WTHTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTax)
                Me.columnDrWTHTax = New Global.System.Data.DataColumn("DrWTHTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrWTHTax)
                Me.columnCrWTHTax = New Global.System.Data.DataColumn("CrWTHTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrWTHTax)
                Me.columnAmortAccreationSC = New Global.System.Data.DataColumn("AmortAccreationSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreationSC)
                Me.columnAccruedInterestSC = New Global.System.Data.DataColumn("AccruedInterestSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterestSC)
                ' Everything from here on is constraint setup. A column with AllowDBNull false
                ' starts as DBNull in a new row, so adding the row before giving it a value raises
                ' NoNullAllowedException; for example, a row with HistoryDate unset fails on
                ' Rows.Add.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength 100 means assigning a 101-character string to qMasterID is rejected
                ' with an exception rather than being truncated.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType, like StockCurrency below, allows at most 3 characters.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' StockName has a length cap but no null rule, so it may stay DBNull; the same
                ' holds for FundName, KLSESectorName, Description and the other name and code
                ' columns that only get MaxLength.
                Me.columnStockName.MaxLength = 200
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status is limited to a single character and must be present.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                Me.columnDRGainsStock.AllowDBNull = false
                ' Every DR/CR string column in this table, in either letter case, is capped at 30
                ' characters and is non-null.
                Me.columnDRGainsStock.MaxLength = 30
                Me.columnCRGainsStock.AllowDBNull = false
                Me.columnCRGainsStock.MaxLength = 30
                Me.columnUnrealisedGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.MaxLength = 30
                Me.columnCRGainsExchg.AllowDBNull = false
                Me.columnCRGainsExchg.MaxLength = 30
                Me.columnValGains.AllowDBNull = false
                Me.columnCheckValReturn.AllowDBNull = false
                Me.columnRatio.AllowDBNull = false
                Me.columnPriceCurr.AllowDBNull = false
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnValueYTM.AllowDBNull = false
                Me.columnAccruedInterest.AllowDBNull = false
                Me.columnDRAccruedInt.AllowDBNull = false
                Me.columnDRAccruedInt.MaxLength = 30
                Me.columnCRAccruedInt.AllowDBNull = false
                Me.columnCRAccruedInt.MaxLength = 30
                Me.columnAmortAccreation.AllowDBNull = false
                Me.columnDRAmortAccre.AllowDBNull = false
                Me.columnDRAmortAccre.MaxLength = 30
                Me.columnCRAmortAccre.AllowDBNull = false
                Me.columnCRAmortAccre.MaxLength = 30
                Me.columnDiminution.AllowDBNull = false
                Me.columnDRDiminution.AllowDBNull = false
                Me.columnDRDiminution.MaxLength = 30
                Me.columnCRDiminution.AllowDBNull = false
                Me.columnCRDiminution.MaxLength = 30
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                ' Board and qCountryID each allow at most two characters; Board is also required.
                Me.columnBoard.MaxLength = 2
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' FundName allows up to 350 characters, the longest limit here after Description's
                ' 500.
                Me.columnFundName.MaxLength = 350
                Me.columnKLSESectorName.MaxLength = 150
                Me.columnStockCurrency.MaxLength = 3
                Me.columnqAssetClass.MaxLength = 10
                Me.columnDescription.MaxLength = 500
                Me.columnqManagerCode.MaxLength = 15
                Me.columnCshTypeDesc.MaxLength = 50
                Me.columnqCountryID.MaxLength = 2
                ' CloseCycle and RefMarketValueFC are required, while FG1, qCPCode and CPName only
                ' carry length caps.
                Me.columnCloseCycle.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnFG1.MaxLength = 20
                Me.columnqCPCode.MaxLength = 20
                Me.columnCPName.MaxLength = 150
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                ' vaHedgeTagKey and qBankAccNo must be non-null, so a row with no hedge tag or
                ' bank account still needs some string, such as an empty one, before it can be
                ' added.
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                ' TestValue is a required Decimal like the other amount columns.
                Me.columnTestValue.AllowDBNull = false
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnqIssuerGrpCode.MaxLength = 15
                Me.columnISINCode.MaxLength = 50
                ' ReadOnly blocks changes to UnGnL once a row belongs to the table; an attempt
                ' raises ReadOnlyException, so its value has to come from filling or loading data
                ' or be set on a detached row.
                Me.columnUnGnL.ReadOnly = true
                ' The FX and withholding-tax columns that follow are required amounts, each paired
                ' with required 30-character DR and CR strings.
                Me.columnAmortYTM.AllowDBNull = false
                Me.columnAccIntFx.AllowDBNull = false
                Me.columnDrAccIntFx.AllowDBNull = false
                Me.columnDrAccIntFx.MaxLength = 30
                Me.columnCrAccIntFx.AllowDBNull = false
                Me.columnCrAccIntFx.MaxLength = 30
                Me.columnAmortAccreFX.AllowDBNull = false
                Me.columnDrAmortAccreFX.AllowDBNull = false
                Me.columnDrAmortAccreFX.MaxLength = 30
                Me.columnCrAmortAccreFX.AllowDBNull = false
                Me.columnCrAmortAccreFX.MaxLength = 30
                Me.columnWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.MaxLength = 30
                Me.columnCrWTHTax.AllowDBNull = false
                Me.columnCrWTHTax.MaxLength = 30
                ' The final two SC amount columns are also required, so a new row needs values for
                ' them like the other non-null columns.
                Me.columnAmortAccreationSC.AllowDBNull = false
                Me.columnAccruedInterestSC.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' NewRow calls the NewRowFromBuilder override below, so the cast always gets a
            ''' v_LorvoVexPositionMstHstRow. The row starts detached: it is not in Rows until it is
            ''' added, and all non-null columns must be filled first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newv_LorvoVexPositionMstHstRow() As v_LorvoVexPositionMstHstRow
                Return CType(Me.NewRow,v_LorvoVexPositionMstHstRow)
            End Function
            
            ''' <summary>
            ''' The DataTable calls this whenever it makes a row, from NewRow, from adapter fills or
            ''' from XML loads, which makes every row in this table the typed class that the event
            ''' casts below depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New v_LorvoVexPositionMstHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the DataTable base, which uses it when it needs the
            ''' row type, for example when building row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_LorvoVexPositionMstHstRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so the untyped RowChanged event and the table's internal
            ''' bookkeeping come before the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The cast cannot fail for rows this table created, since NewRowFromBuilder only
                ' creates this type; e.Action tells subscribers whether the change was an add, a
                ' change, a commit or a rollback.
                RaiseEvent v_LorvoVexPositionMstHstRowChanged(Me, New v_LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,v_LorvoVexPositionMstHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The changing event fires before the change takes effect, so a handler that throws
            ''' here stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent v_LorvoVexPositionMstHstRowChanging(Me, New v_LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,v_LorvoVexPositionMstHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Forwards row deletions as the typed Deleted event once the base processing is done.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent v_LorvoVexPositionMstHstRowDeleted(Me, New v_LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,v_LorvoVexPositionMstHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before deletion finishes, so a typed handler still sees the row's current
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent v_LorvoVexPositionMstHstRowDeleting(Me, New v_LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,v_LorvoVexPositionMstHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted as
            ''' DataRow.Delete does, so no pending delete is left for a data adapter to send to the
            ''' database; the deleting and deleted events above still fire.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removev_LorvoVexPositionMstHstRow(ByVal row As v_LorvoVexPositionMstHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider attribute pattern so the XML serializer can ask the
            ''' class for its schema type. It returns a complex type that allows XML Schema content
            ''' and then a diffgram. It also ensures the full DataSet schema is in the caller's set
            ''' without adding a duplicate when an identical copy is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type has no fixed element structure; its shape comes from the
                ' wildcard particles and fixed attributes built below.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and serializable schema;
                ' it holds no data.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' processed leniently, so an inline schema may or may not be present.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes elements from the diffgram namespace, so the table's
                ' rows travel in DataSet diffgram form.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 and the default MaxOccurs of 1 mean exactly one diffgram element
                ' must follow.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' A fixed namespace attribute ties the serialized table to the DataSet's
                ' namespace.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName records which typed table class the XML belongs to.
                attribute2.FixedValue = "v_LorvoVexPositionMstHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Gets the full DataSet schema, whose TargetNamespace is used to look for existing
                ' copies in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only if xs already holds schemas for that namespace is a byte comparison needed;
                ' otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the new schema's bytes and s2 is reused for each candidate, so both
                    ' are closed in the Finally block however the loop ends.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The new schema is written once; each existing schema under the same
                        ' namespace is then written to s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears the previous candidate's bytes so that s2 holds
                            ' only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are required before any bytes are read; for example, a
                            ' 4,000-byte candidate is skipped at once against a 4,010-byte new
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step, one byte at a time, until s1 is
                                ' used up or a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, and the method
                                ' returns without adding, so calling this twice with the same set
                                ' adds the schema only once.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed even on the early Return, because Finally runs
                        ' before the method exits.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace or when no candidate matched,
                ' so the DataSet schema is added to the caller's set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spRollByProductDataTable
            Inherits Global.System.Data.TypedTableBase(Of spRollByProductRow)
            
            ''' <summary>
            ''' Builds a standalone table named spRollByProduct; TableName is set before InitClass
            ''' so the columns are created on an already-named table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spRollByProduct"
                ' BeginInit and EndInit bracket InitClass so that column creation counts as one
                ' initialization step of the table.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, using the row-change handler type for this table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spRollByProductRowChanging As spRollByProductRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged for this table's rows.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spRollByProductRowChanged As spRollByProductRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleting, raised while a row is being removed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spRollByProductRowDeleting As spRollByProductRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleted, raised after a row's removal has been processed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spRollByProductRowDeleted As spRollByProductRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
