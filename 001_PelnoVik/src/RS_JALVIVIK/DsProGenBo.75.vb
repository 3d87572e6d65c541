Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' Builds every column of the table and then applies its limits; the column fields are
            ''' set here and later lines rely on them. Adding the same column name twice throws
            ''' DuplicateNameException, which is why columns from several sources carry prefixes
            ''' such as Sec_, DEV_, BND_, EQT_ and CSH_ instead of reusing a name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Add calls sets each column's ordinal. ItemArray and any
                ' positional access follow it, so inserting, moving or removing a column shifts
                ' every later position. For example, HistoryDate is index 1 and qMasterID is index
                ' 2.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' Date in Visual Basic is System.DateTime, so HistoryDate and every other Date
                ' column holds a full date and time. A value assigned with a time part keeps that
                ' time. Two values on the same day but at different times are not equal when
                ' compared, so code that matches rows by date must strip the time itself.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' The four arguments are the name, the data type, the expression and the mapping.
                ' Nothing as the expression makes this an ordinary stored column rather than one
                ' computed from other columns. MappingType.Element writes each value as a child
                ' element named after the column when the data set is written to XML.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' qProductType takes ordinal 3 and PurchaseDate ordinal 4. Counting from
                ' qMasterFlag at 0, each Add raises the next ordinal by one. For example, row(3)
                ' and row("qProductType") read the same value for as long as the order of the Add
                ' calls stays as it is.
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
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
                ' UnitFaceValue is ordinal 10 and CostSC is 11. All four cost and value columns
                ' from here to DevCostFC are Decimal and non-nullable. A new row therefore needs
                ' each of them set, even to zero, before it can be added.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                ' Decimal stores base-ten digits exactly. Adding 0.1 ten times in a Decimal column
                ' gives exactly 1.0. The same sum done in a Double column gives a value just below
                ' 1, which is why the Double columns of this table need care when compared with
                ' these.
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                ' CostFC and CostSC are separate columns. The table computes neither from the
                ' other or from ExchgRate, because no expression is set on any column. Code that
                ' changes one and needs the two to stay consistent must update the other itself.
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New DataColumn("DevCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                ' Status is a String column even though it is limited to one character further
                ' down. Reading it yields a String of length one, not a Char. An empty string is
                ' accepted, because it is a value distinct from DBNull and therefore passes the
                ' non-null rule.
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                ' BookValue1Int is ordinal 16, directly after BookValue at 15. Both are Decimal
                ' and non-nullable, and the table does not derive either one from the other.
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
                ' ExchgRate is Double while the cost and value columns are Decimal. Under Option
                ' Strict Off, CostFC * ExchgRate is computed as a Double, so binary rounding is
                ' applied before any result is stored back into a Decimal column.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' DRGainsStock and CRGainsStock are strings of at most 30 characters, not amounts.
                ' The amount sits in UnrealisedGainsStock at ordinal 22, with these two at 23 and
                ' 24. The same pattern of one Decimal amount followed by a DR and a CR string
                ' repeats for the exchange, accrued interest, amortisation and diminution groups.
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
                ' CheckValReturn and Ratio are Double, not Decimal. A Decimal stored into them is
                ' converted to Double, which keeps only about 15 to 17 significant digits, so a
                ' value carrying more digits comes back rounded.
                Me.columnCheckValReturn = New DataColumn("CheckValReturn", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                ' AllowDBNull only rejects DBNull, not special Double values. A Ratio computed as
                ' a Double divided by zero stores Infinity, and zero divided by zero stores NaN.
                ' Neither value raises an error here.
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
                ' Short columns hold -32768 to 32767. A value such as 40000 overflows on
                ' conversion and is not stored.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                ' qRank is a non-nullable Double at ordinal 45. BND_qRank, added later, is a
                ' separate Double column that may hold DBNull. The table never copies a value from
                ' one into the other.
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                ' CloseCycle is Integer. A Double such as 2.5 assigned through row("CloseCycle")
                ' is converted with banker's rounding, so 2.5 is stored as 2 and 3.5 as 4. A value
                ' past the Int32 range fails instead.
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are non-nullable Dates at ordinals 48 and 49. BND_LCD and BND_NCD,
                ' added later, are nullable. A row must therefore carry real LCD and NCD values
                ' even when the BND_ pair is left as DBNull.
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New DataColumn("BndCalc_c", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                ' ExPreAcq, ExPreAcqSC, PreAcqSC and TestValue are non-nullable Decimal columns at
                ' ordinals 52 to 55. Like every column before ordinal 87, each needs a value
                ' before the row is added.
                Me.columnExPreAcq = New DataColumn("ExPreAcq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New DataColumn("PreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New DataColumn("TestValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                ' vaHedgeTagKey is a non-nullable string of at most 30 characters. A row that has
                ' nothing for it must be given an actual value, such as an empty string, because
                ' DBNull is refused.
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                ' iMultiEvtFlag is Integer, while iDelta below is Short. A value such as 100000
                ' fits iMultiEvtFlag but fails when stored in iDelta.
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New DataColumn("iDelta", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                ' KeyInDate and KeyInBy are ordinals 61 and 62. Sec_KeyInDate and Sec_KeyInBy at
                ' 85 and 86 carry the same types and limits but are independent columns.
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Sec_qStockCode, Sec_qProductType, Sec_qIntSector, Sec_KeyInDate and Sec_KeyInBy
                ' are separate columns from the unprefixed ones of similar name, so a value
                ' written to one is not reflected in the other.
                Me.columnSec_qStockCode = New DataColumn("Sec_qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_qStockCode)
                ' qEqtLink, qBndLink, qCshLink and qDerLink are four non-nullable strings, each
                ' limited to 50 characters. Every row needs all four filled, whichever of the
                ' nullable DEV_, BND_, EQT_ and CSH_ groups it also fills.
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
                ' StockName and Description have the largest limits in the table, 200 and 500
                ' characters. For example, a 501-character Description throws on assignment rather
                ' than being shortened.
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnSec_qProductType = New DataColumn("Sec_qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_qProductType)
                ' IssuedSize is a non-nullable Double, so large sizes lose digits beyond Double
                ' precision in the same way as the other Double columns.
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
                ' qCountryID holds at most two characters and StockCurrency at most three.
                Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                ' Inactive, ListedFlag and IslamicFlag are Short, not Boolean. Any value from
                ' -32768 to 32767 is accepted, so nothing in this table restricts them to 0 and 1.
                Me.columnInactive = New DataColumn("Inactive", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnStockCycle = New DataColumn("StockCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                Me.columnLowCostMV = New DataColumn("LowCostMV", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLowCostMV)
                Me.columnListedFlag = New DataColumn("ListedFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                Me.columnIslamicFlag = New DataColumn("IslamicFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                ' Sec_KeyInDate (ordinal 85) and Sec_KeyInBy (ordinal 86) are the last two of the
                ' 87 columns, ordinals 0 to 86, that the limits block makes non-nullable.
                Me.columnSec_KeyInDate = New DataColumn("Sec_KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_KeyInDate)
                Me.columnSec_KeyInBy = New DataColumn("Sec_KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_KeyInBy)
                ' The derivative, bond, equity and cash detail columns start here. Unlike all
                ' earlier columns, they are left nullable by the limits block below.
                Me.columnDEV_qDerType = New DataColumn("DEV_qDerType", GetType(String), Nothing, System.Data.MappingType.Element)
                ' DEV_qDerType is ordinal 87, the first column that may hold DBNull. Ordinals 87
                ' to 115, 29 columns in all, make up the nullable detail block.
                MyBase.Columns.Add(Me.columnDEV_qDerType)
                Me.columnDEV_CPCode = New DataColumn("DEV_CPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_CPCode)
                Me.columnDEV_Exchange = New DataColumn("DEV_Exchange", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_Exchange)
                ' MaturityDate, DEV_MaturityDate, BND_MaturityDate and BND_MaturityDate4NCD are
                ' four separate Date columns, and only the first is non-nullable. The table keeps
                ' no link between them, so writing one leaves the others unchanged.
                Me.columnDEV_MaturityDate = New DataColumn("DEV_MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_MaturityDate)
                Me.columnDEV_DerTypeDescription = New DataColumn("DEV_DerTypeDescription", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_DerTypeDescription)
                Me.columnBND_qRank = New DataColumn("BND_qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_qRank)
                Me.columnBND_SingleIssue = New DataColumn("BND_SingleIssue", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SingleIssue)
                ' BND_Frequency is a nullable Short. Reading row("BND_Frequency") from a row where
                ' it was never set returns DBNull.Value, and converting that with CShort throws
                ' InvalidCastException. A null check must come before the conversion.
                Me.columnBND_Frequency = New DataColumn("BND_Frequency", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Frequency)
                Me.columnBND_Coupon = New DataColumn("BND_Coupon", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Coupon)
                Me.columnBND_MaturityDate = New DataColumn("BND_MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_MaturityDate)
                ' BND_ExcelBasis and BND_HolBasis are nullable Short columns, while CSH_Basis at
                ' the end of the table is a nullable Integer. The basis values of the two groups
                ' are therefore stored with different ranges.
                Me.columnBND_ExcelBasis = New DataColumn("BND_ExcelBasis", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_ExcelBasis)
                Me.columnBND_HolBasis = New DataColumn("BND_HolBasis", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_HolBasis)
                Me.columnBND_Spread = New DataColumn("BND_Spread", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Spread)
                ' BND_LCDAdj and BND_NCDAdj are nullable Shorts at ordinals 100 and 101, directly
                ' before the nullable BND_LCD and BND_NCD dates at 102 and 103.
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
                ' BND_SpecialValuation is the only Boolean column. Like the other BND_ columns, it
                ' may also be DBNull.
                Me.columnBND_SpecialValuation = New DataColumn("BND_SpecialValuation", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SpecialValuation)
                ' BND_CreditScore, BND_Term and BND_SecuredFlag close the BND_ group at ordinals
                ' 107 to 109. None of them gets a limit below, because only string columns receive
                ' a MaxLength.
                Me.columnBND_CreditScore = New DataColumn("BND_CreditScore", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_CreditScore)
                Me.columnBND_Term = New DataColumn("BND_Term", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Term)
                Me.columnBND_SecuredFlag = New DataColumn("BND_SecuredFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SecuredFlag)
                ' EQT_PaidUpCapital is a nullable Double. It follows the same precision rules as
                ' the other Double columns, not the exact Decimal arithmetic of the cost columns.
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
                ' CSH_Basis is the last column, at ordinal 115, so Columns.Count is 116 once this
                ' line has run. A new column added after it gets ordinal 116 and leaves all
                ' existing positions unchanged.
                Me.columnCSH_Basis = New DataColumn("CSH_Basis", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_Basis)
                ' Limits are applied only after all columns exist. Each column marked AllowDBNull
                ' = false has no default value, so a fresh row holds DBNull there. Rows.Add then
                ' throws NoNullAllowedException unless the caller has filled every one of these
                ' columns. Setting DBNull on a row that is already in the table fails at once.
                Me.columnqMasterFlag.AllowDBNull = false
                ' Setting AllowDBNull to false succeeds here only because the table has no rows
                ' yet. On a table already holding DBNull in that column, the same assignment
                ' throws a DataException.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies to string columns only. Assigning a longer string throws
                ' ArgumentException instead of cutting it short. For example, a 101-character
                ' qMasterID is rejected.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType accepts at most three characters, so "ABCD" throws on assignment.
                ' Sec_qProductType carries the same limit.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' qFundCode accepts at most 15 characters. For example, a 16-character code throws
                ' when it is assigned.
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
                ' Status holds at most one character.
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
                ' Every DR and CR string column in the table has the same 30-character limit, so a
                ' 31-character value fails in any of the ten.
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
                ' Board is ordinal 46 and accepts at most two characters. A three-character value
                ' throws on assignment.
                Me.columnBoard.MaxLength = 2
                Me.columnCloseCycle.AllowDBNull = false
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                ' BndCalc_c is non-nullable even though the bond detail columns after ordinal 86
                ' are not. A row with no bond data must still supply a Double here, such as 0.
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
                ' KeyInBy and Sec_KeyInBy share the 20-character limit, but each is checked on its
                ' own assignment.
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
                ' qAssetAccType, StockCurrency, qProductType and Sec_qProductType all accept at
                ' most three characters. qAssetAccType is the only one of them with no counterpart
                ' column in the table.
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
                ' This line ends the non-null rules. Every one of the 87 columns at ordinals 0 to
                ' 86 has now been set non-nullable, and every string column among them has a
                ' length limit.
                Me.columnSec_KeyInBy.MaxLength = 20
                ' From here on only MaxLength is set and AllowDBNull keeps its default of true.
                ' The DEV_, BND_, EQT_ and CSH_ columns are the only ones in the table that may
                ' hold DBNull, so they must be checked with IsNull or DBNull before they are read
                ' as typed values.
                Me.columnDEV_qDerType.MaxLength = 3
                ' DEV_CPCode and CSH_qCPCode both accept at most 20 characters. Each is checked
                ' only when it is assigned, and a DBNull in either column passes.
                Me.columnDEV_CPCode.MaxLength = 20
                ' DEV_Exchange accepts at most four characters. For example, "ABCDE" throws on
                ' assignment.
                Me.columnDEV_Exchange.MaxLength = 4
                Me.columnDEV_DerTypeDescription.MaxLength = 50
                ' BND_SingleIssue (15 characters) and BND_qBondType (50 characters) are the only
                ' string columns in the BND_ group, so they are the only BND_ columns with a
                ' length limit.
                Me.columnBND_SingleIssue.MaxLength = 15
                Me.columnBND_qBondType.MaxLength = 50
                ' EQT_UnitTrust accepts at most three characters and remains nullable, like the
                ' rest of the EQT_ group.
                Me.columnEQT_UnitTrust.MaxLength = 3
                Me.columnCSH_qCPCode.MaxLength = 20
                ' This is the last limit. Every string column in the table now has a MaxLength,
                ' while the nullable numeric, Date and Boolean columns of the detail block keep
                ' the defaults they had when constructed.
                Me.columnCSH_qCshType.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a detached row typed for this table. It is not part of Rows until the caller
            ''' adds it, and all non-nullable columns must be filled first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectMstNProdDetailRow() As pLorvoVexPositionMstHstSelectMstNProdDetailRow
                ' The cast cannot fail, because NewRow obtains its row from NewRowFromBuilder
                ' below.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every row it creates, so every row in the table is of
            ''' the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' A DataRowBuilder can only come from the base table, so this override is the
                ' single place where rows are constructed. The builder must be passed through
                ' unchanged.
                Return New pLorvoVexPositionMstHstSelectMstNProdDetailRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type to create row arrays, such as those returned by
            ''' Select. It must name the same class that NewRowFromBuilder creates, or casting those
            ''' arrays to the typed row array fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The returned type must match the class created in NewRowFromBuilder. The base
                ' table sizes and types its row arrays from this value.
                Return GetType(pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Function
            
            ''' <summary>
            ''' Adds the typed change event on top of the base RowChanged event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so handlers of DataTable.RowChanged see the change
                ' before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The check skips building the event arguments when no handler is attached.
                If (Not (Me.pLorvoVexPositionMstHstSelectMstNProdDetailRowChangedEvent) Is Nothing) Then
                    ' The cast always succeeds because every row is built by NewRowFromBuilder.
                    ' e.Action passes along whether the row was added, changed, deleted or
                    ' committed.
                    RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowChanged(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
