Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine

    Partial Public Class DsProGenBo
        Inherits DataSet

        Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBidHoldingSelectRow)

            ''' <summary>
            ''' Re-points every column field at a column already present in MyBase.Columns, looked
            ''' up by name. Each name must match exactly the one InitClass gives the column. A name
            ''' with no matching column leaves its field Nothing, and the typed accessors that use
            ''' that field then fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub InitVars()
                ' The lookup uses the name, not the position, so the fields stay correct even if
                ' the columns were added in a different order.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                ' Together with qMasterFlag above, these fields point at the three columns
                ' InitClass passes to the composite key constraint, so code that reads key values
                ' through them uses the same column objects the constraint checks.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                ' The assignments follow the sequence in which InitClass creates the columns, so
                ' when a column is added to one method and forgotten in the other, the gap is easy
                ' to spot by comparing the two lists side by side.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnDevCostFC = MyBase.Columns("DevCostFC")
                ' Each assignment only replaces a field reference. Nothing here creates, removes
                ' or reorders a column, so calling this method leaves the table's schema and its
                ' rows exactly as they were.
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                ' The field is declared as DataColumn whatever the column's data type. The Double
                ' type of ExchgRate was fixed when the column was created, and this assignment
                ' neither checks nor changes it.
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                ' The DR and CR fields are rebound just like the numeric ones. Their 30-character
                ' limit is not set again here because MaxLength belongs to the column object, so
                ' the column keeps the limit it already has.
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                Me.columnTIncome = MyBase.Columns("TIncome")
                Me.columnTRealisedGain = MyBase.Columns("TRealisedGain")
                Me.columnTRealisedGainFX = MyBase.Columns("TRealisedGainFX")
                Me.columnTUnrealisedGainsStock = MyBase.Columns("TUnrealisedGainsStock")
                Me.columnTUnrealisedGainsExchg = MyBase.Columns("TUnrealisedGainsExchg")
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
                ' A lookup returns whatever column carries the name, regardless of its DataType. A
                ' schema in which qIntSector arrived with some other type would therefore bind
                ' here without complaint, and the mismatch would only show up later, when values
                ' are read or written through the field.
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                Me.columnValFlag = MyBase.Columns("ValFlag")
                Me.columnDuration = MyBase.Columns("Duration")
                Me.columnMaturityProfit = MyBase.Columns("MaturityProfit")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                Me.columnAccruedInterestSC = MyBase.Columns("AccruedInterestSC")
                Me.columnAccIntFx = MyBase.Columns("AccIntFx")
                Me.columnDrAccIntFx = MyBase.Columns("DrAccIntFx")
                Me.columnCrAccIntFx = MyBase.Columns("CrAccIntFx")
                Me.columnAmortAccreationSC = MyBase.Columns("AmortAccreationSC")
                Me.columnAmortAccreFX = MyBase.Columns("AmortAccreFX")
                Me.columnDrAmortAccreFX = MyBase.Columns("DrAmortAccreFX")
                Me.columnCrAmortAccreFX = MyBase.Columns("CrAmortAccreFX")
                ' None of these assignments compares DataType, AllowDBNull or MaxLength with what
                ' InitClass sets. A column found under the right name is accepted even if those
                ' settings differ.
                Me.columnECLTest = MyBase.Columns("ECLTest")
                Me.columnValMethod = MyBase.Columns("ValMethod")
                Me.columnWTHTax = MyBase.Columns("WTHTax")
                Me.columnDrWTHTax = MyBase.Columns("DrWTHTax")
                Me.columnCrWTHTax = MyBase.Columns("CrWTHTax")
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnCshMstAccruedValuation = MyBase.Columns("CshMstAccruedValuation")
                Me.columnPreAcqFC = MyBase.Columns("PreAcqFC")
                Me.columnGLPrefix = MyBase.Columns("GLPrefix")
                ' qAgentCode is the last column in both methods. A column appended in InitClass
                ' needs its own assignment after this one, or its field stays Nothing.
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            End Sub

            ''' <summary>
            ''' Builds the schema from scratch: it creates each column, then adds the composite key,
            ''' then sets null rules and text lengths. Every column here must also be rebound in
            ''' InitVars under the same name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Private Sub InitClass()
                ' Columns are added in this order, which fixes their ordinal positions. Anything
                ' that reads or fills rows by index relies on this order, so insert new columns at
                ' the end.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag",
            GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' Each DataColumn gets its name and the type of its values. Passing Nothing as the
                ' expression makes it a stored column rather than a computed one, and
                ' MappingType.Element makes it a child element, not an attribute, when the data is
                ' written as XML. qMasterFlag is an Integer and is the first of the three key
                ' columns.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New DataColumn("HistoryDate",
            GetType(Date), Nothing, System.Data.MappingType.Element)
                ' HistoryDate is a Date and the second key column. Key comparisons use the full
                ' date and time, so two rows whose HistoryDate is 09:00 and 17:00 on the same day
                ' count as different keys even when qMasterFlag and qMasterID match.
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New DataColumn("qMasterID",
            GetType(String), Nothing, System.Data.MappingType.Element)
                ' qMasterID is the third key column and the only text column in the key. The limit
                ' set further down allows up to 100 characters, and whether values that differ
                ' only in letter case count as the same key depends on the table's CaseSensitive
                ' setting.
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate",
            GetType(Date), Nothing, System.Data.MappingType.Element)
                ' No DateTimeMode is set on this or any other Date column in the table, so each
                ' one keeps the DataColumn default. That default decides how the stored values are
                ' treated when the data is serialized.
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate",
            GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate",
            GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New DataColumn("qFundCode",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New DataColumn("ParcelID",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' UnitFaceValue begins a run of Decimal amount columns. A value of another numeric
                ' type assigned to one of them is converted to Decimal when it is stored, so an
                ' Integer 5 reads back as the Decimal 5.
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New DataColumn("DevCostFC",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                Me.columnStatus = New DataColumn("Status",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New DataColumn("BookValue",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New DataColumn("BookValue1Int",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New DataColumn("RefMarketValueFC",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate is Double, while the cost and value columns around it are Decimal.
                ' Arithmetic that mixes the two needs an explicit conversion, and values held as
                ' Double can carry binary rounding, such as 0.1 stored inexactly.
                Me.columnExchgRate = New DataColumn("ExchgRate",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' The DR and CR columns are text of up to 30 characters, not numbers, even where
                ' they sit next to a Decimal column of a similar name.
                Me.columnDRGainsStock = New DataColumn("DRGainsStock",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New DataColumn("CRGainsStock",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New DataColumn("DRGainsExchg",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New DataColumn("CRGainsExchg",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnTIncome = New DataColumn("TIncome",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' Nothing in the schema ties TIncome, TRealisedGain or the other T-prefixed
                ' columns to the columns with similar names. Any relation between their values is
                ' kept only by the code that fills the rows.
                MyBase.Columns.Add(Me.columnTIncome)
                Me.columnTRealisedGain = New DataColumn("TRealisedGain",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGain)
                Me.columnTRealisedGainFX = New DataColumn("TRealisedGainFX",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGainFX)
                Me.columnTUnrealisedGainsStock = New DataColumn("TUnrealisedGainsStock",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
                Me.columnTUnrealisedGainsExchg = New DataColumn("TUnrealisedGainsExchg",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
                Me.columnValGains = New DataColumn("ValGains",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                Me.columnCheckValReturn = New DataColumn("CheckValReturn",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                ' CheckValReturn is Double, although ValGains just before it is Decimal. Comparing
                ' the two involves a conversion between Decimal and Double, and an equality test
                ' can fail when the Double holds a value that binary storage has rounded.
                MyBase.Columns.Add(Me.columnCheckValReturn)
                ' Ratio, prices, yields, rank and duration are stored as Double, not Decimal.
                Me.columnRatio = New DataColumn("Ratio",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New DataColumn("PriceCurr",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' AccruedInterest, AmortAccreation and Diminution are each followed by a DR and a
                ' CR text column. The three are separate stored values with no expression or
                ' constraint joining them, so the schema does not keep them consistent.
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New DataColumn("DRAccruedInt",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New DataColumn("CRAccruedInt",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New DataColumn("AmortAccreation",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New DataColumn("DRAmortAccre",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New DataColumn("CRAmortAccre",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New DataColumn("Diminution",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New DataColumn("DRDiminution",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New DataColumn("CRDiminution",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo",
            GetType(String), Nothing, System.Data.MappingType.Element)
                ' qBankAccNo is text, so its characters are kept as written. Leading zeros, as in
                ' 000123, survive, and no numeric validation takes place.
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' qIntSector is a Short, so values outside -32768 to 32767 cannot be stored.
                Me.columnqIntSector = New DataColumn("qIntSector",
            GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                ' qRank is Double rather than Integer, so a value such as 2.5 is stored as given.
                ' Code that treats qRank as a whole number has to round or truncate it itself.
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New DataColumn("CloseCycle",
            GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' CloseCycle is an Integer column. Assigning it a value with a fraction converts
                ' that value to a whole number, and a value outside the Integer range cannot be
                ' stored.
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are Date columns and, like every other column here, may not be null.
                Me.columnLCD = New DataColumn("LCD",
            GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD",
            GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New DataColumn("BndCalc_c",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                ' BndCalc_c holds a Double, like the price and yield columns earlier, and not a
                ' Decimal like the amounts on either side of it.
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New DataColumn("ExFaceValue",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New DataColumn("ExPreAcq",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New DataColumn("ExPreAcqSC",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New DataColumn("PreAcqSC",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New DataColumn("TestValue",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey",
            GetType(String), Nothing, System.Data.MappingType.Element)
                ' vaHedgeTagKey is a plain text column. Although its name ends in Key, it is not
                ' part of the composite key, so duplicate values across rows are allowed.
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag",
            GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' iMultiEvtFlag, ValFlag, ECLTest and CshMstAccruedValuation are all Integer, not
                ' Boolean, so they accept any whole number, not just 0 and 1.
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                ' iDelta is also a Short, with the same -32768 to 32767 range as qIntSector.
                Me.columniDelta = New DataColumn("iDelta",
            GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnValFlag = New DataColumn("ValFlag",
            GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValFlag)
                Me.columnDuration = New DataColumn("Duration",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDuration)
                Me.columnMaturityProfit = New DataColumn("MaturityProfit",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityProfit)
                Me.columnKeyInDate = New DataColumn("KeyInDate",
            GetType(Date), Nothing, System.Data.MappingType.Element)
                ' KeyInDate is a Date column like HistoryDate, but it is not part of the key. Two
                ' rows may share the same KeyInDate and KeyInBy.
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnAmortYTM = New DataColumn("AmortYTM",
            GetType(Double), Nothing, System.Data.MappingType.Element)
                ' AmortYTM is Double like PurchaseYTM and ValueYTM, while AccruedInterestSC and
                ' the other amounts around it are Decimal.
                MyBase.Columns.Add(Me.columnAmortYTM)
                Me.columnAccruedInterestSC = New DataColumn("AccruedInterestSC",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterestSC)
                Me.columnAccIntFx = New DataColumn("AccIntFx",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' AccIntFx and AmortAccreFX follow the same amount, then DR, then CR layout as
                ' AccruedInterest. Their DR and CR columns are capped at 30 characters further
                ' down.
                MyBase.Columns.Add(Me.columnAccIntFx)
                Me.columnDrAccIntFx = New DataColumn("DrAccIntFx",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAccIntFx)
                Me.columnCrAccIntFx = New DataColumn("CrAccIntFx",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAccIntFx)
                Me.columnAmortAccreationSC = New DataColumn("AmortAccreationSC",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreationSC)
                Me.columnAmortAccreFX = New DataColumn("AmortAccreFX",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreFX)
                Me.columnDrAmortAccreFX = New DataColumn("DrAmortAccreFX",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAmortAccreFX)
                Me.columnCrAmortAccreFX = New DataColumn("CrAmortAccreFX",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAmortAccreFX)
                Me.columnECLTest = New DataColumn("ECLTest",
            GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnECLTest)
                Me.columnValMethod = New DataColumn("ValMethod",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                Me.columnWTHTax = New DataColumn("WTHTax",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTax)
                Me.columnDrWTHTax = New DataColumn("DrWTHTax",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrWTHTax)
                Me.columnCrWTHTax = New DataColumn("CrWTHTax",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrWTHTax)
                Me.columnqInvType = New DataColumn("qInvType",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                Me.columnBCC = New DataColumn("BCC",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnCshMstAccruedValuation = New DataColumn("CshMstAccruedValuation",
            GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
                Me.columnPreAcqFC = New DataColumn("PreAcqFC",
            GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' PreAcqFC is added after BCC and CshMstAccruedValuation, so its ordinal is not
                ' next to those of PreAcqSC, ExPreAcq and ExPreAcqSC, which were added earlier.
                ' Code that walks columns by index will not find the PreAcq columns together.
                MyBase.Columns.Add(Me.columnPreAcqFC)
                Me.columnGLPrefix = New DataColumn("GLPrefix",
            GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLPrefix)
                Me.columnqAgentCode = New DataColumn("qAgentCode",
            GetType(String), Nothing, System.Data.MappingType.Element)
                ' qAgentCode is the last column added and so has the highest ordinal. A column
                ' appended after it takes the next position and leaves every existing ordinal
                ' unchanged.
                MyBase.Columns.Add(Me.columnqAgentCode)
                ' Composite key on qMasterFlag, HistoryDate and qMasterID. The final True makes it
                ' the table's primary key, which also marks these three columns unique as a set
                ' and non-nullable. Adding a second row with the same three values throws a
                ' ConstraintException, and rows can be found through Rows.Find with these three
                ' values in this order.
                Me.Constraints.Add(New UniqueConstraint("Constraint1",
                        New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID},
                        True))
                ' Every column in the table is set to disallow DBNull. No DefaultValue is set on
                ' any column, so a new row starts with DBNull in each column, and adding it to
                ' Rows before every column has a value throws a NoNullAllowedException.
                Me.columnqMasterFlag.AllowDBNull = False
                ' Setting this again for a key column has no further effect, because the primary
                ' key already forbids nulls there. It stays true even if the key is later changed.
                Me.columnHistoryDate.AllowDBNull = False
                ' AllowDBNull rejects only DBNull. An empty string counts as a value, so a row
                ' whose qMasterID is empty passes this check and takes part in the key like any
                ' other ID.
                Me.columnqMasterID.AllowDBNull = False
                ' MaxLength applies only to String columns. Assigning a longer string throws an
                ' ArgumentException rather than truncating it, so callers must trim input to these
                ' limits themselves.
                Me.columnqMasterID.MaxLength = 100
                ' Together with the limit of 3 set next, this means a qProductType of "ABC" is
                ' accepted and "ABCD" is refused when assigned. DBNull is refused once the row is
                ' added.
                Me.columnqProductType.AllowDBNull = False
                ' qProductType holds at most 3 characters.
                Me.columnqProductType.MaxLength = 3
                ' A Date column has no empty date of its own. With DBNull disallowed, a row that
                ' lacks a real PurchaseDate must still carry some Date, for example Date.MinValue,
                ' before it can be added.
                Me.columnPurchaseDate.AllowDBNull = False
                Me.columnMarketValueDate.AllowDBNull = False
                Me.columnMaturityDate.AllowDBNull = False
                Me.columnqFundCode.AllowDBNull = False
                ' qFundCode holds at most 15 characters, and qStockCode and ParcelID at most 50
                ' each.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = False
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = False
                ' ParcelID shares the 50-character limit with qStockCode, so a 50-character value
                ' fits and a 51-character value is refused on assignment.
                Me.columnParcelID.MaxLength = 50
                ' No range or sign rule is set on any numeric column, so negative amounts and zero
                ' pass the schema. Only DBNull is refused.
                Me.columnUnitFaceValue.AllowDBNull = False
                Me.columnCostSC.AllowDBNull = False
                Me.columnCostFC.AllowDBNull = False
                Me.columnDevCostFC.AllowDBNull = False
                Me.columnStatus.AllowDBNull = False
                ' Status is limited to a single character.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = False
                Me.columnBookValue1Int.AllowDBNull = False
                Me.columnMarketValueSC.AllowDBNull = False
                Me.columnMarketValueFC.AllowDBNull = False
                Me.columnRefMarketValueFC.AllowDBNull = False
                Me.columnLastMarketValue.AllowDBNull = False
                ' Disallowing DBNull does not rule out 0 or NaN in this Double column. Code that
                ' divides by ExchgRate still has to handle those values itself.
                Me.columnExchgRate.AllowDBNull = False
                Me.columnUnrealisedGainsStock.AllowDBNull = False
                Me.columnDRGainsStock.AllowDBNull = False
                ' All DR and CR text columns share the same 30-character limit.
                Me.columnDRGainsStock.MaxLength = 30
                Me.columnCRGainsStock.AllowDBNull = False
                ' With both rules set, a DR or CR value must be a string of at most 30 characters.
                ' A 31-character string is refused when assigned, and DBNull is refused when the
                ' row is added.
                Me.columnCRGainsStock.MaxLength = 30
                Me.columnUnrealisedGainsExchg.AllowDBNull = False
                Me.columnDRGainsExchg.AllowDBNull = False
                Me.columnDRGainsExchg.MaxLength = 30
                Me.columnCRGainsExchg.AllowDBNull = False
                Me.columnCRGainsExchg.MaxLength = 30
                Me.columnTIncome.AllowDBNull = False
                Me.columnTRealisedGain.AllowDBNull = False
                Me.columnTRealisedGainFX.AllowDBNull = False
                Me.columnTUnrealisedGainsStock.AllowDBNull = False
                Me.columnTUnrealisedGainsExchg.AllowDBNull = False
                Me.columnValGains.AllowDBNull = False
                Me.columnCheckValReturn.AllowDBNull = False
                Me.columnRatio.AllowDBNull = False
                Me.columnPriceCurr.AllowDBNull = False
                ' The yield columns, like the other Double columns, accept any Double value,
                ' including negatives and infinities. The schema imposes nothing beyond the null
                ' rule.
                Me.columnPurchaseYTM.AllowDBNull = False
                Me.columnValueYTM.AllowDBNull = False
                Me.columnAccruedInterest.AllowDBNull = False
                Me.columnDRAccruedInt.AllowDBNull = False
                Me.columnDRAccruedInt.MaxLength = 30
                Me.columnCRAccruedInt.AllowDBNull = False
                Me.columnCRAccruedInt.MaxLength = 30
                Me.columnAmortAccreation.AllowDBNull = False
                Me.columnDRAmortAccre.AllowDBNull = False
                Me.columnDRAmortAccre.MaxLength = 30
                Me.columnCRAmortAccre.AllowDBNull = False
                Me.columnCRAmortAccre.MaxLength = 30
                Me.columnDiminution.AllowDBNull = False
                Me.columnDRDiminution.AllowDBNull = False
                Me.columnDRDiminution.MaxLength = 30
                Me.columnCRDiminution.AllowDBNull = False
                Me.columnCRDiminution.MaxLength = 30
                ' With the 20-character limit set next, a 20-character account number fits and a
                ' 21-character one is refused. Leading and trailing spaces count toward the
                ' length.
                Me.columnqBankAccNo.AllowDBNull = False
                ' qBankAccNo holds at most 20 characters.
                Me.columnqBankAccNo.MaxLength = 20
                ' With DBNull refused, a row must carry some Short value in qIntSector even when
                ' no sector applies.
                Me.columnqIntSector.AllowDBNull = False
                Me.columnqRank.AllowDBNull = False
                ' With the 2-character limit set next, "A" and "AB" are accepted for Board and
                ' "ABC" is refused on assignment.
                Me.columnBoard.AllowDBNull = False
                ' Board holds at most 2 characters.
                Me.columnBoard.MaxLength = 2
                Me.columnCloseCycle.AllowDBNull = False
                Me.columnLCD.AllowDBNull = False
                Me.columnNCD.AllowDBNull = False
                Me.columnBndCalc_c.AllowDBNull = False
                Me.columnExFaceValue.AllowDBNull = False
                Me.columnExPreAcq.AllowDBNull = False
                Me.columnExPreAcqSC.AllowDBNull = False
                Me.columnPreAcqSC.AllowDBNull = False
                Me.columnTestValue.AllowDBNull = False
                ' The 30-character cap on vaHedgeTagKey matches the DR and CR columns, so a value
                ' copied from one of those into this column cannot exceed this column's limit.
                Me.columnvaHedgeTagKey.AllowDBNull = False
                ' vaHedgeTagKey holds at most 30 characters.
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = False
                Me.columnfPriceMultiple.AllowDBNull = False
                Me.columnfRefPrice.AllowDBNull = False
                ' iDelta, like qIntSector, is a non-nullable Short, so a row must hold a value
                ' between -32768 and 32767 before it can be added.
                Me.columniDelta.AllowDBNull = False
                Me.columnValFlag.AllowDBNull = False
                Me.columnDuration.AllowDBNull = False
                Me.columnMaturityProfit.AllowDBNull = False
                Me.columnKeyInDate.AllowDBNull = False
                ' KeyInBy is capped at 20 characters, the same as qBankAccNo, so a longer value is
                ' refused when assigned rather than cut down.
                Me.columnKeyInBy.AllowDBNull = False
                ' KeyInBy holds at most 20 characters.
                Me.columnKeyInBy.MaxLength = 20
                Me.columnAmortYTM.AllowDBNull = False
                Me.columnAccruedInterestSC.AllowDBNull = False
                Me.columnAccIntFx.AllowDBNull = False
                Me.columnDrAccIntFx.AllowDBNull = False
                Me.columnDrAccIntFx.MaxLength = 30
                Me.columnCrAccIntFx.AllowDBNull = False
                Me.columnCrAccIntFx.MaxLength = 30
                Me.columnAmortAccreationSC.AllowDBNull = False
                Me.columnAmortAccreFX.AllowDBNull = False
                Me.columnDrAmortAccreFX.AllowDBNull = False
                Me.columnDrAmortAccreFX.MaxLength = 30
                Me.columnCrAmortAccreFX.AllowDBNull = False
                Me.columnCrAmortAccreFX.MaxLength = 30
                Me.columnECLTest.AllowDBNull = False
                ' ValMethod is limited to 3 characters, so "ABC" fits and "ABCD" is refused. The
                ' schema does not restrict which 3-character values are allowed.
                Me.columnValMethod.AllowDBNull = False
                ' ValMethod holds at most 3 characters, the same width as qProductType.
                Me.columnValMethod.MaxLength = 3
                Me.columnWTHTax.AllowDBNull = False
                Me.columnDrWTHTax.AllowDBNull = False
                Me.columnDrWTHTax.MaxLength = 30
                Me.columnCrWTHTax.AllowDBNull = False
                Me.columnCrWTHTax.MaxLength = 30
                ' qInvType is limited to 10 characters. As with the other text columns, the limit
                ' is counted in characters, not bytes.
                Me.columnqInvType.AllowDBNull = False
                ' qInvType holds at most 10 characters.
                Me.columnqInvType.MaxLength = 10
                Me.columnBCC.AllowDBNull = False
                ' 2147483647 is Int32.MaxValue, so BCC has no practical length limit, unlike the
                ' other text columns.
                Me.columnBCC.MaxLength = 2147483647
                Me.columnCshMstAccruedValuation.AllowDBNull = False
                Me.columnPreAcqFC.AllowDBNull = False
                ' GLPrefix is capped at 25 characters. Building a longer string by appending to a
                ' GLPrefix value and writing the result back here would fail on assignment.
                Me.columnGLPrefix.AllowDBNull = False
                ' GLPrefix holds at most 25 characters, and qAgentCode at most 15.
                Me.columnGLPrefix.MaxLength = 25
                ' qAgentCode shares its 15-character limit with qFundCode. It is the last column
                ' to receive rules, and with it every column in the table disallows DBNull.
                Me.columnqAgentCode.AllowDBNull = False
                Me.columnqAgentCode.MaxLength = 15
            End Sub

            ''' <summary>
            ''' Returns a new typed row that has the table's schema but is not yet in the table. It
            ''' must be filled in completely and then passed to Rows.Add, which is when the null
            ''' rules and the key constraint are checked.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Function NewpvLorvoVexPositionMstHstGetBidHoldingSelectRow() As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
                ' The cast succeeds because NewRowFromBuilder below always builds this row type.
                Return CType(Me.NewRow, pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            End Function

            ''' <summary>
            ''' Called by the base table whenever it needs a row, so every row in this table is the
            ''' typed row class. If this were changed, the cast in the method above would fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function NewRowFromBuilder(builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' A new row object is created on each call and never reused, so two calls return
                ' two distinct rows even when neither is ever added to the table.
                Return New pvLorvoVexPositionMstHstGetBidHoldingSelectRow(builder)
            End Function

            ''' <summary>
            ''' Tells the base table which row class it holds. This must match the type that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function GetRowType() As System.Type
                ' GetType here is the Visual Basic operator applied to a type name and resolved at
                ' compile time. It is not the GetType method of an object, so it names the row
                ' class itself rather than the runtime type of some existing row.
                Return GetType(pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            End Function
        End Class
    End Class
End Namespace
