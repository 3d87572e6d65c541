' Defines a strongly typed ADO.NET table of position history rows: dates, fund and stock codes,
' parcel IDs, cost, book and market values, and debit/credit account strings per gain, interest,
' amortisation, diminution and tax amount. InitClass first adds every column and only then sets
' null and length constraints. NewRow creates typed rows through NewRowFromBuilder, and the OnRow
' overrides turn the table's change events into typed events. GetTypedTableSchema gives XML
' serialization a schema type and registers the dataset schema in the caller's set. A second table
' type, spRollByProduct, declares its typed events and a constructor. Option Strict Off allows
' implicit narrowing and late binding, while Option Explicit On still requires declared variables.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class v_LorvoVexPositionMstHstDataTable
            Inherits TypedTableBase(Of v_LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' InitClass builds the table's schema in two passes: first it creates and adds every
            ''' column, then it sets AllowDBNull, MaxLength and ReadOnly. The order of the
            ''' Columns.Add calls fixes each column's ordinal, so ItemArray and index-based access
            ''' follow this sequence. Moving an Add call shifts the positions of every later column.
            ''' The DebuggerNonUserCode attribute makes the debugger step over this method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created with MappingType.Element, so DataSet XML writes the value
                ' as a child element of the row rather than as an attribute. A Nothing expression
                ' means the column holds stored values, not computed ones.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New DataColumn("StockName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' Money amounts such as face value, cost, book and market values use Decimal,
                ' which keeps exact decimal digits. Rates, prices and ratios, such as ExchgRate,
                ' use Double.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnStatus = New DataColumn("Status", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New DataColumn("BookValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate is a Double, while the market values beside it are Decimal. Code that
                ' combines them needs an explicit conversion between the two types.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' The DR/CR string columns come in pairs next to an amount column:
                ' UnrealisedGainsStock, UnrealisedGainsExchg, AccruedInterest, AmortAccreation,
                ' Diminution, and later the FX and withholding tax amounts. Each pair has
                ' MaxLength 30 and disallows null.
                Me.columnDRGainsStock = New DataColumn("DRGainsStock", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New DataColumn("CRGainsStock", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New DataColumn("DRGainsExchg", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New DataColumn("CRGainsExchg", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnValGains = New DataColumn("ValGains", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                Me.columnCheckValReturn = New DataColumn("CheckValReturn", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New DataColumn("Ratio", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New DataColumn("DRAccruedInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New DataColumn("CRAccruedInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New DataColumn("DRAmortAccre", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New DataColumn("CRAmortAccre", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New DataColumn("Diminution", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New DataColumn("DRDiminution", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New DataColumn("CRDiminution", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                ' Flag-like and sector columns use Int16. Assigning a value outside -32768 to
                ' 32767 fails the conversion when it is stored.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnFundName = New DataColumn("FundName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnKLSESectorName = New DataColumn("KLSESectorName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKLSESectorName)
                Me.columnPlaceFlag = New DataColumn("PlaceFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnSpecialValuation = New DataColumn("SpecialValuation", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSpecialValuation)
                Me.columnUTFlag = New DataColumn("UTFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnDescription = New DataColumn("Description", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnqManagerCode = New DataColumn("qManagerCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqManagerCode)
                Me.columnIssuedSize = New DataColumn("IssuedSize", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnCshTypeDesc = New DataColumn("CshTypeDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshTypeDesc)
                Me.columnInactive = New DataColumn("Inactive", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnqCountryID = New DataColumn("qCountryID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                ' CloseCycle, ValuationMethod, qMasterFlag and iMultiEvtFlag are Int32, so they
                ' are wider than the Int16 flag columns above.
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnRefMarketValueFC = New DataColumn("RefMarketValueFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnFG1 = New DataColumn("FG1", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFG1)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnCPName = New DataColumn("CPName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPName)
                Me.columnValuationMethod = New DataColumn("ValuationMethod", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValuationMethod)
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New DataColumn("iDelta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnTestValue = New DataColumn("TestValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnqIssuerGrpCode = New DataColumn("qIssuerGrpCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerGrpCode)
                Me.columnISINCode = New DataColumn("ISINCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                ' UnGnL is later marked ReadOnly and keeps the default AllowDBNull of True.
                Me.columnUnGnL = New DataColumn("UnGnL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnL)
                Me.columnAmortYTM = New DataColumn("AmortYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortYTM)
                Me.columnAccIntFx = New DataColumn("AccIntFx", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccIntFx)
                Me.columnDrAccIntFx = New DataColumn("DrAccIntFx", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAccIntFx)
                Me.columnCrAccIntFx = New DataColumn("CrAccIntFx", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAccIntFx)
                Me.columnAmortAccreFX = New DataColumn("AmortAccreFX", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreFX)
                Me.columnDrAmortAccreFX = New DataColumn("DrAmortAccreFX", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAmortAccreFX)
                Me.columnCrAmortAccreFX = New DataColumn("CrAmortAccreFX", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAmortAccreFX)
                Me.columnWTHTax = New DataColumn("WTHTax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTax)
                Me.columnDrWTHTax = New DataColumn("DrWTHTax", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrWTHTax)
                Me.columnCrWTHTax = New DataColumn("CrWTHTax", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrWTHTax)
                Me.columnAmortAccreationSC = New DataColumn("AmortAccreationSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreationSC)
                Me.columnAccruedInterestSC = New DataColumn("AccruedInterestSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterestSC)
                ' From here on the constraints are applied. A column set to AllowDBNull = false
                ' rejects a row whose value is DBNull when the row is added or its edit ends. Such
                ' rows must therefore get every one of these values before they enter the table.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies to the string value being assigned. A qMasterID of 101
                ' characters raises an exception, while 100 characters is accepted.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType holds at most 3 characters. For example, "ABC" is stored and "ABCD"
                ' is rejected.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' StockName gets a length limit but no AllowDBNull setting, so it keeps the
                ' default True and may be DBNull.
                Me.columnStockName.MaxLength = 200
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status is limited to a single character. A value of "AB" fails on assignment.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                Me.columnDRGainsStock.AllowDBNull = false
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
                ' Board allows only two characters and cannot be null.
                Me.columnBoard.MaxLength = 2
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' FundName, KLSESectorName, StockCurrency, qAssetClass, Description, qManagerCode,
                ' CshTypeDesc and qCountryID only get length limits. They stay nullable, so
                ' readers must check for DBNull before reading them.
                Me.columnFundName.MaxLength = 350
                Me.columnKLSESectorName.MaxLength = 150
                Me.columnStockCurrency.MaxLength = 3
                Me.columnqAssetClass.MaxLength = 10
                Me.columnDescription.MaxLength = 500
                Me.columnqManagerCode.MaxLength = 15
                Me.columnCshTypeDesc.MaxLength = 50
                Me.columnqCountryID.MaxLength = 2
                ' CloseCycle and RefMarketValueFC are required. The columns between them and the
                ' descriptive strings above remain nullable.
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
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnTestValue.AllowDBNull = false
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnqIssuerGrpCode.MaxLength = 15
                Me.columnISINCode.MaxLength = 50
                ' Once a row is attached to the table, assigning UnGnL throws a ReadOnlyException.
                ' Values for it have to arrive while the row is new or detached, or through
                ' loading.
                Me.columnUnGnL.ReadOnly = true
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
                ' The two SC amounts close the constraint list. Both are required, like their
                ' non-SC counterparts.
                Me.columnAmortAccreationSC.AllowDBNull = false
                Me.columnAccruedInterestSC.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Newv_LorvoVexPositionMstHstRow creates a detached typed row that carries the table's
            ''' schema and default values. The caller fills it and then adds it to Rows, which is
            ''' when the null constraints are checked.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_LorvoVexPositionMstHstRow() As v_LorvoVexPositionMstHstRow
                ' NewRow goes through NewRowFromBuilder below, which is why this cast to the typed
                ' row holds.
                Return CType(Me.NewRow,v_LorvoVexPositionMstHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow and data loading create the typed row class, which is why the casts
                ' to v_LorvoVexPositionMstHstRow elsewhere in this class hold.
                Return New v_LorvoVexPositionMstHstRow(builder)
            End Function
            
            ''' <summary>
            ''' GetRowType tells the base table which row class it holds. TypedTableBase and
            ''' row-array creation rely on it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(v_LorvoVexPositionMstHstRow)
            End Function
            
            ''' <summary>
            ''' OnRowChanged first runs the base handling, which raises the untyped RowChanged
            ''' event. It then raises the typed event with the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The check skips building event arguments when no handler is attached. The cast
                ' to the typed row holds because rows come from NewRowFromBuilder.
                If (Not (Me.v_LorvoVexPositionMstHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionMstHstRowChanged(Me, New v_LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,v_LorvoVexPositionMstHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' OnRowChanging runs before a change is committed to the row. Typed handlers therefore
            ''' see the row in its pre-change state alongside the pending action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.v_LorvoVexPositionMstHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionMstHstRowChanging(Me, New v_LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,v_LorvoVexPositionMstHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' OnRowDeleted forwards the base Deleted notification as the typed Deleted event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_LorvoVexPositionMstHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionMstHstRowDeleted(Me, New v_LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,v_LorvoVexPositionMstHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' OnRowDeleting fires before the row is marked deleted, so handlers can still read its
            ''' current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_LorvoVexPositionMstHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionMstHstRowDeleting(Me, New v_LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,v_LorvoVexPositionMstHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removev_LorvoVexPositionMstHstRow takes a row out of the collection entirely, like
            ''' Delete followed by AcceptChanges. No pending deletion remains for a data adapter to
            ''' send to the database. To have the deletion saved, call Delete on the row instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_LorvoVexPositionMstHstRow(ByVal row As v_LorvoVexPositionMstHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XML serialization calls GetTypedTableSchema through the XmlSchemaProvider attribute.
            ''' It returns a complex type for the table and, as a side effect, makes sure the
            ''' dataset's schema is in xs. A new DsProGenBo is created on each call only to read its
            ''' Namespace and serializable schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' which allows an inline schema to precede the data.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' A MinOccurs of 0 and a MaxOccurs of Decimal.MaxValue make this wildcard optional
                ' and unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace, which carries the row data with its change state. Lax processing
                ' validates its content only where a schema for it is known.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed "namespace" and "tableTypeName" attributes record which dataset
                ' namespace and table type the serialized content belongs to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "v_LorvoVexPositionMstHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The remaining code adds the dataset schema to xs at most once per identical
                ' schema text. Adding a second schema with the same target namespace and different
                ' content would produce conflicting definitions.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' If no schema with the target namespace is present yet, the comparison is skipped
                ' and the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written once into s1, and each candidate schema
                        ' from xs is then written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for each candidate schema, so truncating it to zero
                            ' length first stops an earlier schema's bytes from being left in the
                            ' stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths mean the schemas differ, so the byte loop only
                            ' runs when the lengths are equal. For example, 1200 bytes against
                            ' 1180 moves straight on to the next schema.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing, because writing leaves
                                ' each position at the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream per step and continues
                                ' while the bytes match and s1 has data left. It has no body
                                ' because the reads in the condition do the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the loop ends with s1 at its end, the schema is treated as
                                ' already present, so the type is returned without adding anything
                                ' to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no candidate matched or the namespace was absent. The
                ' dataset schema is added, and the same complex type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spRollByProductDataTable
            Inherits TypedTableBase(Of spRollByProductRow)
            
            ''' <summary>
            ''' The typed row events pass the row as spRollByProductRow, so handlers need no cast.
            ''' The Changing event is raised before a change is applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowChanging As spRollByProductRowChangeEventHandler
            
            ''' <summary>
            ''' spRollByProductRowChanged is raised after a row change has been applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowChanged As spRollByProductRowChangeEventHandler
            
            ''' <summary>
            ''' spRollByProductRowDeleting is raised before a row is marked deleted, while its
            ''' values are still readable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowDeleting As spRollByProductRowChangeEventHandler
            
            ''' <summary>
            ''' spRollByProductRowDeleted is raised after the row has been marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowDeleted As spRollByProductRowChangeEventHandler
            
            ''' <summary>
            ''' The constructor names the table and builds its schema inside a BeginInit/EndInit
            ''' bracket.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass runs. It is the name the table carries in
                ' a DataSet and in XML output.
                Me.TableName = "spRollByProduct"
                ' BeginInit puts the table into initialization mode, and EndInit completes the
                ' setup after InitClass has defined the schema.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
