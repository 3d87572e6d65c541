' Defines the column layout of the typed v_LorvoVexPositionMstHst table and the plumbing that
' keeps its rows typed, plus the opening members of a second typed table, spRollByProduct.
' InitClass first adds every column, which fixes each column's name, type and ordinal, and then
' applies the not-null and maximum-length rules that later row inserts and edits must satisfy.
' NewRowFromBuilder and GetRowType make the base DataTable build v_LorvoVexPositionMstHstRow
' objects. That is why the casts in Newv_LorvoVexPositionMstHstRow and in the four row-event
' overrides succeed, and why those overrides can re-raise each base event as a typed one.
' GetTypedTableSchema is the XML schema hook for serialization and adds the whole DataSet schema
' to the caller's schema set unless its byte comparison finds that schema already there. With
' Option Strict Off, implicit narrowing conversions and late binding are allowed everywhere in
' this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class v_LorvoVexPositionMstHstDataTable
            Inherits TypedTableBase(Of v_LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' Builds the table's schema in two passes: all columns are created and added first,
            ''' then constraints are set on them. The constraints are applied while the table still
            ''' holds no rows, so turning AllowDBNull off cannot fail on existing null values. Every
            ''' column uses MappingType.Element, so each value is written as a child element, not an
            ''' attribute, when the table is serialized to XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns get ordinals in the order they are added: HistoryDate is 0, qMasterID is
                ' 1, and so on. Any code that reads row values by index depends on this sequence,
                ' so insert new columns at the end rather than in the middle.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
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
                ' Money-like amounts such as UnitFaceValue, the cost columns and the market value
                ' columns are Decimal, so sums of them keep exact decimal digits without binary
                ' rounding.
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
                ' ExchgRate is Double while the amounts beside it are Decimal. In VB, Decimal
                ' multiplied by Double yields Double, so MarketValueFC * ExchgRate comes back as
                ' Double and has to be converted before it goes into a Decimal column. With Option
                ' Strict Off that conversion happens silently.
                Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' DRGainsStock and CRGainsStock are a pair of string columns next to the
                ' UnrealisedGainsStock amount. Both are made non-null and capped at 30 characters
                ' in the constraint pass below, as are the other DR/CR pairs.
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
                ' CheckValReturn, Ratio, PriceCurr and the YTM columns are Double, so values read
                ' from them carry binary floating-point rounding, unlike the Decimal amounts.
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
                ' qIntSector is Short, so it holds only -32768 to 32767. A value such as 40000
                ' cannot be converted into this column and the assignment fails.
                Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New Global.System.Data.DataColumn("Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                ' KeyInDate and KeyInBy are ordinary data columns with no default value. Every
                ' inserted row has to supply both, because the constraint pass makes them
                ' non-null.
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
                ' CloseCycle, ValuationMethod, qMasterFlag and iMultiEvtFlag are Integer columns.
                ' Of these, ValuationMethod is the only one left nullable below, so reading it
                ' needs a null check that the other three do not.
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
                ' UnGnL is the only column this method marks ReadOnly. Once a row sits in the
                ' table its value cannot be changed, although it may stay null because AllowDBNull
                ' is not turned off for it.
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
                ' The constraint pass starts here. A row whose value in an AllowDBNull = false
                ' column is DBNull is rejected with NoNullAllowedException when it is added to the
                ' table or when that value is set on an attached row. Rows from NewRow begin with
                ' DBNull in such columns unless a value is assigned first.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength limits string length. A 101-character qMasterID is rejected with an
                ' ArgumentException, while exactly 100 characters is accepted.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType holds at most 3 characters and must be present, so an empty string
                ' passes but Nothing stored as DBNull does not.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' StockName only gets a length cap. Unlike qStockCode above it, a row may leave
                ' StockName null.
                Me.columnStockName.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status is limited to a single character, so a two-character code such as "AB" is
                ' refused.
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
                ' Board is non-null and limited to 2 characters. qCountryID below has the same
                ' 2-character limit but stays nullable.
                Me.columnBoard.MaxLength = 2
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' FundName, KLSESectorName, StockCurrency, qAssetClass, Description, qManagerCode,
                ' CshTypeDesc and qCountryID only receive MaxLength here. They therefore accept
                ' null, and code reading them must test for DBNull before using the value.
                Me.columnFundName.MaxLength = 350
                Me.columnKLSESectorName.MaxLength = 150
                Me.columnStockCurrency.MaxLength = 3
                Me.columnqAssetClass.MaxLength = 10
                Me.columnDescription.MaxLength = 70
                Me.columnqManagerCode.MaxLength = 15
                Me.columnCshTypeDesc.MaxLength = 50
                Me.columnqCountryID.MaxLength = 2
                ' CloseCycle and RefMarketValueFC are required. PlaceFlag, SpecialValuation,
                ' UTFlag, Inactive, IssuedSize and ValuationMethod, which sit between them in
                ' column order, receive no constraint at all.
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
                ' vaHedgeTagKey and qBankAccNo are required strings, so rows with no hedge tag or
                ' bank account still need some non-null value, for example an empty string.
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnTestValue.AllowDBNull = false
                ' The issuer codes and ISINCode are capped in length but nullable.
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnqIssuerGrpCode.MaxLength = 15
                Me.columnISINCode.MaxLength = 50
                ' UnGnL is read-only once a row is attached, so edits to an existing row must
                ' leave this column untouched or they fail.
                Me.columnUnGnL.ReadOnly = true
                ' AmortYTM and the FX amount columns with their DR/CR string pairs repeat the
                ' required, 30-character pattern used for the stock and exchange gain columns.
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
                Me.columnAmortAccreationSC.AllowDBNull = false
                Me.columnAccruedInterestSC.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row that has this table's columns and DBNull or default
            ''' values in each of them. The cast works because NewRowFromBuilder creates the typed
            ''' row class. The row is not in the table until it is added, and adding is the point at
            ''' which the not-null and length rules above are enforced.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_LorvoVexPositionMstHstRow() As v_LorvoVexPositionMstHstRow
                Return CType(Me.NewRow,v_LorvoVexPositionMstHstRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a row object, for example from
            ''' NewRow or when it loads data. Returning the typed row here is what makes every row
            ''' in the table a v_LorvoVexPositionMstHstRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_LorvoVexPositionMstHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class this table produces, so that base code creating
            ''' or checking rows agrees with NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(v_LorvoVexPositionMstHstRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, so handlers of the untyped DataTable.RowChanged event run
            ''' before the typed v_LorvoVexPositionMstHstRowChanged event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing when no typed handler is attached. Checking it
                ' first skips building the event-argument object when nobody listens.
                If (Not (Me.v_LorvoVexPositionMstHstRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row cannot fail for rows of this table, because
                    ' NewRowFromBuilder only ever creates v_LorvoVexPositionMstHstRow objects.
                    ' e.Action is passed through unchanged, so handlers see the same Add, Change
                    ' or Commit action as the base event.
                    RaiseEvent v_LorvoVexPositionMstHstRowChanged(Me, New v_LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,v_LorvoVexPositionMstHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed. An exception thrown by a typed or untyped
            ''' handler propagates out of the operation that triggered it, so handlers can veto an
            ''' edit.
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
            ''' Same forwarding as OnRowChanged, but for deletions after they take effect. The row
            ''' passed on is already in the Deleted state, so most of its current values cannot be
            ''' read.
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
            ''' Raised before a row is deleted. The base event runs first, then the typed one if
            ''' handlers are attached.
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
            ''' Rows.Remove takes the row out of the collection entirely rather than marking it
            ''' Deleted. An adapter update therefore never sees it, and row.Delete is the call to
            ''' use when the deletion must reach the data source.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_LorvoVexPositionMstHstRow(ByVal row As v_LorvoVexPositionMstHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider pattern for serializing this table type on its own.
            ''' It returns a complex type describing the payload and, as a side effect, makes sure
            ''' the DataSet's schema is in the caller's XmlSchemaSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and schema. Nothing in
                ' it is kept.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' which covers an inline schema written ahead of the data.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the diffgram namespace, so
                ' the data part is expected as a DataSet diffgram.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes record which DataSet namespace
                ' and which table class the serialized content belongs to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "v_LorvoVexPositionMstHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable gives the XSD for the whole DataSet, not just this table,
                ' so every table's schema goes into the set together.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when the set already holds a schema under the same
                ' target namespace. Otherwise the schema is added straight away below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written out as bytes to memory streams, and those bytes are
                    ' compared, rather than comparing schema objects.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Several schemas can share one target namespace, so each of them is
                        ' checked in turn against the DataSet's schema.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated before each
                            ' write to drop the bytes of the previous schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different byte lengths rule out a match without reading any bytes.
                            ' Only candidates of equal length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because the Write calls left their
                                ' positions at the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the end of
                                ' s1 or at the first unequal pair. AndAlso makes sure no read is
                                ' attempted once s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the loop ends with s1 fully read, the schema is taken to be
                                ' registered already and the type is returned without adding it
                                ' again. For two 500-byte schemas that differ at byte 37, the
                                ' position stops at 37, so the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' memory streams are closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or the namespace was absent, so the DataSet
                ' schema is added to the set once for this call.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable,  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spRollByProductDataTable
            Inherits TypedTableBase(Of spRollByProductRow)
            
            ''' <summary>
            ''' Typed counterpart of the DataTable.RowChanging event for spRollByProduct. Handlers
            ''' receive spRollByProductRowChangeEventHandler arguments rather than untyped
            ''' DataRowChangeEventArgs.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowChanging As spRollByProductRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of DataTable.RowChanged, raised after a change to a
            ''' spRollByProduct row has been applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowChanged As spRollByProductRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of DataTable.RowDeleting. It fires before the row is marked
            ''' Deleted, so its values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowDeleting As spRollByProductRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of DataTable.RowDeleted. It fires after the row is in the Deleted
            ''' state.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowDeleted As spRollByProductRowChangeEventHandler
            
            ''' <summary>
            ''' Sets the table name, then wraps InitClass in BeginInit and EndInit, so column setup
            ''' is treated as a single initialization phase before the table is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The TableName must be set before the table joins a DataSet, because it is the
                ' key under which the DataSet's Tables collection finds the table and the element
                ' name used when it is written as XML.
                Me.TableName = "spRollByProduct"
                ' BeginInit marks the start of initialization, and the matching EndInit after
                ' InitClass completes it. The two calls have to stay paired.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
