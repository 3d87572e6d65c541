' Defines one typed table held inside the DsProGenBo dataset. InitClass builds its columns in a
' fixed order, each with a type, a null rule and a string length cap. The other members make sure
' every row the table produces is its typed row class, and they re-announce row changes as a typed
' event. A row starts at NewRow, which goes through NewRowFromBuilder, so both the typed factory's
' cast and the typed event's cast depend on that override. The column fields set in InitClass are
' shared state for the rest of the class, so InitClass has to run before anything reads them.
' Option Strict Off lets implicit narrowing conversions and late binding compile here, while
' Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' Builds the schema in two passes. The first pass creates and adds every column, and
            ''' the order of the Add calls fixes each column's Ordinal: qMasterFlag is 0,
            ''' HistoryDate is 1, and CSH_Basis, the last of the 116 columns, is 115. The second
            ''' pass sets null and length rules on columns that are already in the collection.
            ''' Reordering the Add calls changes the ItemArray layout and any access by position.
            ''' Adding a second column whose name is already in the table throws
            ''' DuplicateNameException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column is built with Nothing as its expression, so its values are stored
                ' rather than computed. MappingType.Element makes each column serialize to XML as
                ' a child element of the row, not as an attribute. The name string is what a data
                ' adapter's default mapping matches against result set column names when it fills
                ' the table.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' GetType(Date) is System.DateTime. An assigned value is converted to DateTime,
                ' and a value that cannot be converted, such as a non-date string, is rejected
                ' with an ArgumentException.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' PurchaseDate, MarketValueDate and MaturityDate are three separate non-nullable
                ' DateTime columns. MaturityDate is also distinct from DEV_MaturityDate and
                ' BND_MaturityDate added further down, and those two may be null.
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' The amount columns use Decimal, which keeps base-10 values exact. Rate-like
                ' columns such as ExchgRate, Ratio and PriceCurr use Double. A value moved from a
                ' Decimal column to a Double one is converted and can lose digits beyond Double's
                ' precision.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New DataColumn("DevCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                ' BookValue1Int is its own Decimal column next to BookValue; the two are not
                ' linked by any expression, so each must be set separately.
                Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' Double is used here, so a rate such as 0.1 is held as the nearest binary value
                ' rather than exactly as it would be in a Decimal column.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' Each DR/CR pair of string columns sits right after its amount column, for
                ' GainsStock, GainsExchg, AccruedInt, AmortAccre and Diminution. The second pass
                ' caps every one of these strings at 30 characters and makes them non-nullable.
                Me.columnDRGainsStock = New DataColumn("DRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New DataColumn("CRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New DataColumn("DRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New DataColumn("CRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnValGains = New DataColumn("ValGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                ' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are all Double and
                ' all required, so a row must supply a number for each even when the value is
                ' zero.
                Me.columnCheckValReturn = New DataColumn("CheckValReturn", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New DataColumn("Ratio", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New DataColumn("DRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New DataColumn("CRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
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
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' Short is Int16, so this column holds only -32768 to 32767. A value such as 40000
                ' overflows on conversion and is rejected.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                ' CloseCycle is Integer (Int32), unlike the Short sector columns, so it accepts
                ' the full 32-bit range.
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are required DateTime columns. BND_LCD and BND_NCD further down have
                ' different names, so they are separate columns, and those two may stay null.
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                ' BndCalc_c is a required Double, whatever the row's product type; rows for which
                ' it does not apply still need a number here.
                Me.columnBndCalc_c = New DataColumn("BndCalc_c", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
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
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                ' iMultiEvtFlag is Integer and iDelta is Short, so neither is restricted to two
                ' values; any number in its range is stored.
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New DataColumn("iDelta", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                ' KeyInDate and KeyInBy are required here, and Sec_KeyInDate and Sec_KeyInBy later
                ' form a second required pair under distinct names.
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The Sec_ prefix keeps these names unique within the table, for example
                ' Sec_qStockCode beside qStockCode, Sec_qProductType beside qProductType and
                ' Sec_qIntSector beside qIntSector. Without it, the Add call would fail on a
                ' duplicate name.
                Me.columnSec_qStockCode = New DataColumn("Sec_qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_qStockCode)
                ' The four link columns qEqtLink, qBndLink, qCshLink and qDerLink are required
                ' strings capped at 50 characters. A row must give each one a value, even an empty
                ' string, because DBNull is not accepted.
                Me.columnqEqtLink = New DataColumn("qEqtLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEqtLink)
                Me.columnqBndLink = New DataColumn("qBndLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBndLink)
                Me.columnqCshLink = New DataColumn("qCshLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshLink)
                Me.columnqDerLink = New DataColumn("qDerLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerLink)
                Me.columnISINCode = New DataColumn("ISINCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnSec_qProductType = New DataColumn("Sec_qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_qProductType)
                ' IssuedSize is stored as Double, so very large sizes keep about 15 to 17
                ' significant digits rather than exact integer precision.
                Me.columnIssuedSize = New DataColumn("IssuedSize", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnSec_qIntSector = New DataColumn("Sec_qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_qIntSector)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                ' Inactive, ListedFlag and IslamicFlag are Short rather than Boolean, so any Int16
                ' value is stored in them. BND_SpecialValuation is the table's only Boolean
                ' column.
                Me.columnInactive = New DataColumn("Inactive", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnStockCycle = New DataColumn("StockCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                ' LowCostMV is Integer, and StockCycle above it is Integer as well; both are
                ' required.
                Me.columnLowCostMV = New DataColumn("LowCostMV", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLowCostMV)
                Me.columnListedFlag = New DataColumn("ListedFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                Me.columnIslamicFlag = New DataColumn("IslamicFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                Me.columnSec_KeyInDate = New DataColumn("Sec_KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_KeyInDate)
                Me.columnSec_KeyInBy = New DataColumn("Sec_KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_KeyInBy)
                ' From here to the end of the Add sequence, the DEV_, BND_, EQT_ and CSH_ columns
                ' never get AllowDBNull = false, so they keep the default of allowing DBNull. A
                ' row may leave every one of them empty.
                Me.columnDEV_qDerType = New DataColumn("DEV_qDerType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_qDerType)
                Me.columnDEV_CPCode = New DataColumn("DEV_CPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_CPCode)
                Me.columnDEV_Exchange = New DataColumn("DEV_Exchange", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_Exchange)
                Me.columnDEV_MaturityDate = New DataColumn("DEV_MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_MaturityDate)
                Me.columnDEV_DerTypeDescription = New DataColumn("DEV_DerTypeDescription", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_DerTypeDescription)
                ' BND_qRank is a separate, nullable Double column; it is not tied to the required
                ' qRank column added earlier.
                Me.columnBND_qRank = New DataColumn("BND_qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_qRank)
                Me.columnBND_SingleIssue = New DataColumn("BND_SingleIssue", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SingleIssue)
                ' BND_Frequency, BND_ExcelBasis, BND_HolBasis, BND_LCDAdj, BND_NCDAdj, BND_Term
                ' and BND_SecuredFlag are nullable Shorts. A reader must check for DBNull before
                ' using one as a number.
                Me.columnBND_Frequency = New DataColumn("BND_Frequency", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Frequency)
                Me.columnBND_Coupon = New DataColumn("BND_Coupon", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Coupon)
                Me.columnBND_MaturityDate = New DataColumn("BND_MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_MaturityDate)
                Me.columnBND_ExcelBasis = New DataColumn("BND_ExcelBasis", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_ExcelBasis)
                Me.columnBND_HolBasis = New DataColumn("BND_HolBasis", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_HolBasis)
                Me.columnBND_Spread = New DataColumn("BND_Spread", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Spread)
                Me.columnBND_LCDAdj = New DataColumn("BND_LCDAdj", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_LCDAdj)
                Me.columnBND_NCDAdj = New DataColumn("BND_NCDAdj", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_NCDAdj)
                Me.columnBND_LCD = New DataColumn("BND_LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_LCD)
                Me.columnBND_NCD = New DataColumn("BND_NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_NCD)
                Me.columnBND_MaturityDate4NCD = New DataColumn("BND_MaturityDate4NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_MaturityDate4NCD)
                Me.columnBND_qBondType = New DataColumn("BND_qBondType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_qBondType)
                ' Because this Boolean column allows DBNull, it can hold three states: True, False
                ' or no value.
                Me.columnBND_SpecialValuation = New DataColumn("BND_SpecialValuation", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SpecialValuation)
                Me.columnBND_CreditScore = New DataColumn("BND_CreditScore", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_CreditScore)
                Me.columnBND_Term = New DataColumn("BND_Term", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Term)
                Me.columnBND_SecuredFlag = New DataColumn("BND_SecuredFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SecuredFlag)
                ' EQT_PaidUpCapital is a nullable Double, and EQT_UnitTrust is a nullable string
                ' that the second pass caps at 3 characters.
                Me.columnEQT_PaidUpCapital = New DataColumn("EQT_PaidUpCapital", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQT_PaidUpCapital)
                Me.columnEQT_UnitTrust = New DataColumn("EQT_UnitTrust", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQT_UnitTrust)
                Me.columnCSH_qCPCode = New DataColumn("CSH_qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_qCPCode)
                Me.columnCSH_qCshType = New DataColumn("CSH_qCshType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_qCshType)
                Me.columnCSH_ForeignBnk = New DataColumn("CSH_ForeignBnk", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_ForeignBnk)
                ' CSH_Basis is the last column added, so it sits at ordinal 115. A column added
                ' after it would take ordinal 116 and leave every existing position unchanged.
                Me.columnCSH_Basis = New DataColumn("CSH_Basis", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_Basis)
                ' Because DefaultValue is never set, a fresh row holds DBNull in every column.
                ' Each column from qMasterFlag through Sec_KeyInBy is made non-nullable, so the
                ' caller must fill all of them before adding the row, or the add fails with
                ' NoNullAllowedException.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength limits string columns only. A longer string is rejected with an
                ' ArgumentException, so qMasterID accepts 100 characters and fails at 101.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' With a cap of 3, a value such as "ABC" fits and "ABCD" is rejected.
                ' Sec_qProductType, qAssetAccType and StockCurrency use the same cap.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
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
                ' Status holds at most one character: "A" fits, and "AB" fails.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                Me.columnDRGainsStock.AllowDBNull = false
                ' All ten DR/CR columns get the same 30-character cap and the same non-null rule,
                ' set line by line, so each pair has to be changed together to stay consistent.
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
                ' Board and qCountryID are capped at 2 characters, the smallest caps in the table
                ' after Status.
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
                ' vaHedgeTagKey is required and capped at 30 characters like the DR/CR columns. A
                ' row with no hedge tag must still carry a string.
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
                ' StockName at 200 characters and Description at 500 below are the largest caps in
                ' the table.
                Me.columnStockName.MaxLength = 200
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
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
                Me.columnqCountryID.MaxLength = 2
                Me.columnInactive.AllowDBNull = false
                Me.columnStockCycle.AllowDBNull = false
                Me.columnLowCostMV.AllowDBNull = false
                Me.columnListedFlag.AllowDBNull = false
                Me.columnIslamicFlag.AllowDBNull = false
                Me.columnSec_KeyInDate.AllowDBNull = false
                Me.columnSec_KeyInBy.AllowDBNull = false
                ' Sec_KeyInBy is the last column made non-nullable. Every column added after it
                ' still accepts DBNull.
                Me.columnSec_KeyInBy.MaxLength = 20
                ' These remaining lines only set length caps on the nullable string columns.
                ' DBNull is still allowed there, but a non-null value must fit its cap, so
                ' DEV_Exchange takes at most 4 characters and DEV_qDerType at most 3.
                Me.columnDEV_qDerType.MaxLength = 3
                Me.columnDEV_CPCode.MaxLength = 20
                Me.columnDEV_Exchange.MaxLength = 4
                Me.columnDEV_DerTypeDescription.MaxLength = 50
                Me.columnBND_SingleIssue.MaxLength = 15
                Me.columnBND_qBondType.MaxLength = 50
                Me.columnEQT_UnitTrust.MaxLength = 3
                Me.columnCSH_qCPCode.MaxLength = 20
                Me.columnCSH_qCshType.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a new row that has this table's schema but belongs to no collection yet. The
            ''' caller fills the required columns and then adds the row to Rows. Until that add, its
            ''' RowState is Detached and no query of the table sees it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectMstNProdDetailRow() As pLorvoVexPositionMstHstSelectMstNProdDetailRow
                ' Me.NewRow goes through NewRowFromBuilder, so the object is already the typed row
                ' and this CType cannot fail; it only gives callers the typed static type.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every row it creates, including rows made by NewRow
            ''' and rows created while data is loaded. Returning anything other than the typed row
            ''' would break the casts in NewpLorvoVexPositionMstHstSelectMstNProdDetailRow and
            ''' OnRowChanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexPositionMstHstSelectMstNProdDetailRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it creates arrays of rows, for example for Select
            ''' results, so those arrays can be cast to the typed row array. It names the same class
            ''' that NewRowFromBuilder creates.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been applied, with e.Action saying which kind, for
            ''' example Add when a row joins the table or Change after an edit. The base call comes
            ''' first, so handlers of the generic RowChanged event run before handlers of the typed
            ''' event. Dropping the base call would silence RowChanged for every listener.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' This cast holds because every row of this table comes from NewRowFromBuilder.
                ' RaiseEvent does nothing when no handler is attached, and e.Action is passed
                ' through unchanged.
                RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowChanged(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
