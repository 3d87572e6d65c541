Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' Builds the table schema: first every column with its type, then the null and length
            ''' rules. The rules are set only after all columns exist, because each one refers to a
            ''' column field created above. A column whose constructor line is removed leaves its
            ''' field as Nothing, and its rule line then throws NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in a fixed order, and that order sets each column's ordinal.
                ' Anything that reads by index, or loads rows by position, depends on it. The
                ' names must match the incoming column names exactly, or the values land in new or
                ' unmatched columns.
                Me.columnqMasterFlag = New System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' Each column in this method is built the same way: a Nothing expression makes it
                ' a stored column rather than a computed one, and MappingType.Element makes
                ' WriteXml write it as a child element of the row instead of an attribute. Adding
                ' a second column with a name already in the collection throws
                ' DuplicateNameException.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' HistoryDate, PurchaseDate, MarketValueDate, MaturityDate, LCD and NCD are all
                ' Date and non-null. Every position row must therefore supply a concrete date for
                ' each of them, even where one has no business meaning for the holding.
                Me.columnHistoryDate = New System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' HistoryDate takes ordinal 1, after qMasterFlag at 0. ItemArray reads and writes
                ' follow these positions, so a column inserted anywhere above shifts every index
                ' after it.
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                ' qMasterID is stored as text, not as a number, so two values that differ only in
                ' leading zeros or spacing count as different IDs.
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                ' qProductType is required and allows 3 characters. qProductType1 further down has
                ' the same cap but accepts DBNull, so a row can hold a value in the first and
                ' nothing in the second.
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' PurchaseDate is required, and InitClass sets no ordering between it and the
                ' other Date columns, so a purchase date later than the maturity date is stored
                ' without complaint.
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' MaturityDate is required, while MaturityDate1 near the end of the list is
                ' optional. Code that reads a maturity must pick the intended column by name.
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                ' qFundCode is the only column here capped at 15 characters, so a code that fits a
                ' 20- or 50-character column elsewhere may still fail here.
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                ' qStockCode is required and capped at 50. qStockCode1 shares the cap but accepts
                ' DBNull, so code that matches the two must allow for the second being absent.
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New System.Data.DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                ' ParcelID is a required String of up to 50 characters. InitClass creates no
                ' PrimaryKey or UniqueConstraint, so rows with duplicate ParcelID values are
                ' accepted.
                MyBase.Columns.Add(Me.columnParcelID)
                ' Amounts such as face value, cost, book value, market value, gains, accruals and
                ' diminution are Decimal. Rates, prices, yields, ratios and duration are Double.
                ' Moving a value between the two groups needs an explicit conversion, and a Double
                ' source can bring binary rounding into a Decimal amount.
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' UnitFaceValue is Decimal, whereas ParVal and ExercisePrice near the end are
                ' Double. In Visual Basic an expression that mixes Decimal and Double evaluates as
                ' Double, and its result is narrowed back to Decimal when stored in a Decimal
                ' column.
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' CostSC and CostFC are separate required Decimal columns. Nothing in the schema
                ' derives one from the other or from ExchgRate, so both must be supplied.
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' DevCostFC is a further required cost amount. Like every Decimal column here it
                ' has no precision or scale rule, so it keeps whatever precision the caller
                ' assigns.
                MyBase.Columns.Add(Me.columnDevCostFC)
                Me.columnStatus = New System.Data.DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                ' Status is a one-character required String. An empty string satisfies both the
                ' non-null rule and the length cap.
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' BookValue and BookValue1Int are both required Decimals. The schema keeps them
                ' independent, so a change to one is not reflected in the other.
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New System.Data.DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' RefMarketValueFC and LastMarketValue are further required Decimals stored
                ' alongside MarketValueSC and MarketValueFC, so one row carries all four figures
                ' at once.
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate is Double while the SC and FC amounts it relates are Decimal. Any
                ' conversion between them crosses types.
                Me.columnExchgRate = New System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' UnrealisedGainsStock starts a repeating pattern: a required Decimal amount
                ' followed by a DR and a CR String column. The same shape recurs for
                ' UnrealisedGainsExchg, AccruedInterest, AmortAccreation and Diminution.
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnDRGainsStock = New System.Data.DataColumn("DRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New System.Data.DataColumn("CRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New System.Data.DataColumn("DRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New System.Data.DataColumn("CRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnTIncome = New System.Data.DataColumn("TIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTIncome)
                Me.columnTRealisedGain = New System.Data.DataColumn("TRealisedGain", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGain)
                Me.columnTRealisedGainFX = New System.Data.DataColumn("TRealisedGainFX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGainFX)
                Me.columnTUnrealisedGainsStock = New System.Data.DataColumn("TUnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
                Me.columnTUnrealisedGainsExchg = New System.Data.DataColumn("TUnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
                Me.columnValGains = New System.Data.DataColumn("ValGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' ValGains is a required Decimal, while CheckValReturn right after it is a
                ' required Double. Arithmetic that combines the two in Visual Basic yields a
                ' Double.
                MyBase.Columns.Add(Me.columnValGains)
                Me.columnCheckValReturn = New System.Data.DataColumn("CheckValReturn", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New System.Data.DataColumn("Ratio", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New System.Data.DataColumn("DRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New System.Data.DataColumn("CRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New System.Data.DataColumn("DRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New System.Data.DataColumn("CRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New System.Data.DataColumn("Diminution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New System.Data.DataColumn("DRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New System.Data.DataColumn("CRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                Me.columnqBankAccNo = New System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                ' qBankAccNo is a required String capped at 20 characters. An empty string passes
                ' both rules when no number is supplied.
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' qIntSector, qKLSESector, iDelta, Inactive, ListedFlag, IslamicFlag, ForeignStock
                ' and TranCall are Short, so each holds values from -32768 to 32767. Assigning a
                ' larger Integer overflows during conversion.
                Me.columnqIntSector = New System.Data.DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                ' qRank is Double, not Integer, so fractional ranks are stored as given and a sort
                ' on this column orders numerically.
                Me.columnqRank = New System.Data.DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                ' Board is required and capped at 2 characters. Board1 later has the same cap but
                ' accepts DBNull. For example, a three-character value fails on either column.
                Me.columnBoard = New System.Data.DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                ' CloseCycle is a required Integer, while StockCycle near the end is an Integer
                ' that accepts DBNull.
                Me.columnCloseCycle = New System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD hold full Date values, including the time of day. A comparison
                ' against them also compares times unless the caller takes the .Date part first.
                Me.columnLCD = New System.Data.DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New System.Data.DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                ' BndCalc_c is a required Double placed among Decimal amounts, so reading it
                ' together with ExFaceValue and the other Decimals mixes the two number types.
                Me.columnBndCalc_c = New System.Data.DataColumn("BndCalc_c", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                ' ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC and TestValue are required Decimals,
                ' and each must be set on every row even when it is zero.
                Me.columnExFaceValue = New System.Data.DataColumn("ExFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New System.Data.DataColumn("ExPreAcq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New System.Data.DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New System.Data.DataColumn("PreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New System.Data.DataColumn("TestValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnvaHedgeTagKey = New System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                ' iMultiEvtFlag and ValFlag are required Integers, while iDelta between them is a
                ' Short. The same Integer can overflow in iDelta where the others accept it. For
                ' example, 40000 fits iMultiEvtFlag but not iDelta.
                Me.columniMultiEvtFlag = New System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New System.Data.DataColumn("iDelta", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnValFlag = New System.Data.DataColumn("ValFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValFlag)
                ' Duration is a required Double, while MaturityProfit after it returns to Decimal.
                Me.columnDuration = New System.Data.DataColumn("Duration", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDuration)
                Me.columnMaturityProfit = New System.Data.DataColumn("MaturityProfit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityProfit)
                Me.columnqInvType = New System.Data.DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                Me.columnBCC = New System.Data.DataColumn("BCC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                ' KeyInDate and KeyInBy close the required group. KeyInDate1 and KeyInBy1 further
                ' down repeat them as optional columns of the same types.
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Names with a trailing 1 sit beside an existing column of the same base name,
                ' such as qStockCode, qProductType, KeyInDate, KeyInBy, Board, qEqtLink,
                ' qIntSector and MaturityDate. A DataColumnCollection needs unique names, so the
                ' suffix keeps both copies. Both must stay in step with the incoming data's column
                ' names.
                Me.columnqStockCode1 = New System.Data.DataColumn("qStockCode1", GetType(String), Nothing, System.Data.MappingType.Element)
                ' qStockCode1 opens the optional columns. A row from
                ' NewpvLorvoVexPositionMstHstGetEqtHoldingSelectRow that is never given stock
                ' details can still be added with all of these left as DBNull.
                MyBase.Columns.Add(Me.columnqStockCode1)
                Me.columnqEqtLink = New System.Data.DataColumn("qEqtLink", GetType(String), Nothing, System.Data.MappingType.Element)
                ' qEqtLink, qBndLink, qCshLink and qDerLink are optional Strings of up to 50
                ' characters. No rule makes them exclusive, so a row may fill any number of them.
                MyBase.Columns.Add(Me.columnqEqtLink)
                Me.columnqBndLink = New System.Data.DataColumn("qBndLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBndLink)
                Me.columnqCshLink = New System.Data.DataColumn("qCshLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshLink)
                Me.columnqDerLink = New System.Data.DataColumn("qDerLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerLink)
                Me.columnISINCode = New System.Data.DataColumn("ISINCode", GetType(String), Nothing, System.Data.MappingType.Element)
                ' ISINCode is an optional String capped at 50 characters. The schema checks only
                ' the length, not the format of the code.
                MyBase.Columns.Add(Me.columnISINCode)
                Me.columnqAssetClass = New System.Data.DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                ' qAssetClass and ComplianceAssetClass are separate optional Strings of up to 10
                ' characters, and nothing here keeps them equal.
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnComplianceAssetClass = New System.Data.DataColumn("ComplianceAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnComplianceAssetClass)
                Me.columnStockName = New System.Data.DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                ' StockName allows 50 characters and Description allows 70. A longer value is
                ' rejected on assignment, so text from another source may need trimming first.
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnqProductType1 = New System.Data.DataColumn("qProductType1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType1)
                Me.columnIssuedSize = New System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, System.Data.MappingType.Element)
                ' IssuedSize is an optional Double, so whole numbers above 2^53 are not held
                ' exactly, and DBNull marks a size that was not supplied.
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnqIssuerCode = New System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnqKLSESector = New System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, System.Data.MappingType.Element)
                ' qKLSESector and qIntSector1 are optional Shorts. qIntSector1 has the same type
                ' as the required qIntSector above but may be DBNull, so the two need not agree.
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnqIntSector1 = New System.Data.DataColumn("qIntSector1", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector1)
                Me.columnqAssetAccType = New System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                ' qAssetAccType, StockCurrency and qCountryID are optional codes capped at 3, 3
                ' and 2 characters. For example, a three-character value in qCountryID is
                ' rejected.
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnStockCurrency = New System.Data.DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqCountryID = New System.Data.DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                Me.columnInactive = New System.Data.DataColumn("Inactive", GetType(Short), Nothing, System.Data.MappingType.Element)
                ' Inactive, ListedFlag, IslamicFlag and ForeignStock are optional Shorts, so each
                ' can be DBNull as well as any number in the Short range. A test for a set flag
                ' must handle DBNull before it compares.
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnStockCycle = New System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' StockCycle and LowCostMV are optional Integers, so LowCostMV holds whole numbers
                ' only.
                MyBase.Columns.Add(Me.columnStockCycle)
                Me.columnLowCostMV = New System.Data.DataColumn("LowCostMV", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLowCostMV)
                Me.columnListedFlag = New System.Data.DataColumn("ListedFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                Me.columnIslamicFlag = New System.Data.DataColumn("IslamicFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                Me.columnKeyInDate1 = New System.Data.DataColumn("KeyInDate1", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' KeyInDate1 is an optional Date. A row always has KeyInDate but may lack
                ' KeyInDate1.
                MyBase.Columns.Add(Me.columnKeyInDate1)
                Me.columnKeyInBy1 = New System.Data.DataColumn("KeyInBy1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy1)
                ' RebatableFlag is the only Boolean column. The other flags are numeric, so they
                ' are compared as numbers, not as True or False.
                Me.columnRebatableFlag = New System.Data.DataColumn("RebatableFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRebatableFlag)
                Me.columnRebateFeeRate = New System.Data.DataColumn("RebateFeeRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' RebateFeeRate is an optional Decimal, while the rate-like columns in the
                ' required group are Doubles. An expression that combines them yields a Double in
                ' Visual Basic.
                MyBase.Columns.Add(Me.columnRebateFeeRate)
                Me.columnIDSource = New System.Data.DataColumn("IDSource", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' IDSource is an optional Integer with no range rule beyond its type.
                MyBase.Columns.Add(Me.columnIDSource)
                Me.columnqEqtLink1 = New System.Data.DataColumn("qEqtLink1", GetType(String), Nothing, System.Data.MappingType.Element)
                ' qEqtLink1 repeats the type and 50-character cap of qEqtLink as a separate
                ' optional column.
                MyBase.Columns.Add(Me.columnqEqtLink1)
                Me.columnPaidUpCapital = New System.Data.DataColumn("PaidUpCapital", GetType(Double), Nothing, System.Data.MappingType.Element)
                ' PaidUpCapital is an optional Double, so a large figure may lose exactness in its
                ' lowest digits, unlike the Decimal amounts.
                MyBase.Columns.Add(Me.columnPaidUpCapital)
                Me.columnUnitTrust = New System.Data.DataColumn("UnitTrust", GetType(String), Nothing, System.Data.MappingType.Element)
                ' UnitTrust and qStockType are optional Strings, each capped at 3 characters.
                MyBase.Columns.Add(Me.columnUnitTrust)
                Me.columnqStockType = New System.Data.DataColumn("qStockType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockType)
                Me.columnBoard1 = New System.Data.DataColumn("Board1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard1)
                Me.columnTranCall = New System.Data.DataColumn("TranCall", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCall)
                Me.columnExchange = New System.Data.DataColumn("Exchange", GetType(String), Nothing, System.Data.MappingType.Element)
                ' Exchange allows 10 characters, and OtherCode1 and OtherCode2 allow 20 each. All
                ' three are optional.
                MyBase.Columns.Add(Me.columnExchange)
                Me.columnOtherCode1 = New System.Data.DataColumn("OtherCode1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherCode1)
                Me.columnOtherCode2 = New System.Data.DataColumn("OtherCode2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherCode2)
                Me.columnForeignStock = New System.Data.DataColumn("ForeignStock", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignStock)
                Me.columnExercisePrice = New System.Data.DataColumn("ExercisePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                ' ExercisePrice and ParVal are optional Doubles, and ExerciseDate is an optional
                ' Date, so a row without these values leaves all three as DBNull.
                MyBase.Columns.Add(Me.columnExercisePrice)
                Me.columnExerciseDate = New System.Data.DataColumn("ExerciseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExerciseDate)
                Me.columnParVal = New System.Data.DataColumn("ParVal", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParVal)
                Me.columnMaturityDate1 = New System.Data.DataColumn("MaturityDate1", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' MaturityDate1 is optional, so it may be DBNull even though MaturityDate on the
                ' same row is always set.
                MyBase.Columns.Add(Me.columnMaturityDate1)
                Me.columnEqtCustAddDesc = New System.Data.DataColumn("EqtCustAddDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                ' EqtCustAddDesc is the last column and takes the highest ordinal. A new column
                ' appended after it leaves every existing ordinal unchanged, whereas one inserted
                ' earlier shifts all the rest.
                MyBase.Columns.Add(Me.columnEqtCustAddDesc)
                ' Columns from qMasterFlag through KeyInBy reject DBNull. A row from
                ' NewpvLorvoVexPositionMstHstGetEqtHoldingSelectRow starts with DBNull in every
                ' column, so each of these must be assigned before the row is added while
                ' constraints are enforced. Otherwise the add fails with NoNullAllowedException.
                Me.columnqMasterFlag.AllowDBNull = false
                ' The null rules are set while the table still has no rows. Turning AllowDBNull
                ' off on a column that already holds DBNull in some row would throw instead.
                Me.columnHistoryDate.AllowDBNull = false
                ' qMasterID is limited to 26 characters and qFundCode to 15. A longer value throws
                ' on assignment, so callers must check lengths before setting rather than rely on
                ' truncation.
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 26
                Me.columnqProductType.AllowDBNull = false
                ' qProductType accepts 0 to 3 characters. For example, a four-character code
                ' throws on assignment, while an empty string is accepted.
                Me.columnqProductType.MaxLength = 3
                ' These three required Dates reject DBNull but not Date.MinValue. A Visual Basic
                ' Date variable that was never assigned holds that value and passes the rule.
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                ' qStockCode and ParcelID share a 50-character cap: a 50-character value is
                ' accepted and a 51-character one is not.
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                ' These Decimal amounts reject only DBNull. Zero and negative values pass, so any
                ' sign or range check belongs to the code that fills the row.
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnDevCostFC.AllowDBNull = false
                ' Status holds exactly one character at most. Any longer status code is rejected.
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                ' ExchgRate rejects DBNull but accepts zero, so any code that divides by it needs
                ' its own zero check.
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                ' Each DR and CR pair of columns holds one of two code strings of up to 20
                ' characters. A value of 21 or more characters is rejected with an
                ' ArgumentException when set, not cut short.
                Me.columnDRGainsStock.AllowDBNull = false
                Me.columnDRGainsStock.MaxLength = 20
                Me.columnCRGainsStock.AllowDBNull = false
                Me.columnCRGainsStock.MaxLength = 20
                Me.columnUnrealisedGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.MaxLength = 20
                Me.columnCRGainsExchg.AllowDBNull = false
                Me.columnCRGainsExchg.MaxLength = 20
                ' The T-prefixed columns get only the non-null rule. No schema check ties any of
                ' them to the per-row amounts above.
                Me.columnTIncome.AllowDBNull = false
                Me.columnTRealisedGain.AllowDBNull = false
                Me.columnTRealisedGainFX.AllowDBNull = false
                Me.columnTUnrealisedGainsStock.AllowDBNull = false
                Me.columnTUnrealisedGainsExchg.AllowDBNull = false
                Me.columnValGains.AllowDBNull = false
                ' CheckValReturn through ValueYTM are Doubles that reject DBNull but accept NaN,
                ' so a calculation stored as NaN still passes.
                Me.columnCheckValReturn.AllowDBNull = false
                Me.columnRatio.AllowDBNull = false
                Me.columnPriceCurr.AllowDBNull = false
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnValueYTM.AllowDBNull = false
                ' The AccruedInterest, AmortAccreation and Diminution groups repeat the
                ' 20-character DR and CR caps set for the gains columns above.
                Me.columnAccruedInterest.AllowDBNull = false
                Me.columnDRAccruedInt.AllowDBNull = false
                Me.columnDRAccruedInt.MaxLength = 20
                Me.columnCRAccruedInt.AllowDBNull = false
                Me.columnCRAccruedInt.MaxLength = 20
                Me.columnAmortAccreation.AllowDBNull = false
                Me.columnDRAmortAccre.AllowDBNull = false
                Me.columnDRAmortAccre.MaxLength = 20
                Me.columnCRAmortAccre.AllowDBNull = false
                Me.columnCRAmortAccre.MaxLength = 20
                Me.columnDiminution.AllowDBNull = false
                Me.columnDRDiminution.AllowDBNull = false
                Me.columnDRDiminution.MaxLength = 20
                Me.columnCRDiminution.AllowDBNull = false
                Me.columnCRDiminution.MaxLength = 20
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                ' qIntSector is required here, while qIntSector1 receives no rule below and so
                ' stays optional.
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                ' Board keeps both its 2-character cap and its non-null rule, while Board1 later
                ' gets only the cap.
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
                ' vaHedgeTagKey is required and capped at 30 characters. A position with no hedge
                ' tag still needs a non-null string here.
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                ' iMultiEvtFlag, iDelta and ValFlag are required numeric flags. Any value in their
                ' type's range passes, including values other than 0 and 1.
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnValFlag.AllowDBNull = false
                ' Duration and MaturityProfit complete the required numeric columns, and each
                ' needs a value on every row.
                Me.columnDuration.AllowDBNull = false
                Me.columnMaturityProfit.AllowDBNull = false
                ' qInvType is required and capped at 10 characters, and KeyInBy at 20. KeyInDate
                ' and KeyInBy are both required, so every row needs an entry date and user.
                Me.columnqInvType.AllowDBNull = false
                Me.columnqInvType.MaxLength = 10
                Me.columnBCC.AllowDBNull = false
                ' 2147483647 is Int32.MaxValue, so BCC has no practical length limit, unlike the
                ' other string columns.
                Me.columnBCC.MaxLength = 2147483647
                ' KeyInDate must hold a Date, and KeyInBy a String of at most 20 characters, on
                ' every row. Their counterparts KeyInDate1 and KeyInBy1 get no non-null rule.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' From qStockCode1 onward only MaxLength is set, so these stock master columns
                ' keep the default AllowDBNull of True. A position row can carry no stock details,
                ' and reading them needs a DBNull check first.
                Me.columnqStockCode1.MaxLength = 50
                Me.columnqEqtLink.MaxLength = 50
                Me.columnqBndLink.MaxLength = 50
                Me.columnqCshLink.MaxLength = 50
                Me.columnqDerLink.MaxLength = 50
                Me.columnISINCode.MaxLength = 50
                ' qAssetClass and ComplianceAssetClass share a 10-character cap, so a code that
                ' fits one also fits the other.
                Me.columnqAssetClass.MaxLength = 10
                Me.columnComplianceAssetClass.MaxLength = 10
                Me.columnStockName.MaxLength = 50
                ' Description and EqtCustAddDesc share the largest cap apart from BCC's, at 70
                ' characters.
                Me.columnDescription.MaxLength = 70
                Me.columnqProductType1.MaxLength = 3
                Me.columnqIssuerCode.MaxLength = 20
                ' qAssetAccType, StockCurrency, UnitTrust and qStockType are each limited to 3
                ' characters, and qCountryID to 2.
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnStockCurrency.MaxLength = 3
                Me.columnqCountryID.MaxLength = 2
                ' KeyInBy1 keeps the same 20-character cap as KeyInBy, so a value copied from one
                ' fits the other.
                Me.columnKeyInBy1.MaxLength = 20
                Me.columnqEqtLink1.MaxLength = 50
                Me.columnUnitTrust.MaxLength = 3
                Me.columnqStockType.MaxLength = 3
                ' Board1 has the same 2-character cap as Board but not its non-null rule.
                Me.columnBoard1.MaxLength = 2
                Me.columnExchange.MaxLength = 10
                Me.columnOtherCode1.MaxLength = 20
                Me.columnOtherCode2.MaxLength = 20
                ' MaxLength is set only on String columns in this method. The non-string optional
                ' columns, such as ExerciseDate and ParVal, get no rule at all and accept DBNull
                ' or any value of their type.
                Me.columnEqtCustAddDesc.MaxLength = 70
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. It is not in the table until it is added to Rows, and the
            ''' non-null rules set in InitClass apply at that point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstGetEqtHoldingSelectRow() As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds.
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            End Function
            
            ''' <summary>
            ''' The DataTable calls this for every row it creates, whether through NewRow, Load,
            ''' Merge or reading XML. This is what guarantees each row in the table is a
            ''' pvLorvoVexPositionMstHstGetEqtHoldingSelectRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The builder carries the table's link into the new row's constructor, which is
                ' how the row can read and write this table's columns.
                Return New pvLorvoVexPositionMstHstGetEqtHoldingSelectRow(builder)
            End Function
            
            ''' <summary>
            ''' The DataTable uses this type when it builds arrays of rows, for example the result
            ''' of Select. It must stay the same row class that NewRowFromBuilder returns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so handlers attached to the DataTable's RowChanged event
            ''' see the change before subscribers to the typed event. The typed event is raised only
            ''' when at least one handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Testing the backing delegate avoids building event arguments when nothing is
                ' listening. RaiseEvent itself would do nothing in that case.
                If (Not (Me.pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangedEvent) Is Nothing) Then
                    ' The cast always succeeds for rows created by this table, since
                    ' NewRowFromBuilder makes every row the typed row class.
                    RaiseEvent pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanged(Me, New pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtHoldingSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the proposed change is applied to the row. An exception thrown by a
            ''' handler here propagates out of the call that made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Calling the base first lets the untyped RowChanging handlers run, and possibly
                ' throw, before the typed handlers see the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangingEvent) Is Nothing) Then
                    ' e.Action tells the handler which kind of change is proposed, as a
                    ' DataRowAction such as Add, Change or Delete.
                    RaiseEvent pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanging(Me, New pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtHoldingSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked deleted. A handler that reads its fields must ask
            ''' for DataRowVersion.Original, because reading the current version of a deleted row
            ''' throws DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base runs first, so the untyped RowDeleted handlers see the deletion before
                ' the typed ones.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeletedEvent) Is Nothing) Then
                    ' The same row instance is passed on even though it is deleted, so the
                    ' deleted-row reading rule applies to the typed handlers as well.
                    RaiseEvent pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeleted(Me, New pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtHoldingSelectRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
