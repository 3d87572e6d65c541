Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' Builds the schema by creating every column and then setting nullability and lengths.
            ''' Adding a column name that already exists throws DuplicateNameException, so this can
            ''' run only once per table instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns.Add gives each column the next ordinal, so this order fixes the
                ' positions used by ItemArray and LoadDataRow value arrays. Inserting or moving a
                ' column shifts every later position. The Nothing expression makes each column
                ' stored, not computed. XML data is matched to columns by name, so a renamed
                ' column no longer receives its element.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' As the first column added, qMasterFlag takes ordinal 0. The table ends with 116
                ' columns, so a full ItemArray or LoadDataRow array needs 116 entries, with
                ' CSH_Basis at index 115.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' HistoryDate takes ordinal 1 and is one of eight required Date columns. A Date
                ' value always carries a time of day, so code that matches on the calendar day
                ' alone should compare only the date part of each value.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' qMasterID sits at ordinal 2 and gets the widest text limit in the table, 100
                ' characters, in the constraint block further down.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' qProductType and Sec_qProductType are separate columns with the same
                ' three-character cap. No expression or constraint ties one to the other, so
                ' whatever fills the row decides whether they agree.
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' PurchaseDate, MarketValueDate and MaturityDate are all required, but the table
                ' sets no rule on how they relate. A maturity earlier than the purchase is
                ' therefore stored without complaint.
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                ' MaturityDate is required, while DEV_MaturityDate, BND_MaturityDate and
                ' BND_MaturityDate4NCD further down are nullable. A row can hold a date here and
                ' DBNull in all three of those.
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' qFundCode is capped at 15 characters, much shorter than the 50 allowed for
                ' qStockCode and ParcelID.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' qStockCode at ordinal 8 and Sec_qStockCode at ordinal 63 both accept 50
                ' characters. They are independent stored columns, so nothing in the table makes
                ' them hold the same code.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                ' ParcelID, at ordinal 9, closes the leading block of identifiers. InitClass sets
                ' no key or unique constraint on it or on any other column.
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' Decimal holds decimal fractions exactly. For example, 0.1 + 0.2 equals 0.3 as
                ' Decimal but not as Double, which matters when summing cost and value columns.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' UnitFaceValue opens a block of required Decimal amounts at ordinals 10 to 20,
                ' ending with LastMarketValue. Status at ordinal 14 is the only String inside that
                ' block.
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                ' CostSC and CostFC, like MarketValueSC and MarketValueFC, are separate stored
                ' columns with no expression linking them. Code that changes one member of a pair
                ' must update the other itself.
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                ' DevCostFC is required like the other cost columns. A row must carry a value
                ' here, where zero is accepted but DBNull is not, before Rows.Add will take it.
                Me.columnDevCostFC = New DataColumn("DevCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                ' Status is a one-character String placed among the amounts. Its cap is set in the
                ' constraint block below.
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                ' Despite the Int in its name, BookValue1Int is Decimal like BookValue, so
                ' fractional amounts are stored exactly as given.
                Me.columnBookValue = New DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' LastMarketValue is stored, not computed from MarketValueSC or MarketValueFC. It
                ' keeps whatever value was last written to it until something writes again.
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate is Double while the amounts are Decimal. In VB a Decimal multiplied by
                ' a Double yields a Double, and under Option Strict Off, storing that result back
                ' into a Decimal column converts silently and may lose precision.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                ' UnrealisedGainsStock starts a pattern used five times: an amount column followed
                ' by a DR and a CR text column. The five amounts are UnrealisedGainsStock,
                ' UnrealisedGainsExchg, AccruedInterest, AmortAccreation and Diminution.
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' The DR and CR columns hold text, not numbers. Beyond the 30-character cap set
                ' below, the table does not check what they contain.
                Me.columnDRGainsStock = New DataColumn("DRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New DataColumn("CRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                ' UnrealisedGainsExchg is the second amount in the DR and CR pattern. Its text
                ' pair follows at ordinals 26 and 27.
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New DataColumn("DRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New DataColumn("CRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                ' ValGains breaks the pattern. It is a required Decimal with no DR or CR text
                ' column beside it.
                Me.columnValGains = New DataColumn("ValGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                ' CheckValReturn and Ratio are Double, so testing them with = can miss values that
                ' differ only in their last binary digits. Comparing within a small tolerance
                ' avoids that.
                Me.columnCheckValReturn = New DataColumn("CheckValReturn", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New DataColumn("Ratio", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                ' PriceCurr, PurchaseYTM and ValueYTM are required Doubles. Double also admits NaN
                ' and the infinities, and the table rejects neither, so a required column can
                ' still hold a non-number.
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                ' AccruedInterest is the third amount in the DR and CR pattern. Its text pair sits
                ' at ordinals 35 and 36.
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New DataColumn("DRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New DataColumn("CRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                ' AmortAccreation is the fourth amount with a DR and CR pair, and Diminution after
                ' it is the fifth.
                Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New DataColumn("DRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New DataColumn("CRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New DataColumn("Diminution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New DataColumn("DRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New DataColumn("CRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                ' qBankAccNo is a required String capped at 20 characters. It sits between the
                ' last DR and CR pair and the sector column.
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' Short columns hold only -32768 to 32767, and setting a value outside that range
                ' throws. The same limit applies to every Short column below.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                ' qRank is Double rather than an integer type, so a fractional rank such as 1.5 is
                ' stored as it is.
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                ' Board accepts at most two characters. The cap is set in the constraint block
                ' below.
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                ' CloseCycle is Integer, with a range of about plus or minus 2.1 billion, far
                ' wider than the Short columns such as qIntSector.
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are required Dates. BND_LCD and BND_NCD later in the table are
                ' nullable, so only LCD and NCD are sure to hold a value in every row.
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                ' BndCalc_c is a required Double, so every row needs a number here even if no bond
                ' calculation applies to it.
                Me.columnBndCalc_c = New DataColumn("BndCalc_c", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                ' ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC and TestValue are a run of five
                ' required Decimal columns at ordinals 51 to 55.
                Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New DataColumn("ExPreAcq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New DataColumn("PreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New DataColumn("TestValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                ' vaHedgeTagKey is required and capped at 30 characters, so every row must set it.
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                ' iMultiEvtFlag is an Integer, and nothing limits it to 0 and 1. Any Integer value
                ' is stored.
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                ' fPriceMultiple and fRefPrice are required Doubles at ordinals 58 and 59.
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                ' iDelta is Short and required. It is held to the same range as the other Short
                ' columns.
                Me.columniDelta = New DataColumn("iDelta", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                ' KeyInDate and KeyInBy are required, and so are Sec_KeyInDate and Sec_KeyInBy at
                ' ordinals 85 and 86. A row needs all four set before it can be added.
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' KeyInBy allows 20 characters, the same cap given to Sec_KeyInBy.
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The Sec_ prefix keeps these names distinct from qStockCode, qProductType,
                ' qIntSector, KeyInDate and KeyInBy above, because column names must be unique
                ' within a table. The DEV_ and BND_ prefixes do the same for MaturityDate, qRank,
                ' LCD and NCD.
                Me.columnSec_qStockCode = New DataColumn("Sec_qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_qStockCode)
                ' qEqtLink, qBndLink, qCshLink and qDerLink are all required and capped at 50
                ' characters. Every row must carry all four, whatever kind of product it
                ' describes.
                Me.columnqEqtLink = New DataColumn("qEqtLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEqtLink)
                Me.columnqBndLink = New DataColumn("qBndLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBndLink)
                Me.columnqCshLink = New DataColumn("qCshLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshLink)
                Me.columnqDerLink = New DataColumn("qDerLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerLink)
                ' ISINCode allows 50 characters. The table checks only the length and DBNull,
                ' never the format of the code.
                Me.columnISINCode = New DataColumn("ISINCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                ' qAssetClass is capped at 10 characters.
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' Description allows 70 characters, the widest cap after qMasterID's 100.
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnSec_qProductType = New DataColumn("Sec_qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_qProductType)
                ' IssuedSize is Double, not Decimal like the amount columns, so large values keep
                ' only about 15 to 17 significant digits.
                Me.columnIssuedSize = New DataColumn("IssuedSize", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                ' qIssuerCode is a required String capped at 20 characters.
                Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                ' qKLSESector and Sec_qIntSector are both required Shorts. They are independent of
                ' each other and of qIntSector at ordinal 44.
                Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnSec_qIntSector = New DataColumn("Sec_qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_qIntSector)
                ' qAssetAccType and StockCurrency are capped at three characters and qCountryID at
                ' two. These are upper bounds only, so a one-character value still passes.
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                ' Inactive, ListedFlag and IslamicFlag are Short, not Boolean, and no constraint
                ' limits them to 0 and 1. Values such as 2 or -1 are stored.
                Me.columnInactive = New DataColumn("Inactive", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                ' StockCycle and LowCostMV are required Integers, with no range check beyond the
                ' Integer limits.
                Me.columnStockCycle = New DataColumn("StockCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                Me.columnLowCostMV = New DataColumn("LowCostMV", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLowCostMV)
                Me.columnListedFlag = New DataColumn("ListedFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                Me.columnIslamicFlag = New DataColumn("IslamicFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                ' Sec_KeyInDate and Sec_KeyInBy are required, unlike the DEV_, BND_, EQT_ and CSH_
                ' columns that follow.
                Me.columnSec_KeyInDate = New DataColumn("Sec_KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_KeyInDate)
                Me.columnSec_KeyInBy = New DataColumn("Sec_KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_KeyInBy)
                ' DEV_qDerType at ordinal 87 is the first nullable column. The 29 columns from
                ' here to the end, at ordinals 87 to 115, may all hold DBNull.
                Me.columnDEV_qDerType = New DataColumn("DEV_qDerType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_qDerType)
                ' DEV_CPCode is capped at 20 characters. It is a separate column from CSH_qCPCode,
                ' which has the same cap.
                Me.columnDEV_CPCode = New DataColumn("DEV_CPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_CPCode)
                ' DEV_Exchange allows four characters.
                Me.columnDEV_Exchange = New DataColumn("DEV_Exchange", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_Exchange)
                ' DEV_MaturityDate can be DBNull. Check it with the row's IsNull before converting
                ' it to Date, or the conversion throws.
                Me.columnDEV_MaturityDate = New DataColumn("DEV_MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_MaturityDate)
                Me.columnDEV_DerTypeDescription = New DataColumn("DEV_DerTypeDescription", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_DerTypeDescription)
                ' Unlike qRank, this column is nullable, so a row may carry a value in one and
                ' DBNull in the other.
                Me.columnBND_qRank = New DataColumn("BND_qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_qRank)
                ' BND_SingleIssue is a String capped at 15 characters, not a flag column.
                Me.columnBND_SingleIssue = New DataColumn("BND_SingleIssue", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SingleIssue)
                ' BND_Frequency is a nullable Short. Code doing arithmetic with it must handle
                ' DBNull first.
                Me.columnBND_Frequency = New DataColumn("BND_Frequency", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Frequency)
                ' BND_Coupon and BND_Spread are nullable Doubles. A missing value is DBNull, not
                ' zero.
                Me.columnBND_Coupon = New DataColumn("BND_Coupon", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Coupon)
                Me.columnBND_MaturityDate = New DataColumn("BND_MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_MaturityDate)
                ' BND_ExcelBasis and BND_HolBasis are nullable Shorts. The table limits them only
                ' to the Short range.
                Me.columnBND_ExcelBasis = New DataColumn("BND_ExcelBasis", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_ExcelBasis)
                Me.columnBND_HolBasis = New DataColumn("BND_HolBasis", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_HolBasis)
                Me.columnBND_Spread = New DataColumn("BND_Spread", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Spread)
                ' BND_LCDAdj and BND_NCDAdj are nullable Shorts, stored apart from the BND_LCD and
                ' BND_NCD dates that follow them.
                Me.columnBND_LCDAdj = New DataColumn("BND_LCDAdj", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_LCDAdj)
                Me.columnBND_NCDAdj = New DataColumn("BND_NCDAdj", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_NCDAdj)
                Me.columnBND_LCD = New DataColumn("BND_LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_LCD)
                Me.columnBND_NCD = New DataColumn("BND_NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_NCD)
                ' BND_MaturityDate4NCD is a further nullable Date. No constraint relates it to
                ' BND_MaturityDate or BND_NCD.
                Me.columnBND_MaturityDate4NCD = New DataColumn("BND_MaturityDate4NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_MaturityDate4NCD)
                ' BND_qBondType allows 50 characters and may be DBNull.
                Me.columnBND_qBondType = New DataColumn("BND_qBondType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_qBondType)
                ' The only Boolean column. It keeps AllowDBNull True, so it has three states:
                ' True, False and DBNull.
                Me.columnBND_SpecialValuation = New DataColumn("BND_SpecialValuation", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SpecialValuation)
                ' BND_CreditScore is a nullable Double.
                Me.columnBND_CreditScore = New DataColumn("BND_CreditScore", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_CreditScore)
                ' BND_Term and BND_SecuredFlag are nullable Shorts. As with the other flag
                ' columns, nothing limits BND_SecuredFlag to 0 and 1.
                Me.columnBND_Term = New DataColumn("BND_Term", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Term)
                Me.columnBND_SecuredFlag = New DataColumn("BND_SecuredFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SecuredFlag)
                ' EQT_PaidUpCapital is a nullable Double, not Decimal like the cost and value
                ' amounts.
                Me.columnEQT_PaidUpCapital = New DataColumn("EQT_PaidUpCapital", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQT_PaidUpCapital)
                ' EQT_UnitTrust is a String of up to three characters, not a Boolean or Short
                ' flag.
                Me.columnEQT_UnitTrust = New DataColumn("EQT_UnitTrust", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQT_UnitTrust)
                Me.columnCSH_qCPCode = New DataColumn("CSH_qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_qCPCode)
                Me.columnCSH_qCshType = New DataColumn("CSH_qCshType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_qCshType)
                ' CSH_ForeignBnk is a nullable Short.
                Me.columnCSH_ForeignBnk = New DataColumn("CSH_ForeignBnk", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_ForeignBnk)
                ' CSH_Basis is the last column, at ordinal 115. A column added after it would take
                ' ordinal 116 and leave every earlier position unchanged.
                Me.columnCSH_Basis = New DataColumn("CSH_Basis", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_Basis)
                ' Constraints are applied after every column exists and while the table is still
                ' empty, so no existing row can violate them. AllowDBNull = False rejects DBNull
                ' only, so an empty string still passes in the required string columns.
                Me.columnqMasterFlag.AllowDBNull = false
                ' qMasterFlag, HistoryDate and qMasterID begin the 87 required columns. These run
                ' without a gap from ordinal 0 through Sec_KeyInBy at ordinal 86.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies only to String columns, and a longer value throws when set.
                ' qMasterID takes at most 100 characters, so a 101-character ID is rejected.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' At most three characters, so a four-character value such as "ABCD" is rejected.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                ' qFundCode is required and capped, so a 16-character fund code is rejected.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnDevCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Exactly one character at most. An empty string is still accepted, because only
                ' DBNull is refused.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                ' ExchgRate is required, so a row whose rate is unknown must still carry a number.
                ' Zero is accepted, and any product taken with it is then zero.
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                ' Each DR and CR text column beside an amount is required and capped at 30
                ' characters. A row missing any of them cannot be added.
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
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                ' With a two-character cap, "AB" is accepted and "ABC" is rejected.
                Me.columnBoard.MaxLength = 2
                Me.columnCloseCycle.AllowDBNull = false
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnBndCalc_c.AllowDBNull = false
                Me.columnExFaceValue.AllowDBNull = false
                Me.columnExPreAcq.AllowDBNull = false
                Me.columnExPreAcqSC.AllowDBNull = false
                Me.columnPreAcqSC.AllowDBNull = false
                Me.columnTestValue.AllowDBNull = false
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnSec_qStockCode.AllowDBNull = false
                Me.columnSec_qStockCode.MaxLength = 50
                Me.columnqEqtLink.AllowDBNull = false
                Me.columnqEqtLink.MaxLength = 50
                Me.columnqBndLink.AllowDBNull = false
                Me.columnqBndLink.MaxLength = 50
                Me.columnqCshLink.AllowDBNull = false
                Me.columnqCshLink.MaxLength = 50
                Me.columnqDerLink.AllowDBNull = false
                Me.columnqDerLink.MaxLength = 50
                Me.columnISINCode.AllowDBNull = false
                Me.columnISINCode.MaxLength = 50
                Me.columnqAssetClass.AllowDBNull = false
                Me.columnqAssetClass.MaxLength = 10
                Me.columnStockName.AllowDBNull = false
                Me.columnStockName.MaxLength = 50
                Me.columnDescription.AllowDBNull = false
                ' A Description of 71 characters throws when set, while one of 70 is accepted.
                Me.columnDescription.MaxLength = 70
                Me.columnSec_qProductType.AllowDBNull = false
                Me.columnSec_qProductType.MaxLength = 3
                Me.columnIssuedSize.AllowDBNull = false
                Me.columnqIssuerCode.AllowDBNull = false
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnqKLSESector.AllowDBNull = false
                Me.columnSec_qIntSector.AllowDBNull = false
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnStockCurrency.AllowDBNull = false
                Me.columnStockCurrency.MaxLength = 3
                Me.columnqCountryID.AllowDBNull = false
                ' qCountryID takes at most two characters.
                Me.columnqCountryID.MaxLength = 2
                Me.columnInactive.AllowDBNull = false
                Me.columnStockCycle.AllowDBNull = false
                Me.columnLowCostMV.AllowDBNull = false
                Me.columnListedFlag.AllowDBNull = false
                Me.columnIslamicFlag.AllowDBNull = false
                Me.columnSec_KeyInDate.AllowDBNull = false
                Me.columnSec_KeyInBy.AllowDBNull = false
                Me.columnSec_KeyInBy.MaxLength = 20
                ' From DEV_qDerType onward no column sets AllowDBNull, so those derivative, bond,
                ' equity and cash columns keep the default of True and may hold DBNull. Readers
                ' must test for DBNull before converting them to a value type. Only their lengths
                ' are capped here.
                Me.columnDEV_qDerType.MaxLength = 3
                Me.columnDEV_CPCode.MaxLength = 20
                ' A five-character DEV_Exchange value is rejected. DBNull is still accepted,
                ' because the column stays nullable.
                Me.columnDEV_Exchange.MaxLength = 4
                Me.columnDEV_DerTypeDescription.MaxLength = 50
                Me.columnBND_SingleIssue.MaxLength = 15
                Me.columnBND_qBondType.MaxLength = 50
                Me.columnEQT_UnitTrust.MaxLength = 3
                Me.columnCSH_qCPCode.MaxLength = 20
                ' This is the last constraint. The non-String columns from ordinal 87 onward get
                ' neither a nullability rule nor a length cap.
                Me.columnCSH_qCshType.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' NewRow routes through NewRowFromBuilder, so this cast cannot fail. The returned row
            ''' is detached and joins the table only through Rows.Add. That call throws
            ''' NoNullAllowedException if any column with AllowDBNull = False is still DBNull, and
            ''' none of them has a DefaultValue, so every required column must be set first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectMstNProdDetailRow() As pLorvoVexPositionMstHstSelectMstNProdDetailRow
                ' Each call returns a fresh row in which all 116 columns are DBNull, so ordinals 0
                ' to 86 must be filled before the row is added.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it creates a row, including while loading data.
            ''' It must return this typed row class, because the casts in
            ''' NewpLorvoVexPositionMstHstSelectMstNProdDetailRow and OnRowChanged depend on it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table supplies the builder, and user code cannot create a
                ' DataRowBuilder. Typed rows therefore come into being only through this table.
                Return New pLorvoVexPositionMstHstSelectMstNProdDetailRow(builder)
            End Function
            
            ''' <summary>
            ''' Must name the same class that NewRowFromBuilder creates. The base table uses this
            ''' type to build the typed row arrays it hands back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Returning a Type rather than a row lets the base table create correctly typed
                ' arrays, such as the result of Select, without building any row.
                Return GetType(pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Function
            
            ''' <summary>
            ''' Runs for every row action, including commit and rollback as well as edits, so typed
            ''' handlers should inspect e.Action rather than assume a value changed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the untyped RowChanged event see the
                ' change before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' VB's RaiseEvent already does nothing when no handler is attached. This test on
                ' the event's backing field only avoids allocating the typed event args when
                ' nobody listens.
                If (Not (Me.pLorvoVexPositionMstHstSelectMstNProdDetailRowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder is where this table builds its
                    ' rows. A row of any other class reaching here would throw
                    ' InvalidCastException.
                    RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowChanged(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
