Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstExtHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstExtHstRow)
            
            ''' <summary>
            ''' Points the typed column fields at columns already present in Columns, matching by
            ''' name. Any name not found leaves its field Nothing, so each name here must match the
            ''' one used when the column is created below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each assignment here stands alone and matches by name, so the order of these
                ' lines need not follow the order of the Add calls in InitClass. The name lookup
                ' in DataColumnCollection ignores case when only one column matches, so a column
                ' named "qmasterflag" would still be found. Case matters only if two columns
                ' differ by case alone.
                Me.columnqMasterFlag = Me.Columns("qMasterFlag")
                ' HistoryDate, together with qMasterFlag above and qMasterID below, backs the
                ' table's three-part key. If any of these three lookups returns Nothing, the error
                ' only appears later, as a NullReferenceException in whatever code dereferences
                ' that field.
                Me.columnHistoryDate = Me.Columns("HistoryDate")
                Me.columnqMasterID = Me.Columns("qMasterID")
                Me.columnqProductType = Me.Columns("qProductType")
                Me.columnPurchaseDate = Me.Columns("PurchaseDate")
                Me.columnMarketValueDate = Me.Columns("MarketValueDate")
                Me.columnMaturityDate = Me.Columns("MaturityDate")
                Me.columnqFundCode = Me.Columns("qFundCode")
                Me.columnqStockCode = Me.Columns("qStockCode")
                Me.columnParcelID = Me.Columns("ParcelID")
                ' The fields from UnitFaceValue onward mostly point at Decimal amount columns. The
                ' lookup gives no type check, so a same-named column of another type would be
                ' accepted here without complaint.
                Me.columnUnitFaceValue = Me.Columns("UnitFaceValue")
                Me.columnCostSC = Me.Columns("CostSC")
                Me.columnCostFC = Me.Columns("CostFC")
                Me.columnDevCostFC = Me.Columns("DevCostFC")
                Me.columnStatus = Me.Columns("Status")
                Me.columnBookValue = Me.Columns("BookValue")
                Me.columnBookValue1Int = Me.Columns("BookValue1Int")
                Me.columnMarketValueSC = Me.Columns("MarketValueSC")
                Me.columnMarketValueFC = Me.Columns("MarketValueFC")
                Me.columnRefMarketValueFC = Me.Columns("RefMarketValueFC")
                Me.columnLastMarketValue = Me.Columns("LastMarketValue")
                ' ExchgRate is one of the Double columns. Code reading it through this field and
                ' multiplying it with a Decimal amount from the neighbouring fields has to convert
                ' one side first.
                Me.columnExchgRate = Me.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = Me.Columns("UnrealisedGainsStock")
                ' DRGainsStock and CRGainsStock resolve to String columns in InitClass, even
                ' though the field between them points at a Decimal amount. So callers reading
                ' them get text, not numbers.
                Me.columnDRGainsStock = Me.Columns("DRGainsStock")
                Me.columnCRGainsStock = Me.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = Me.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = Me.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = Me.Columns("CRGainsExchg")
                Me.columnTIncome = Me.Columns("TIncome")
                Me.columnTRealisedGain = Me.Columns("TRealisedGain")
                Me.columnTRealisedGainFX = Me.Columns("TRealisedGainFX")
                Me.columnTUnrealisedGainsStock = Me.Columns("TUnrealisedGainsStock")
                Me.columnTUnrealisedGainsExchg = Me.Columns("TUnrealisedGainsExchg")
                Me.columnValGains = Me.Columns("ValGains")
                Me.columnCheckValReturn = Me.Columns("CheckValReturn")
                Me.columnRatio = Me.Columns("Ratio")
                Me.columnPriceCurr = Me.Columns("PriceCurr")
                Me.columnPurchaseYTM = Me.Columns("PurchaseYTM")
                Me.columnValueYTM = Me.Columns("ValueYTM")
                Me.columnAccruedInterest = Me.Columns("AccruedInterest")
                Me.columnDRAccruedInt = Me.Columns("DRAccruedInt")
                Me.columnCRAccruedInt = Me.Columns("CRAccruedInt")
                Me.columnAmortAccreation = Me.Columns("AmortAccreation")
                Me.columnDRAmortAccre = Me.Columns("DRAmortAccre")
                Me.columnCRAmortAccre = Me.Columns("CRAmortAccre")
                Me.columnDiminution = Me.Columns("Diminution")
                Me.columnDRDiminution = Me.Columns("DRDiminution")
                Me.columnCRDiminution = Me.Columns("CRDiminution")
                ' Bank account, sector, rank and board fields follow. These four point at columns
                ' of four different types: String, Short, Double and String again.
                Me.columnqBankAccNo = Me.Columns("qBankAccNo")
                Me.columnqIntSector = Me.Columns("qIntSector")
                Me.columnqRank = Me.Columns("qRank")
                Me.columnBoard = Me.Columns("Board")
                Me.columnCloseCycle = Me.Columns("CloseCycle")
                Me.columnLCD = Me.Columns("LCD")
                Me.columnNCD = Me.Columns("NCD")
                Me.columnBndCalc_c = Me.Columns("BndCalc_c")
                Me.columnExFaceValue = Me.Columns("ExFaceValue")
                Me.columnExPreAcq = Me.Columns("ExPreAcq")
                Me.columnExPreAcqSC = Me.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = Me.Columns("PreAcqSC")
                Me.columnTestValue = Me.Columns("TestValue")
                Me.columnvaHedgeTagKey = Me.Columns("vaHedgeTagKey")
                ' The prefixes in iMultiEvtFlag and iDelta do not fix a type. InitClass makes the
                ' first an Integer column and the second a Short column.
                Me.columniMultiEvtFlag = Me.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = Me.Columns("fPriceMultiple")
                Me.columnfRefPrice = Me.Columns("fRefPrice")
                Me.columniDelta = Me.Columns("iDelta")
                Me.columnValFlag = Me.Columns("ValFlag")
                Me.columnDuration = Me.Columns("Duration")
                Me.columnMaturityProfit = Me.Columns("MaturityProfit")
                ' KeyInDate and KeyInBy are resolved like every other column. The lookup attaches
                ' no default or automatic value to either field.
                Me.columnKeyInDate = Me.Columns("KeyInDate")
                Me.columnKeyInBy = Me.Columns("KeyInBy")
                Me.columnqLoanAccCode = Me.Columns("qLoanAccCode")
                Me.columnIntEarned = Me.Columns("IntEarned")
                Me.columnIntPaid = Me.Columns("IntPaid")
                Me.columnIntCapitalise = Me.Columns("IntCapitalise")
                Me.columnPenaltyIntPaid = Me.Columns("PenaltyIntPaid")
                ' This is the last lookup. After this line every column field either refers to a
                ' column in Columns or is Nothing because no column of that name was present.
                Me.columnExpensePaid = Me.Columns("ExpensePaid")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from nothing. It creates each column with its type, adds them in
            ''' this order, then applies the key, null and length rules. The order of the Add calls
            ''' fixes the ordinal positions, which ItemArray and positional indexing follow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' With no expression, each column stores its own value and is never computed.
                ' MappingType.Element writes the column as a child element in DataSet XML.
                Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' Columns.Add throws DuplicateNameException if a column with the same name is
                ' already in the table. InitClass can therefore run only once, on a table that has
                ' none of these columns yet. An Integer column such as this flag holds -2147483648
                ' to 2147483647.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' HistoryDate is a full DateTime and is part of the key, so any time component
                ' counts. Two snapshots on the same day, one at midnight and one a second later,
                ' are distinct keys and both are accepted.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' The master ID is the only String column in the key. Its comparisons follow the
                ' table's CaseSensitive setting, which is False unless set otherwise. In that case
                ' IDs "x" and "X" with the same flag and date count as the same key.
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' Product type is a String column, so a code such as "12" is stored as text. A
                ' numeric value assigned to it is kept only as its text form.
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' PurchaseDate, MarketValueDate and MaturityDate are DateTime columns with the
                ' default DateTimeMode. The column itself declares no Local or Utc conversion for
                ' them.
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' Fund code, stock code and parcel ID are all String columns. Their length limits
                ' are set further down, together with their null rules.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' Decimal columns like this one hold up to 28 or 29 significant digits without
                ' rounding. A value beyond the Decimal range, such as a Double of 1E30, cannot be
                ' converted and is rejected on assignment.
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                ' CostSC and CostFC are separate Decimal columns. Nothing in this schema links
                ' them, so the table does not keep them consistent through ExchgRate or any other
                ' column.
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New Global.System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                ' Status is a String column, not a Char. A one-letter code is stored as a string
                ' of length 1, and the empty string is also a valid value.
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                ' BookValue and BookValue1Int are both plain Decimal columns. Neither has an
                ' expression, so each keeps whatever value was last assigned.
                Me.columnBookValue = New Global.System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New Global.System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New Global.System.Data.DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' Rates, ratios, yields, prices and durations in this table are Double, while the
                ' amount columns are Decimal. Combining them needs a conversion, and Double cannot
                ' hold every Decimal value exactly.
                Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                ' A Double column accepts NaN and the infinities. These are not DBNull, so they
                ' pass the null rule set later for ExchgRate.
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' The DR and CR columns are strings of up to 30 characters, not numbers, even
                ' where the column beside them is a Decimal amount.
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
                Me.columnTIncome = New Global.System.Data.DataColumn("TIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTIncome)
                Me.columnTRealisedGain = New Global.System.Data.DataColumn("TRealisedGain", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGain)
                Me.columnTRealisedGainFX = New Global.System.Data.DataColumn("TRealisedGainFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGainFX)
                Me.columnTUnrealisedGainsStock = New Global.System.Data.DataColumn("TUnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
                Me.columnTUnrealisedGainsExchg = New Global.System.Data.DataColumn("TUnrealisedGainsExchg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
                Me.columnValGains = New Global.System.Data.DataColumn("ValGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                ' CheckValReturn and Ratio are Double, although the ValGains column just before
                ' them is Decimal.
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
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' A Short column holds only -32768 to 32767. A larger value such as 40000 is
                ' rejected when assigned.
                Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                ' qRank is stored as Double, not as an integer type. A value such as 2.5 is kept
                ' as given, not rounded.
                Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New Global.System.Data.DataColumn("Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                ' CloseCycle is an Integer column, unlike the Short columns qIntSector and iDelta.
                ' It therefore accepts values above 32767.
                Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are DateTime columns like the purchase and maturity dates, and
                ' become non-nullable below.
                Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                ' BndCalc_c is a Double column, stored without any expression.
                Me.columnBndCalc_c = New Global.System.Data.DataColumn("BndCalc_c", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New Global.System.Data.DataColumn("ExFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New Global.System.Data.DataColumn("ExPreAcq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New Global.System.Data.DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New Global.System.Data.DataColumn("PreAcqSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New Global.System.Data.DataColumn("TestValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                ' vaHedgeTagKey is a String column limited to 30 characters further down. It is
                ' not part of the primary key, so repeated values across rows are allowed.
                Me.columnvaHedgeTagKey = New Global.System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                ' iMultiEvtFlag and ValFlag are Integer columns. The schema puts no range on them
                ' beyond the Integer type, so any value in that range is accepted.
                Me.columniMultiEvtFlag = New Global.System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New Global.System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New Global.System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                ' iDelta shares the Short range of qIntSector. A value of 40000 is rejected here
                ' too, while 32767 is the largest one accepted.
                Me.columniDelta = New Global.System.Data.DataColumn("iDelta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnValFlag = New Global.System.Data.DataColumn("ValFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValFlag)
                Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDuration)
                Me.columnMaturityProfit = New Global.System.Data.DataColumn("MaturityProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityProfit)
                ' KeyInDate is an ordinary DateTime column with no default value. Each row must be
                ' given a date explicitly before it is added.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqLoanAccCode = New Global.System.Data.DataColumn("qLoanAccCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLoanAccCode)
                ' The interest and expense columns from here to the end are Decimal amounts, added
                ' last so they take the final ordinal positions.
                Me.columnIntEarned = New Global.System.Data.DataColumn("IntEarned", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntEarned)
                Me.columnIntPaid = New Global.System.Data.DataColumn("IntPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntPaid)
                Me.columnIntCapitalise = New Global.System.Data.DataColumn("IntCapitalise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntCapitalise)
                Me.columnPenaltyIntPaid = New Global.System.Data.DataColumn("PenaltyIntPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPenaltyIntPaid)
                ' This is the last Add call. The columns now sit in the order of these calls,
                ' which is the order ItemArray expects when a row is filled from an array.
                Me.columnExpensePaid = New Global.System.Data.DataColumn("ExpensePaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpensePaid)
                ' The flag, date and master ID together form the table's primary key (the last
                ' argument True), so PrimaryKey is set to these three columns in this order. While
                ' the DataSet enforces constraints, adding a row or editing one so that it repeats
                ' an existing triple throws ConstraintException. Rows.Find takes the key values in
                ' this same order. When rows are merged in, they are matched on this key and
                ' update the existing row instead of adding a duplicate. For example, flag 1, a
                ' given date and ID "X" can exist once, while flag 2 with the same date and ID is
                ' a separate row.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' Every column from here on is non-nullable, and none has a default value. A row
                ' from NewRow therefore starts with DBNull everywhere, and every column must be
                ' assigned before Rows.Add, or the add throws NoNullAllowedException. Assigning
                ' DBNull to a column of a row already in the table fails at once.
                Me.columnqMasterFlag.AllowDBNull = false
                ' AllowDBNull rejects only DBNull. For a String column the empty string is still
                ' accepted, and for a Date column any DateTime, including Date.MinValue, counts as
                ' a value.
                Me.columnHistoryDate.AllowDBNull = false
                ' The key's string column is non-nullable, so every row needs some master ID, even
                ' if it is the empty string.
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies only to string columns. A longer value is rejected with
                ' ArgumentException on assignment, not truncated. For example, a 101-character
                ' master ID fails here.
                Me.columnqMasterID.MaxLength = 100
                ' The product type must be present and short. An empty string passes both rules,
                ' while "ABCD" fails the length rule.
                Me.columnqProductType.AllowDBNull = false
                ' Product type allows at most 3 characters, so a 4-character code is rejected.
                Me.columnqProductType.MaxLength = 3
                ' None of the three date columns can be left empty. A row whose maturity is
                ' unknown still needs some DateTime in MaturityDate before it can be added.
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                ' The fund code is required, but only its presence and length are checked, not its
                ' content.
                Me.columnqFundCode.AllowDBNull = false
                ' A 16-character fund code is rejected, while exactly 15 characters is accepted.
                ' MaxLength counts string characters, not bytes.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                ' Stock code and parcel ID share a limit of 50 characters.
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                ' For Decimal amounts, zero is a real value distinct from DBNull. A row with no
                ' cost must store 0, not leave the column empty.
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnDevCostFC.AllowDBNull = false
                ' Status is required and, with the limit below, must be exactly zero or one
                ' character long.
                Me.columnStatus.AllowDBNull = false
                ' Status holds a single character, so any value of length 2 or more fails on
                ' assignment.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                ' ExchgRate must be present, but NaN or zero pass this rule, since only DBNull is
                ' refused.
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                ' Every DR and CR column is required and capped at 30 characters. A 31-character
                ' entry in any of them is rejected on assignment.
                Me.columnDRGainsStock.AllowDBNull = false
                Me.columnDRGainsStock.MaxLength = 30
                Me.columnCRGainsStock.AllowDBNull = false
                Me.columnCRGainsStock.MaxLength = 30
                Me.columnUnrealisedGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.MaxLength = 30
                Me.columnCRGainsExchg.AllowDBNull = false
                Me.columnCRGainsExchg.MaxLength = 30
                Me.columnTIncome.AllowDBNull = false
                Me.columnTRealisedGain.AllowDBNull = false
                Me.columnTRealisedGainFX.AllowDBNull = false
                Me.columnTUnrealisedGainsStock.AllowDBNull = false
                Me.columnTUnrealisedGainsExchg.AllowDBNull = false
                Me.columnValGains.AllowDBNull = false
                ' The Double columns from CheckValReturn to ValueYTM are all required. No
                ' placeholder is supplied for them.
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
                ' Every String column in this table gets a MaxLength, so none of them accepts text
                ' of unlimited length.
                Me.columnqBankAccNo.AllowDBNull = false
                ' A 21-character bank account number fails, while 20 characters is accepted.
                Me.columnqBankAccNo.MaxLength = 20
                ' qIntSector must be present as well as fit in a Short.
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                ' Board is limited to 2 characters.
                Me.columnBoard.MaxLength = 2
                Me.columnCloseCycle.AllowDBNull = false
                ' LCD and NCD are required like the other dates, so every row carries both.
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnBndCalc_c.AllowDBNull = false
                Me.columnExFaceValue.AllowDBNull = false
                Me.columnExPreAcq.AllowDBNull = false
                Me.columnExPreAcqSC.AllowDBNull = false
                Me.columnPreAcqSC.AllowDBNull = false
                Me.columnTestValue.AllowDBNull = false
                Me.columnvaHedgeTagKey.AllowDBNull = false
                ' The hedge tag key must be present and at most 30 characters long, the same limit
                ' as the DR and CR columns.
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                ' iDelta is required, so a row must give it a Short value, even if that value is
                ' 0.
                Me.columniDelta.AllowDBNull = false
                Me.columnValFlag.AllowDBNull = false
                Me.columnDuration.AllowDBNull = false
                Me.columnMaturityProfit.AllowDBNull = false
                ' KeyInDate and KeyInBy must both be filled before Rows.Add.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy allows 20 characters, so a 21-character entry is rejected.
                Me.columnKeyInBy.MaxLength = 20
                Me.columnqLoanAccCode.AllowDBNull = false
                ' The loan account code has the same 15-character limit as the fund code.
                Me.columnqLoanAccCode.MaxLength = 15
                Me.columnIntEarned.AllowDBNull = false
                Me.columnIntPaid.AllowDBNull = false
                Me.columnIntCapitalise.AllowDBNull = false
                Me.columnPenaltyIntPaid.AllowDBNull = false
                ' After this last rule, every column in the table is required, so partial rows
                ' cannot be added.
                Me.columnExpensePaid.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Creates a row with this table's schema and returns it in the Detached state.
            ''' Rows.Add changes it to Added, and AcceptChanges then makes it Unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstExtHstRow() As pvLorvoVexPositionMstExtHstRow
                ' The row returned here is detached. It has this table's schema but is not in Rows
                ' and not checked against the key until Rows.Add. Because every column is
                ' non-nullable, all of them must be filled before that add.
                Return CType(Me.NewRow,pvLorvoVexPositionMstExtHstRow)
            End Function
            
            ''' <summary>
            ''' DataRowBuilder has no public constructor, so typed rows can only be created through
            ''' the table. That makes this override the single place where row instances come into
            ''' being.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates, whether through NewRow or by loading or merging,
                ' is built here as the typed row class. The casts in the event overrides and in
                ' NewpvLorvoVexPositionMstExtHstRow rely on this.
                Return New pvLorvoVexPositionMstExtHstRow(builder)
            End Function
            
            ''' <summary>
            ''' The type named here must be the same class that NewRowFromBuilder constructs. If the
            ''' two differed, an array created for this type could not hold the rows built there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which class its rows are, so arrays of rows it creates are
                ' of the typed row class.
                Return GetType(pvLorvoVexPositionMstExtHstRow)
            End Function
            
            ''' <summary>
            ''' e.Action says what happened to the row, for example Add, Change, Commit after
            ''' AcceptChanges, or Rollback. The typed event passes it through unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before subscribers to the typed event. Swapping the two lines reverses that
                ' order.
                MyBase.OnRowChanged(e)
                ' RaiseEvent does nothing when no handler is attached, so no null check is needed
                ' before raising the typed event. The cast works because of NewRowFromBuilder.
                RaiseEvent pvLorvoVexPositionMstExtHstRowChanged(Me, New pvLorvoVexPositionMstExtHstRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstExtHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' For an Add action the row is not yet in Rows when this runs. For a Change action it
            ''' still shows its proposed values before they are committed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This fires before the change is committed. An exception from a handler of either
                ' event stops the change from being applied.
                MyBase.OnRowChanging(e)
                ' A new event argument object wraps the same row and action for the typed
                ' subscribers.
                RaiseEvent pvLorvoVexPositionMstExtHstRowChanging(Me, New pvLorvoVexPositionMstExtHstRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstExtHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Delete fires this for rows in the table, and so does Rows.Remove, since it deletes
            ''' the row before detaching it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By now the row is marked Deleted, and reading its current values throws
                ' DeletedRowInaccessibleException. Handlers must read DataRowVersion.Original
                ' instead.
                MyBase.OnRowDeleted(e)
                ' The typed event hands over the same deleted row. Subscribers must follow the
                ' same rule about reading DataRowVersion.Original.
                RaiseEvent pvLorvoVexPositionMstExtHstRowDeleted(Me, New pvLorvoVexPositionMstExtHstRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstExtHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked Deleted. An exception thrown here by a handler of
            ''' either event stops the deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This fires while the row still has current values, so it is the last point at
                ' which handlers can read them normally.
                MyBase.OnRowDeleting(e)
                ' Typed subscribers are raised after the untyped RowDeleting handlers, the same
                ' order as in the other three overrides.
                RaiseEvent pvLorvoVexPositionMstExtHstRowDeleting(Me, New pvLorvoVexPositionMstExtHstRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstExtHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removing a row runs through Delete, so the deleting and deleted events above fire
            ''' for it. For a row still in the Added state, Delete also removes it outright, so the
            ''' two calls differ only for rows present before the last AcceptChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstExtHstRow(ByVal row As pvLorvoVexPositionMstExtHstRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted. It then no
                ' longer appears in GetChanges, and no deletion is recorded for it. Calling Delete
                ' on the row keeps it as a pending deletion instead.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
