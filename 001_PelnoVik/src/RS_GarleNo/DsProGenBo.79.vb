' Defines one table of the DsProGenBo dataset: holding history rows keyed by master flag, history
' date and master ID, with Date, Decimal, Double, Short, Integer, Boolean and length-limited
' String columns. InitClass builds the schema from nothing. It creates each DataColumn, adds it to
' the table in a fixed order, declares the three-column primary key, makes every column non-null
' and caps every string column's length. InitVars creates nothing; it re-points the same columnX
' fields at columns already present in the base collection, matching them only by name. Both
' methods write the same fields, so each column's name string must stay identical in the two
' places.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            
            ''' <summary>
            ''' Rebinds each typed column field to the DataColumn of the same name that the base
            ''' table already holds, without creating, adding or configuring anything. The
            ''' DataColumnCollection string indexer returns Nothing when no column has that name. A
            ''' schema missing, say, "Ratio" therefore leaves columnRatio as Nothing, and the
            ''' failure shows up as a NullReferenceException wherever that field is next used, not
            ''' here. DebuggerNonUserCode makes the debugger step over this method by default.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each assignment is independent, so the order of these lookups does not matter.
                ' Only the name string links a field to its column, which means renaming a column
                ' requires editing both this line and its DataColumn constructor in InitClass.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                ' qMasterID, together with qMasterFlag and HistoryDate above, forms the table's
                ' key in InitClass. Rebinding these three fields does not re-create that key,
                ' which lives in the table's Constraints and PrimaryKey and does not depend on
                ' what these fields point to.
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnDevCostFC = MyBase.Columns("DevCostFC")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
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
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                ' LCD and NCD here and BndSecLCD and BndSecNCD further down are four separate Date
                ' columns. Each lookup string must match InitClass exactly, because a field bound
                ' to a similarly named column would raise no error and would simply read the other
                ' column's values.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqBndLink = MyBase.Columns("qBndLink")
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
                Me.columnIssuedSize = MyBase.Columns("IssuedSize")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnLowCostMV = MyBase.Columns("LowCostMV")
                Me.columnListedFlag = MyBase.Columns("ListedFlag")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                Me.columnBndSecqRank = MyBase.Columns("BndSecqRank")
                Me.columnRatingAgency = MyBase.Columns("RatingAgency")
                Me.columnSingleIssue = MyBase.Columns("SingleIssue")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnCoupon = MyBase.Columns("Coupon")
                Me.columnBndSecMaturityDate = MyBase.Columns("BndSecMaturityDate")
                Me.columnExcelBasis = MyBase.Columns("ExcelBasis")
                Me.columnHolBasis = MyBase.Columns("HolBasis")
                Me.columnSpread = MyBase.Columns("Spread")
                Me.columnLCDAdj = MyBase.Columns("LCDAdj")
                Me.columnNCDAdj = MyBase.Columns("NCDAdj")
                Me.columnBndSecLCD = MyBase.Columns("BndSecLCD")
                Me.columnBndSecNCD = MyBase.Columns("BndSecNCD")
                Me.columnMaturityDate4NCD = MyBase.Columns("MaturityDate4NCD")
                Me.columnqBondType = MyBase.Columns("qBondType")
                Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
                Me.columnCreditScore = MyBase.Columns("CreditScore")
                Me.columnBndCustodian = MyBase.Columns("BndCustodian")
                Me.columnSecuredFlag = MyBase.Columns("SecuredFlag")
                Me.columnForeignStock = MyBase.Columns("ForeignStock")
                Me.columnCallableDate = MyBase.Columns("CallableDate")
                Me.columnBndTypeDesc = MyBase.Columns("BndTypeDesc")
                Me.columnTerm = MyBase.Columns("Term")
                ' Class is a Visual Basic keyword, but as a string key it needs no escaping here;
                ' only the field name columnClass differs from the column name.
                Me.columnClass = MyBase.Columns("Class")
                ' PayCoupon is the last of the 98 fields rebound. Any other column the base
                ' collection might hold is left untouched and has no typed field pointing at it.
                Me.columnPayCoupon = MyBase.Columns("PayCoupon")
            End Sub
            
            ''' <summary>
            ''' Builds the schema on the table's own column collection. Each DataColumn gets a name,
            ''' a type, a Nothing expression and MappingType.Element, and is added as soon as it is
            ''' created. A column's ordinal therefore equals its position in this sequence:
            ''' qMasterFlag at 0, HistoryDate at 1, qMasterID at 2, through PayCoupon at 97. Only
            ''' after all columns exist are the key, nullability and length limits applied. If the
            ''' table already holds a column with one of these names, Columns.Add throws a
            ''' DuplicateNameException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each value serialize as a child element of the row
                ' when the dataset is written as XML. The Nothing expression makes this a stored
                ' column rather than a computed one, so the code filling a row must supply every
                ' value itself.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' HistoryDate is the middle part of the key. Two rows with the same qMasterFlag
                ' and qMasterID must therefore differ in this date.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' This and the amount columns from CostSC through LastMarketValue use Decimal,
                ' which keeps base-10 values exact: 0.1 + 0.2 is stored as exactly 0.3, with no
                ' binary rounding.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New DataColumn("DevCostFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New DataColumn("BookValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate is Double, unlike the Decimal amounts around it. In Visual Basic a
                ' Decimal times a Double yields a Double, so writing such a product back into a
                ' Decimal column narrows it. A NaN or infinite result cannot be converted to
                ' Decimal, so that conversion fails.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' Each Decimal gain figure is followed by two String columns, here DRGainsStock
                ' and CRGainsStock. The same one-Decimal-then-two-Strings pattern repeats for the
                ' exchange gains, AccruedInterest, AmortAccreation and Diminution groups.
                Me.columnDRGainsStock = New DataColumn("DRGainsStock", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New DataColumn("CRGainsStock", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New DataColumn("DRGainsExchg", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New DataColumn("CRGainsExchg", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnValGains = New DataColumn("ValGains", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                ' CheckValReturn, Ratio, PriceCurr and both YTM columns are Double and hold binary
                ' floating-point values, so small rounding differences can appear; for example,
                ' 0.1 + 0.2 gives 0.30000000000000004.
                Me.columnCheckValReturn = New DataColumn("CheckValReturn", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New DataColumn("Ratio", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New DataColumn("DRAccruedInt", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New DataColumn("CRAccruedInt", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New DataColumn("DRAmortAccre", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New DataColumn("CRAmortAccre", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New DataColumn("Diminution", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New DataColumn("DRDiminution", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New DataColumn("CRDiminution", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' qIntSector is a Short (Int16), so it holds -32768 to 32767, and assigning 40000
                ' fails when the column converts the value. The same range applies to every Short
                ' column below.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                ' CloseCycle, along with StockCycle, LowCostMV and qMasterFlag, is a 32-bit
                ' Integer column, wider than the Short columns and holding roughly plus or minus
                ' 2.1 billion.
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New DataColumn("BndCalc_c", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New DataColumn("ExPreAcq", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New DataColumn("PreAcqSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New DataColumn("TestValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqBndLink = New DataColumn("qBndLink", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBndLink)
                Me.columnISINCode = New DataColumn("ISINCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                ' IssuedSize is Double, not Decimal, so it keeps only about 15 to 17 significant
                ' digits; for example, 12345678901234567 is stored as 12345678901234568.
                Me.columnIssuedSize = New DataColumn("IssuedSize", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                ' Inactive, like ListedFlag, IslamicFlag, SecuredFlag and ForeignStock after it,
                ' is Short rather than Boolean. These columns accept any Int16 value, not just 0
                ' and 1.
                Me.columnInactive = New DataColumn("Inactive", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnStockCycle = New DataColumn("StockCycle", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                Me.columnLowCostMV = New DataColumn("LowCostMV", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLowCostMV)
                Me.columnListedFlag = New DataColumn("ListedFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                Me.columnIslamicFlag = New DataColumn("IslamicFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                Me.columnBndSecqRank = New DataColumn("BndSecqRank", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecqRank)
                Me.columnRatingAgency = New DataColumn("RatingAgency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRatingAgency)
                Me.columnSingleIssue = New DataColumn("SingleIssue", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSingleIssue)
                Me.columnFrequency = New DataColumn("Frequency", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnCoupon = New DataColumn("Coupon", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCoupon)
                Me.columnBndSecMaturityDate = New DataColumn("BndSecMaturityDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecMaturityDate)
                ' ExcelBasis and HolBasis are plain Short codes. The schema puts no range on them,
                ' so any Int16 value is accepted here.
                Me.columnExcelBasis = New DataColumn("ExcelBasis", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExcelBasis)
                Me.columnHolBasis = New DataColumn("HolBasis", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnHolBasis)
                Me.columnSpread = New DataColumn("Spread", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSpread)
                Me.columnLCDAdj = New DataColumn("LCDAdj", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLCDAdj)
                Me.columnNCDAdj = New DataColumn("NCDAdj", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnNCDAdj)
                Me.columnBndSecLCD = New DataColumn("BndSecLCD", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecLCD)
                Me.columnBndSecNCD = New DataColumn("BndSecNCD", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecNCD)
                Me.columnMaturityDate4NCD = New DataColumn("MaturityDate4NCD", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate4NCD)
                Me.columnqBondType = New DataColumn("qBondType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBondType)
                ' SpecialValuation is the only Boolean column in the table. Every other
                ' yes/no-style field is a Short.
                Me.columnSpecialValuation = New DataColumn("SpecialValuation", GetType(Boolean), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSpecialValuation)
                Me.columnCreditScore = New DataColumn("CreditScore", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditScore)
                Me.columnBndCustodian = New DataColumn("BndCustodian", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCustodian)
                Me.columnSecuredFlag = New DataColumn("SecuredFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSecuredFlag)
                Me.columnForeignStock = New DataColumn("ForeignStock", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignStock)
                Me.columnCallableDate = New DataColumn("CallableDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCallableDate)
                Me.columnBndTypeDesc = New DataColumn("BndTypeDesc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBndTypeDesc)
                Me.columnTerm = New DataColumn("Term", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTerm)
                ' Class is the only column given extended properties, and they are set before the
                ' column is added. The three entries are name/value metadata attached to the
                ' column and have no effect on type checks, nullability or the key.
                Me.columnClass = New DataColumn("Class", GetType(Short), Nothing, MappingType.Element)
                ' ExtendedProperties is a PropertyCollection, which is a Hashtable, so adding the
                ' same key twice throws an ArgumentException. Running this block again on the same
                ' column object would therefore fail at this line.
                Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
                Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
                Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
                MyBase.Columns.Add(Me.columnClass)
                ' PayCoupon is added last, so it sits at ordinal 97 and is the final column when
                ' values are read or written by position.
                Me.columnPayCoupon = New DataColumn("PayCoupon", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCoupon)
                ' The constraint spans qMasterFlag, HistoryDate and qMasterID, and the final true
                ' marks it as the primary key. The table's PrimaryKey becomes these three columns
                ' in this order, so Rows.Find expects three values in that same order. Uniqueness
                ' applies to the combination: rows (1, same date, "A") and (1, same date, "B")
                ' coexist, but a second (1, same date, "A") raises a ConstraintException while
                ' constraints are enforced.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' Belonging to a primary key already forbids nulls, so these first three settings
                ' match what the constraint implied. From here on, every column is made non-null.
                ' Because no column was given a default value, a new row starts with DBNull in all
                ' 98 columns, and every one must be assigned before Rows.Add accepts the row;
                ' otherwise it throws a NoNullAllowedException.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies only to string columns. Assigning a qMasterID longer than 100
                ' characters throws an ArgumentException at the moment of assignment, not when the
                ' row is added.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType takes at most 3 characters, so "ABC" is accepted while "ABCD" is
                ' rejected. qAssetAccType and StockCurrency below use the same limit of 3.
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
                ' Non-string columns such as this Decimal get only the AllowDBNull rule, since a
                ' length cap has no meaning for them.
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnDevCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status is capped at a single character. MaxLength limits length from above only
                ' and sets no minimum.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                ' Each of the ten DR and CR string columns is capped at 30 characters, the same
                ' limit throughout.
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
                ' qBankAccNo allows 20 characters, the same cap used for KeyInBy, qIssuerCode and
                ' BndCustodian.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                ' Board, like qCountryID, is capped at 2 characters, narrower than every other
                ' text column except Status.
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
                ' KeyInDate, like every other Date column including CallableDate and
                ' MaturityDate4NCD, allows no DBNull. A row with no known date still needs some
                ' DateTime value here.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnqBndLink.AllowDBNull = false
                Me.columnqBndLink.MaxLength = 50
                Me.columnISINCode.AllowDBNull = false
                Me.columnISINCode.MaxLength = 50
                Me.columnqAssetClass.AllowDBNull = false
                Me.columnqAssetClass.MaxLength = 10
                Me.columnStockName.AllowDBNull = false
                Me.columnStockName.MaxLength = 50
                Me.columnDescription.AllowDBNull = false
                ' Description, at 70 characters, is the widest text column after qMasterID at 100.
                Me.columnDescription.MaxLength = 70
                Me.columnqIssuerCode.AllowDBNull = false
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnIssuedSize.AllowDBNull = false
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
                Me.columnBndSecqRank.AllowDBNull = false
                Me.columnRatingAgency.AllowDBNull = false
                ' RatingAgency takes at most 5 characters. SingleIssue below takes 15, the same as
                ' qFundCode.
                Me.columnRatingAgency.MaxLength = 5
                Me.columnSingleIssue.AllowDBNull = false
                Me.columnSingleIssue.MaxLength = 15
                Me.columnFrequency.AllowDBNull = false
                Me.columnCoupon.AllowDBNull = false
                Me.columnBndSecMaturityDate.AllowDBNull = false
                Me.columnExcelBasis.AllowDBNull = false
                Me.columnHolBasis.AllowDBNull = false
                Me.columnSpread.AllowDBNull = false
                Me.columnLCDAdj.AllowDBNull = false
                Me.columnNCDAdj.AllowDBNull = false
                Me.columnBndSecLCD.AllowDBNull = false
                Me.columnBndSecNCD.AllowDBNull = false
                Me.columnMaturityDate4NCD.AllowDBNull = false
                Me.columnqBondType.AllowDBNull = false
                Me.columnqBondType.MaxLength = 50
                ' SpecialValuation also rejects DBNull, so every new row must set it explicitly to
                ' True or False.
                Me.columnSpecialValuation.AllowDBNull = false
                Me.columnCreditScore.AllowDBNull = false
                Me.columnBndCustodian.AllowDBNull = false
                Me.columnBndCustodian.MaxLength = 20
                Me.columnSecuredFlag.AllowDBNull = false
                Me.columnForeignStock.AllowDBNull = false
                Me.columnCallableDate.AllowDBNull = false
                Me.columnBndTypeDesc.AllowDBNull = false
                Me.columnBndTypeDesc.MaxLength = 50
                Me.columnTerm.AllowDBNull = false
                Me.columnClass.AllowDBNull = false
                ' PayCoupon is the last setting. Every column created above now has AllowDBNull
                ' false and every String column has a MaxLength, so the table has no optional
                ' fields.
                Me.columnPayCoupon.AllowDBNull = false
            End Sub
            
        End Class
        
    End Class
    
End Namespace
