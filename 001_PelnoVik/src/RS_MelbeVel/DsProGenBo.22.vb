Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' DebuggerNonUserCode makes a debugger with Just My Code enabled step over InitClass,
            ''' so stepping in from a caller does not stop on each column line. The method only
            ''' builds structure on this table instance and reads no rows. Running it a second time
            ''' on the same table would fail at the first Columns.Add, because a column named
            ''' qMasterFlag would already exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns.Add order fixes each column's ordinal. qMasterFlag is 0 and each
                ' following pair of lines adds one, so qStockCode is 8, qStockCode1 is 73,
                ' qStockCode2 is 102 and ValMethod1 is 147, giving 148 columns. Reading by index
                ' or copying rows by position depends on this order, and inserting a column shifts
                ' every ordinal after it. Passing Nothing as the expression makes every column a
                ' stored value that is never computed from other columns. MappingType.Element
                ' writes each column as a child element, not an attribute, in the DataSet's XML,
                ' so renaming a column or changing its mapping changes that XML shape.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' Columns.Add attaches the object held in the field itself, so the constraint
                ' lines near the end of this method change the table's own column through that
                ' field. A DataColumn belongs to one table at a time, and adding this same object
                ' to a second table throws instead of copying it.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' No DateTimeMode is set, so HistoryDate keeps the default UnspecifiedLocal.
                ' Values go into XML with the local UTC offset and are read back as local time, so
                ' the clock time can shift when XML written in one time zone is loaded in another.
                ' The same applies to every Date column here.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' qMasterID is a plain String at ordinal 2. Whether a Select filter such as
                ' qMasterID = 'abc' also matches 'ABC' follows the table's CaseSensitive setting,
                ' and no line here changes it.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' qProductType (ordinal 3) and qProductType1 (ordinal 83) both cap at 3
                ' characters, so a non-null value copied from one to the other always fits.
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' PurchaseDate (4), MarketValueDate (5) and MaturityDate (6) are independent
                ' columns. Nothing in this method checks their order, so a row whose MaturityDate
                ' is earlier than its PurchaseDate is accepted.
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
                ' UnitFaceValue at ordinal 10 is the first Decimal column. A DataColumn imposes no
                ' precision or scale on Decimal, so a value such as 1.234567 keeps all six
                ' decimals, and any rounding must happen in the code that writes the row.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                ' CostSC (11), CostFC (12) and DevCostFC (13) are separate stored amounts with no
                ' expression tying them together, so changing one never updates the others.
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
                Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                ' MarketValueSC (17), MarketValueFC (18), RefMarketValueFC (19) and
                ' LastMarketValue (20) close the first run of Decimal amounts. Ordinal 21,
                ' ExchgRate, is the first Double.
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, qRank,
                ' BndCalc_c, Duration, IssuedSize, AmortYTM and the f… columns are Double, while
                ' cost, value, gain and accrual amounts are Decimal. Double is binary floating
                ' point and cannot store a value such as 0.1 exactly. With Option Strict Off,
                ' arithmetic that mixes the two types converts implicitly without any compile
                ' error.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                ' Because ExchgRate is a Double, dividing by a zero rate gives Infinity, or NaN
                ' when the numerator is also 0, instead of throwing. Either result can be stored,
                ' because neither is DBNull. The same division with a Decimal such as CostFC
                ' throws DivideByZeroException.
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' Each unrealised amount is followed by a DR and a CR string column:
                ' UnrealisedGainsStock at 22 with 23 and 24, and UnrealisedGainsExchg at 25 with
                ' 26 and 27. The same amount, DR, CR triplet recurs for AccruedInterest (39 to
                ' 41), AmortAccreation (42 to 44), Diminution (45 to 47), AccIntFx (130 to 132),
                ' AmortAccreFX (134 to 136) and WTHTax (139 to 141).
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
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
                ' TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock and
                ' TUnrealisedGainsExchg (28 to 32) are stored values rather than expressions.
                ' Nothing in the table keeps them consistent with the other gain columns.
                Me.columnTIncome = New DataColumn("TIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTIncome)
                Me.columnTRealisedGain = New DataColumn("TRealisedGain", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGain)
                Me.columnTRealisedGainFX = New DataColumn("TRealisedGainFX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGainFX)
                Me.columnTUnrealisedGainsStock = New DataColumn("TUnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
                Me.columnTUnrealisedGainsExchg = New DataColumn("TUnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
                Me.columnValGains = New DataColumn("ValGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                ' For a NaN in CheckValReturn or any other Double column, both value > 0 and value
                ' <= 0 evaluate to False, so a pair of opposite tests in VB code can skip the row
                ' entirely.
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
                ' AccruedInterest (39) is Decimal while the yields just before it are Double. With
                ' Option Strict Off, multiplying a Decimal by a Double converts the Decimal to
                ' Double, and the product is a Double, not a Decimal.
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
                ' qIntSector is Short and holds only -32768 to 32767, so a value such as 40000
                ' cannot be stored. The same range applies to iDelta, qKLSESector, qIntSector1,
                ' Inactive, ListedFlag, IslamicFlag and iCalcMethod.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                ' qIntSector (49) is required, while qKLSESector (86) and qIntSector1 (87) accept
                ' DBNull even though all three are Short.
                MyBase.Columns.Add(Me.columnqIntSector)
                ' qRank at ordinal 50 is a Double, so converting it to Integer with CInt or an
                ' implicit Option Strict Off conversion rounds halves to even: 2.5 becomes 2 and
                ' 3.5 becomes 4.
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                ' CloseCycle (52) and StockCycle (92) are both Integer, but only CloseCycle is
                ' made required.
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD (53) and NCD (54) are separate columns from dtLCD (119) and dtNCD (120).
                ' Nothing in this method copies values between the two pairs.
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New DataColumn("BndCalc_c", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                ' ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC and TestValue (56 to 60) are
                ' required Decimals. PreAcqFC, the other PreAcq amount, sits much later at ordinal
                ' 143 and is required as well.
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
                ' vaHedgeTagKey (61) is a required String among numeric neighbours, so every row
                ' needs a non-null value for it, even if that value is only an empty string.
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                ' iMultiEvtFlag (62), fPriceMultiple (63), fRefPrice (64), iDelta (65), ValFlag
                ' (66), Duration (67) and MaturityProfit (68) are all required, even though they
                ' mix Integer, Double, Short and Decimal types.
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New DataColumn("iDelta", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnValFlag = New DataColumn("ValFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValFlag)
                Me.columnDuration = New DataColumn("Duration", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDuration)
                Me.columnMaturityProfit = New DataColumn("MaturityProfit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityProfit)
                Me.columnqInvType = New DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                Me.columnBCC = New DataColumn("BCC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' qStockCode1 and qStockCode2, like KeyInDate1, KeyInBy1, qIntSector1,
                ' qProductType1, MaturityDate1, fPriceMultiple1, qDerLink1 and ValMethod1, are
                ' separate columns from their unsuffixed namesakes, each with its own value.
                ' Column names in one table must be unique, so adding another column under an
                ' existing name fails. Apart from the qDerLink pair, the unsuffixed column is
                ' required while the suffixed one accepts DBNull.
                Me.columnqStockCode1 = New DataColumn("qStockCode1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode1)
                ' qEqtLink, qBndLink, qCshLink and qDerLink (74 to 77) each allow 50 characters,
                ' the same as qStockCode, so any non-null qStockCode value fits in any of them.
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
                Me.columnComplianceAssetClass = New DataColumn("ComplianceAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnComplianceAssetClass)
                ' StockName (81) allows 200 characters and Description (82) allows 500, and both
                ' may be DBNull.
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnqProductType1 = New DataColumn("qProductType1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType1)
                ' IssuedSize (84) is a nullable Double, so CDbl on a row where it is DBNull throws
                ' InvalidCastException instead of returning 0.
                Me.columnIssuedSize = New DataColumn("IssuedSize", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnqIntSector1 = New DataColumn("qIntSector1", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector1)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                ' Inactive (91) is a nullable Short, so a row can hold 0, 1, any other Short value
                ' or DBNull, and code reading it must handle every one of these.
                Me.columnInactive = New DataColumn("Inactive", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnStockCycle = New DataColumn("StockCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                ' LowCostMV (93) is an Integer, not a Boolean, and it accepts DBNull.
                Me.columnLowCostMV = New DataColumn("LowCostMV", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLowCostMV)
                Me.columnListedFlag = New DataColumn("ListedFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                Me.columnIslamicFlag = New DataColumn("IslamicFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                Me.columnKeyInDate1 = New DataColumn("KeyInDate1", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate1)
                Me.columnKeyInBy1 = New DataColumn("KeyInBy1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy1)
                ' RebatableFlag is the only Boolean column. qMasterFlag, iMultiEvtFlag and ValFlag
                ' are Integer and ListedFlag and IslamicFlag are Short, so they accept any number
                ' in their type's range, not just two states.
                Me.columnRebatableFlag = New DataColumn("RebatableFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                ' RebatableFlag gets no AllowDBNull line, so each row holds True, False or DBNull.
                ' CBool on the DBNull case throws InvalidCastException rather than returning
                ' False.
                MyBase.Columns.Add(Me.columnRebatableFlag)
                ' RebateFeeRate (99) is a nullable Decimal and IDSource (100) a nullable Integer,
                ' so a missing value in either is DBNull, not 0.
                Me.columnRebateFeeRate = New DataColumn("RebateFeeRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRebateFeeRate)
                Me.columnIDSource = New DataColumn("IDSource", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIDSource)
                ' qDerLink1 (101) has the same 50-character cap as qDerLink (77), so a value
                ' copied from one to the other always fits.
                Me.columnqDerLink1 = New DataColumn("qDerLink1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerLink1)
                ' qStockCode2 (102) shares the 50-character cap of qStockCode and qStockCode1, so
                ' a code copied among the three never trips a length check.
                Me.columnqStockCode2 = New DataColumn("qStockCode2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode2)
                Me.columnqDerType = New DataColumn("qDerType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' Exchange (105) allows 4 characters, so a 5-character code is rejected.
                Me.columnExchange = New DataColumn("Exchange", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchange)
                Me.columnMaturityDate1 = New DataColumn("MaturityDate1", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate1)
                ' fPriceMultiple1 (107) is nullable, while fPriceMultiple (63) is required, so a
                ' row can hold a value in one and DBNull in the other.
                Me.columnfPriceMultiple1 = New DataColumn("fPriceMultiple1", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple1)
                ' iContractMultiple is an Integer, and VB checks integer overflow by default.
                ' Multiplying two Integers such as 50000 * 50000 gives 2,500,000,000, which is
                ' above 2,147,483,647 and throws OverflowException instead of wrapping.
                Me.columniContractMultiple = New DataColumn("iContractMultiple", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniContractMultiple)
                ' mnSpotMthDep, mnBackMthDep, mnSpreadDep and mnClearingFee (109 to 112) are
                ' nullable Decimals. Adding them with + while one is DBNull throws
                ' InvalidCastException, so each must be checked before summing.
                Me.columnmnSpotMthDep = New DataColumn("mnSpotMthDep", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnSpotMthDep)
                Me.columnmnBackMthDep = New DataColumn("mnBackMthDep", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnBackMthDep)
                Me.columnmnSpreadDep = New DataColumn("mnSpreadDep", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnSpreadDep)
                Me.columnmnClearingFee = New DataColumn("mnClearingFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnClearingFee)
                Me.columniMaxContractLimit = New DataColumn("iMaxContractLimit", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMaxContractLimit)
                ' vaOptType_PutCall (114) allows 3 characters and vaOptType_AE (115) only 1, so
                ' "AB" fits the first and is rejected by the second.
                Me.columnvaOptType_PutCall = New DataColumn("vaOptType_PutCall", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaOptType_PutCall)
                Me.columnvaOptType_AE = New DataColumn("vaOptType_AE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaOptType_AE)
                ' fStrikePrice (116) and fIntRate (118) are nullable Doubles, so a missing value
                ' is DBNull, not 0, and must be tested before arithmetic.
                Me.columnfStrikePrice = New DataColumn("fStrikePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfStrikePrice)
                ' vaLinkedAsset (117) allows 20 characters, fewer than the 50 of qStockCode, so a
                ' 21-character stock code stored here is rejected.
                Me.columnvaLinkedAsset = New DataColumn("vaLinkedAsset", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaLinkedAsset)
                Me.columnfIntRate = New DataColumn("fIntRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfIntRate)
                Me.columndtLCD = New DataColumn("dtLCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtLCD)
                Me.columndtNCD = New DataColumn("dtNCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtNCD)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnvaFloatIndex = New DataColumn("vaFloatIndex", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaFloatIndex)
                ' iFrecuency (123) and Basis (124) are nullable Integers, and no range check
                ' limits them to any set of values.
                Me.columniFrecuency = New DataColumn("iFrecuency", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniFrecuency)
                Me.columnBasis = New DataColumn("Basis", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBasis)
                Me.columnqFloatCurrency = New DataColumn("qFloatCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFloatCurrency)
                ' iCalcMethod (126) is a nullable Short, so values outside -32768 to 32767 cannot
                ' be stored and DBNull is allowed.
                Me.columniCalcMethod = New DataColumn("iCalcMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniCalcMethod)
                Me.columnqCurrencyPair = New DataColumn("qCurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyPair)
                ' AmortYTM (128) is a Double, while the AccruedInterestSC, AccIntFx and
                ' AmortAccreationSC amounts that follow it are Decimal.
                Me.columnAmortYTM = New DataColumn("AmortYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortYTM)
                Me.columnAccruedInterestSC = New DataColumn("AccruedInterestSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterestSC)
                Me.columnAccIntFx = New DataColumn("AccIntFx", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccIntFx)
                Me.columnDrAccIntFx = New DataColumn("DrAccIntFx", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAccIntFx)
                Me.columnCrAccIntFx = New DataColumn("CrAccIntFx", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAccIntFx)
                Me.columnAmortAccreationSC = New DataColumn("AmortAccreationSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreationSC)
                Me.columnAmortAccreFX = New DataColumn("AmortAccreFX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreFX)
                Me.columnDrAmortAccreFX = New DataColumn("DrAmortAccreFX", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAmortAccreFX)
                Me.columnCrAmortAccreFX = New DataColumn("CrAmortAccreFX", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAmortAccreFX)
                ' ECLTest (137) and CshMstAccruedValuation (142) are required Integers placed
                ' among Decimal amounts and account strings.
                Me.columnECLTest = New DataColumn("ECLTest", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnECLTest)
                Me.columnValMethod = New DataColumn("ValMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                Me.columnWTHTax = New DataColumn("WTHTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTax)
                Me.columnDrWTHTax = New DataColumn("DrWTHTax", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrWTHTax)
                Me.columnCrWTHTax = New DataColumn("CrWTHTax", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrWTHTax)
                Me.columnCshMstAccruedValuation = New DataColumn("CshMstAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
                ' PreAcqFC (143) is required, like PreAcqSC (59), even though the two sit far
                ' apart in ordinal order.
                Me.columnPreAcqFC = New DataColumn("PreAcqFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqFC)
                Me.columnGLPrefix = New DataColumn("GLPrefix", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLPrefix)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqUTFLink = New DataColumn("qUTFLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFLink)
                ' ValMethod1 is the last column added, so Columns.Count is 148 after this line.
                ' Any column appended after it would take ordinal 148 and leave every existing
                ' ordinal unchanged.
                Me.columnValMethod1 = New DataColumn("ValMethod1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod1)
                ' Requiredness is set only after every column has been created and added, because
                ' each line below dereferences a field assigned above. A new column therefore
                ' needs its New DataColumn and Columns.Add lines before any constraint line that
                ' names it. With AllowDBNull False and no DefaultValue, a fresh row holds DBNull
                ' in these columns, so code that builds rows by hand must assign every required
                ' column first, or adding the row fails with NoNullAllowedException. While a table
                ' is being filled, constraint checks are suspended until loading ends. A null in a
                ' required column then surfaces as a ConstraintException at that point, not at the
                ' row that caused it.
                Me.columnqMasterFlag.AllowDBNull = false
                ' HistoryDate, PurchaseDate, MarketValueDate, MaturityDate, LCD, NCD and KeyInDate
                ' are required Date columns, so none of them can be left as DBNull. dtLCD, dtNCD,
                ' KeyInDate1 and MaturityDate1 do accept DBNull.
                Me.columnHistoryDate.AllowDBNull = false
                ' AllowDBNull False rejects only DBNull. An empty string is a value, so "" passes
                ' here and fits the 100-character cap, and 0 likewise satisfies a required numeric
                ' column.
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength counts characters, not bytes, and applies only to String columns. A
                ' longer value is rejected, not truncated, so a 101-character qMasterID fails
                ' where 100 characters fit.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' "ABC" fits qProductType, while "ABCD" is rejected.
                Me.columnqProductType.MaxLength = 3
                ' On a row already in the table, assigning DBNull to a required column such as
                ' PurchaseDate throws NoNullAllowedException at the assignment, or at EndEdit when
                ' the edit began with BeginEdit.
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' qFundCode and qAgentCode share a 15-character cap, while qStockCode and the link
                ' columns allow 50. A code that fits a 50-character column here can fail when
                ' copied into a 15- or 20-character one.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' This method defines no PrimaryKey or UniqueConstraint, so two rows with the same
                ' qFundCode, qStockCode and ParcelID are both accepted. Rows.Find throws
                ' MissingPrimaryKeyException until a primary key is set.
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                ' UnitFaceValue must hold a value, but zero or a negative number satisfies that.
                ' Nothing here restricts the sign or size of any Decimal amount.
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnDevCostFC.AllowDBNull = false
                ' Spaces count toward the one-character cap, so a padded "A " has two characters
                ' and is rejected even though it looks like "A".
                Me.columnStatus.AllowDBNull = false
                ' Status is required and holds at most one character. "A" fits, while "AB" is
                ' rejected.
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
                ' Each DR…/CR… and Dr…/Cr… column is required and capped at 30 characters. Both
                ' members of a pair must be supplied for every row, whatever the value in the
                ' amount column beside them.
                Me.columnDRGainsStock.MaxLength = 30
                Me.columnCRGainsStock.AllowDBNull = false
                Me.columnCRGainsStock.MaxLength = 30
                Me.columnUnrealisedGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.MaxLength = 30
                Me.columnCRGainsExchg.AllowDBNull = false
                Me.columnCRGainsExchg.MaxLength = 30
                ' TIncome and the other four T totals are all required, so each must be set, even
                ' to 0, before a hand-built row is added.
                Me.columnTIncome.AllowDBNull = false
                Me.columnTRealisedGain.AllowDBNull = false
                Me.columnTRealisedGainFX.AllowDBNull = false
                Me.columnTUnrealisedGainsStock.AllowDBNull = false
                Me.columnTUnrealisedGainsExchg.AllowDBNull = false
                Me.columnValGains.AllowDBNull = false
                ' Required Double columns such as CheckValReturn accept NaN and Infinity, because
                ' those are values, not DBNull.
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
                ' qBankAccNo must hold a non-null value of at most 20 characters, so a
                ' 21-character account number is rejected.
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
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
                ' vaHedgeTagKey shares the 30-character cap of the DR/CR account columns.
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnValFlag.AllowDBNull = false
                Me.columnDuration.AllowDBNull = false
                Me.columnMaturityProfit.AllowDBNull = false
                ' qInvType, qAssetClass, ComplianceAssetClass and vaFloatIndex share a
                ' 10-character cap. qInvType is the only one of these that is required.
                Me.columnqInvType.AllowDBNull = false
                Me.columnqInvType.MaxLength = 10
                Me.columnBCC.AllowDBNull = false
                ' 2147483647 is Int32.MaxValue, and no .NET string can be that long. The length
                ' check therefore still runs but never rejects a BCC value, leaving AllowDBNull as
                ' its only rule.
                Me.columnBCC.MaxLength = 2147483647
                ' DateTime.MinValue is a value, not DBNull, so it satisfies KeyInDate's
                ' requirement the same way a real date does.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' Every column from qStockCode1 through qCurrencyPair is left nullable, including
                ' the non-string ones that get no line here at all. For strings only the length is
                ' capped. Values read through the row by name can be DBNull.Value and must be
                ' tested before any conversion.
                Me.columnqStockCode1.MaxLength = 50
                Me.columnqEqtLink.MaxLength = 50
                Me.columnqBndLink.MaxLength = 50
                Me.columnqCshLink.MaxLength = 50
                Me.columnqDerLink.MaxLength = 50
                ' ISINCode may be DBNull and allows up to 50 characters.
                Me.columnISINCode.MaxLength = 50
                Me.columnqAssetClass.MaxLength = 10
                Me.columnComplianceAssetClass.MaxLength = 10
                Me.columnStockName.MaxLength = 200
                Me.columnDescription.MaxLength = 500
                Me.columnqProductType1.MaxLength = 3
                ' qIssuerCode (85) allows 20 characters, fewer than the 50 of qStockCode.
                Me.columnqIssuerCode.MaxLength = 20
                ' qAssetAccType, like qProductType1 and qDerType, is capped at 3 characters and
                ' may be DBNull.
                Me.columnqAssetAccType.MaxLength = 3
                ' StockCurrency, qCurrencyCode and qFloatCurrency cap at 3 characters and
                ' qCurrencyPair at 7. Two 3-character codes plus one more character fill the pair
                ' column exactly (3 + 1 + 3 = 7).
                Me.columnStockCurrency.MaxLength = 3
                ' qCountryID and Board both allow only 2 characters, so any 3-character value is
                ' rejected.
                Me.columnqCountryID.MaxLength = 2
                ' KeyInBy1 has the same 20-character cap as KeyInBy, so a non-null value copied
                ' between them always fits.
                Me.columnKeyInBy1.MaxLength = 20
                Me.columnqDerLink1.MaxLength = 50
                Me.columnqStockCode2.MaxLength = 50
                Me.columnqDerType.MaxLength = 3
                ' qCPCode (104) allows 20 characters and may be DBNull.
                Me.columnqCPCode.MaxLength = 20
                ' Exchange may also be DBNull, and only non-null values are checked against the
                ' 4-character cap.
                Me.columnExchange.MaxLength = 4
                Me.columnvaOptType_PutCall.MaxLength = 3
                Me.columnvaOptType_AE.MaxLength = 1
                Me.columnvaLinkedAsset.MaxLength = 20
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnvaFloatIndex.MaxLength = 10
                Me.columnqFloatCurrency.MaxLength = 3
                Me.columnqCurrencyPair.MaxLength = 7
                ' Requiredness resumes with AmortYTM. Every column from AmortYTM to qAgentCode
                ' must hold a value, and only qUTFLink and ValMethod1 at the end stay nullable.
                Me.columnAmortYTM.AllowDBNull = false
                ' AccruedInterestSC, AccIntFx, DrAccIntFx and CrAccIntFx are all required, so a
                ' row must supply the amount and both account strings of this triplet.
                Me.columnAccruedInterestSC.AllowDBNull = false
                Me.columnAccIntFx.AllowDBNull = false
                Me.columnDrAccIntFx.AllowDBNull = false
                Me.columnDrAccIntFx.MaxLength = 30
                Me.columnCrAccIntFx.AllowDBNull = false
                Me.columnCrAccIntFx.MaxLength = 30
                ' AmortAccreationSC and AmortAccreFX are required Decimals, and their DR/CR pair
                ' below is required too.
                Me.columnAmortAccreationSC.AllowDBNull = false
                Me.columnAmortAccreFX.AllowDBNull = false
                Me.columnDrAmortAccreFX.AllowDBNull = false
                Me.columnDrAmortAccreFX.MaxLength = 30
                Me.columnCrAmortAccreFX.AllowDBNull = false
                Me.columnCrAmortAccreFX.MaxLength = 30
                Me.columnECLTest.AllowDBNull = false
                ' ValMethod is required and capped at 3 characters. ValMethod1 has the same cap
                ' but accepts DBNull, so the two can differ in every row.
                Me.columnValMethod.AllowDBNull = false
                Me.columnValMethod.MaxLength = 3
                ' WTHTax and its DrWTHTax/CrWTHTax pair are required, so a row with no tax still
                ' needs 0 and two non-null strings.
                Me.columnWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.MaxLength = 30
                Me.columnCrWTHTax.AllowDBNull = false
                Me.columnCrWTHTax.MaxLength = 30
                Me.columnCshMstAccruedValuation.AllowDBNull = false
                Me.columnPreAcqFC.AllowDBNull = false
                ' GLPrefix is required and capped at 25 characters, which is shorter than the 30
                ' allowed in the DR…/CR… account columns.
                Me.columnGLPrefix.AllowDBNull = false
                Me.columnGLPrefix.MaxLength = 25
                ' qAgentCode is the last required column. A row missing it fails even when every
                ' other column is filled.
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                ' qUTFLink (146) keeps the 50-character link cap but, unlike most columns from
                ' AmortYTM onward, may be DBNull.
                Me.columnqUTFLink.MaxLength = 50
                ' Nothing after this line sets a primary key, relation or default value, so the
                ' schema built here is just the 148 columns with their types, required flags and
                ' length caps.
                Me.columnValMethod1.MaxLength = 3
            End Sub
            
        End Class
        
    End Class
    
End Namespace
