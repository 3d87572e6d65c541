' Builds the schema of LorvoVexPositionMstHstDataTable, a strongly typed table nested in the
' DsProGenBo DataSet, and connects it to row creation, row events and XML schema export. InitClass
' creates the column objects and adds them to Columns in a fixed order. It then makes qMasterFlag,
' HistoryDate and qMasterID the primary key, forbids nulls in every column and caps the length of
' every String column. Because rows are built through NewRowFromBuilder,
' NewLorvoVexPositionMstHstRow and the four OnRow overrides can cast rows to
' LorvoVexPositionMstHstRow directly. GetTypedTableSchema keeps no state of its own: it returns an
' XML complex type for the table and registers the DataSet schema in the caller's schema set
' unless a matching schema is already there.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet

    Partial Public Class LorvoVexPositionMstHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionMstHstRow)

        ''' <summary>
        ''' Creates every column field, adds it to the table, and then sets the key, nullability and
        ''' length rules. Columns must be in Columns before the UniqueConstraint refers to them, so
        ''' the additions come first. Any code that reads a column field, such as the event
        ''' overrides through row casts, relies on this having run once for the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' Columns get their ordinal from the order in which they are added, so qMasterFlag is
            ' 0, HistoryDate is 1 and qMasterID is 2. ItemArray and XML element order follow the
            ' same sequence, so moving or inserting an Add call shifts every later ordinal.
            ' MappingType.Element makes each column serialise as a child element rather than an
            ' attribute.
            Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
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
            Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            ' The money-like columns from here on are Decimal, while ExchgRate, the YTM columns,
            ' Ratio and several others are Double. Arithmetic that mixes the two relies on the
            ' implicit conversions that Option Strict Off allows in this file.
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnDevCostFC = New Global.System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevCostFC)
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
            Me.columnRefMarketValueFC = New Global.System.Data.DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefMarketValueFC)
            Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            ' ExchgRate is stored as Double, not Decimal, so it carries binary floating-point
            ' rounding. For example, 0.1 is not held exactly, and a product with a Decimal amount
            ' is converted before it is stored back.
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
            ' Each Decimal amount such as UnrealisedGainsStock is followed by a DR and a CR String
            ' column. Further down, every one of these pairs is given a 30-character limit and
            ' made non-nullable.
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
            Me.columnCheckValReturn = New Global.System.Data.DataColumn("CheckValReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckValReturn)
            Me.columnRatio = New Global.System.Data.DataColumn("Ratio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio)
            Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnAmortYTM = New Global.System.Data.DataColumn("AmortYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortYTM)
            Me.columnValueYTM = New Global.System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueYTM)
            Me.columnAccruedInterestSC = New Global.System.Data.DataColumn("AccruedInterestSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterestSC)
            Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnDRAccruedInt = New Global.System.Data.DataColumn("DRAccruedInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRAccruedInt)
            Me.columnCRAccruedInt = New Global.System.Data.DataColumn("CRAccruedInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRAccruedInt)
            Me.columnAccIntFx = New Global.System.Data.DataColumn("AccIntFx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccIntFx)
            Me.columnDrAccIntFx = New Global.System.Data.DataColumn("DrAccIntFx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrAccIntFx)
            Me.columnCrAccIntFx = New Global.System.Data.DataColumn("CrAccIntFx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrAccIntFx)
            Me.columnAmortAccreationSC = New Global.System.Data.DataColumn("AmortAccreationSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortAccreationSC)
            Me.columnAmortAccreation = New Global.System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortAccreation)
            Me.columnDRAmortAccre = New Global.System.Data.DataColumn("DRAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRAmortAccre)
            Me.columnCRAmortAccre = New Global.System.Data.DataColumn("CRAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRAmortAccre)
            Me.columnAmortAccreFX = New Global.System.Data.DataColumn("AmortAccreFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortAccreFX)
            Me.columnDrAmortAccreFX = New Global.System.Data.DataColumn("DrAmortAccreFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrAmortAccreFX)
            Me.columnCrAmortAccreFX = New Global.System.Data.DataColumn("CrAmortAccreFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrAmortAccreFX)
            Me.columnDiminution = New Global.System.Data.DataColumn("Diminution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiminution)
            Me.columnDRDiminution = New Global.System.Data.DataColumn("DRDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRDiminution)
            Me.columnCRDiminution = New Global.System.Data.DataColumn("CRDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRDiminution)
            Me.columnECLTest = New Global.System.Data.DataColumn("ECLTest", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECLTest)
            Me.columnValMethod = New Global.System.Data.DataColumn("ValMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValMethod)
            Me.columnWTHTax = New Global.System.Data.DataColumn("WTHTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTHTax)
            Me.columnDrWTHTax = New Global.System.Data.DataColumn("DrWTHTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrWTHTax)
            Me.columnCrWTHTax = New Global.System.Data.DataColumn("CrWTHTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrWTHTax)
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            ' qIntSector and, further down, iDelta are Short columns, so only values from -32768
            ' to 32767 fit. A larger number assigned through the row fails conversion instead of
            ' being truncated.
            Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRank)
            Me.columnBoard = New Global.System.Data.DataColumn("Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoard)
            Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
            ' LCD and NCD are plain Date columns with no relation enforced between them or with
            ' PurchaseDate and MaturityDate. Ordering of these dates is left to the code that
            ' fills them.
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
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
            Me.columnvaHedgeTagKey = New Global.System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaHedgeTagKey)
            Me.columniMultiEvtFlag = New Global.System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniMultiEvtFlag)
            Me.columnfPriceMultiple = New Global.System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfPriceMultiple)
            Me.columnfRefPrice = New Global.System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfRefPrice)
            Me.columniDelta = New Global.System.Data.DataColumn("iDelta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniDelta)
            Me.columnValFlag = New Global.System.Data.DataColumn("ValFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValFlag)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnMaturityProfit = New Global.System.Data.DataColumn("MaturityProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityProfit)
            Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            Me.columnCshMstAccruedValuation = New Global.System.Data.DataColumn("CshMstAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
            Me.columnPreAcqFC = New Global.System.Data.DataColumn("PreAcqFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreAcqFC)
            Me.columnGLPrefix = New Global.System.Data.DataColumn("GLPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLPrefix)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            ' KeyInDate and KeyInBy are the last columns added, so they take the highest ordinals.
            ' A column added after them would not disturb any earlier ordinal.
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True argument makes this three-column constraint the table's primary key.
            ' Adding a second row with the same qMasterFlag, HistoryDate and qMasterID triple, for
            ' example (1, the same date, "A1") twice, raises a ConstraintException. The same
            ' triple drives Rows.Find lookups.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, True))
            ' With AllowDBNull set to False, a row whose value in this column is DBNull is
            ' rejected while constraints are enforced. NewRow supplies no defaults here, so
            ' callers must set every column before adding a row, not just the key columns.
            Me.columnqMasterFlag.AllowDBNull = False
            Me.columnHistoryDate.AllowDBNull = False
            Me.columnqMasterID.AllowDBNull = False
            ' MaxLength limits string values to 100 characters. Assigning a longer string to the
            ' column raises an ArgumentException rather than silently truncating it.
            Me.columnqMasterID.MaxLength = 100
            Me.columnqProductType.AllowDBNull = False
            ' qProductType accepts at most 3 characters: a value of "ABC" fits, while "ABCD" is
            ' rejected when it is assigned.
            Me.columnqProductType.MaxLength = 3
            Me.columnPurchaseDate.AllowDBNull = False
            Me.columnMarketValueDate.AllowDBNull = False
            Me.columnMaturityDate.AllowDBNull = False
            Me.columnqFundCode.AllowDBNull = False
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = False
            Me.columnqStockCode.MaxLength = 50
            Me.columnParcelID.AllowDBNull = False
            Me.columnParcelID.MaxLength = 50
            Me.columnUnitFaceValue.AllowDBNull = False
            Me.columnCostSC.AllowDBNull = False
            Me.columnCostFC.AllowDBNull = False
            Me.columnDevCostFC.AllowDBNull = False
            Me.columnStatus.AllowDBNull = False
            ' Status holds a single character. A value such as "AB" is rejected, so callers must
            ' pass one-character codes.
            Me.columnStatus.MaxLength = 1
            Me.columnBookValue.AllowDBNull = False
            Me.columnBookValue1Int.AllowDBNull = False
            Me.columnMarketValueSC.AllowDBNull = False
            Me.columnMarketValueFC.AllowDBNull = False
            Me.columnRefMarketValueFC.AllowDBNull = False
            Me.columnLastMarketValue.AllowDBNull = False
            Me.columnExchgRate.AllowDBNull = False
            Me.columnUnrealisedGainsStock.AllowDBNull = False
            Me.columnDRGainsStock.AllowDBNull = False
            Me.columnDRGainsStock.MaxLength = 30
            Me.columnCRGainsStock.AllowDBNull = False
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
            Me.columnPurchaseYTM.AllowDBNull = False
            Me.columnAmortYTM.AllowDBNull = False
            Me.columnValueYTM.AllowDBNull = False
            Me.columnAccruedInterestSC.AllowDBNull = False
            Me.columnAccruedInterest.AllowDBNull = False
            Me.columnDRAccruedInt.AllowDBNull = False
            Me.columnDRAccruedInt.MaxLength = 30
            Me.columnCRAccruedInt.AllowDBNull = False
            Me.columnCRAccruedInt.MaxLength = 30
            Me.columnAccIntFx.AllowDBNull = False
            Me.columnDrAccIntFx.AllowDBNull = False
            Me.columnDrAccIntFx.MaxLength = 30
            Me.columnCrAccIntFx.AllowDBNull = False
            Me.columnCrAccIntFx.MaxLength = 30
            Me.columnAmortAccreationSC.AllowDBNull = False
            Me.columnAmortAccreation.AllowDBNull = False
            Me.columnDRAmortAccre.AllowDBNull = False
            Me.columnDRAmortAccre.MaxLength = 30
            Me.columnCRAmortAccre.AllowDBNull = False
            Me.columnCRAmortAccre.MaxLength = 30
            Me.columnAmortAccreFX.AllowDBNull = False
            Me.columnDrAmortAccreFX.AllowDBNull = False
            Me.columnDrAmortAccreFX.MaxLength = 30
            Me.columnCrAmortAccreFX.AllowDBNull = False
            Me.columnCrAmortAccreFX.MaxLength = 30
            Me.columnDiminution.AllowDBNull = False
            Me.columnDRDiminution.AllowDBNull = False
            Me.columnDRDiminution.MaxLength = 30
            Me.columnCRDiminution.AllowDBNull = False
            Me.columnCRDiminution.MaxLength = 30
            Me.columnECLTest.AllowDBNull = False
            Me.columnValMethod.AllowDBNull = False
            Me.columnValMethod.MaxLength = 3
            Me.columnWTHTax.AllowDBNull = False
            Me.columnDrWTHTax.AllowDBNull = False
            Me.columnDrWTHTax.MaxLength = 30
            Me.columnCrWTHTax.AllowDBNull = False
            Me.columnCrWTHTax.MaxLength = 30
            Me.columnqBankAccNo.AllowDBNull = False
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnqIntSector.AllowDBNull = False
            Me.columnqRank.AllowDBNull = False
            Me.columnBoard.AllowDBNull = False
            ' Board is limited to 2 characters, and ValMethod above is limited to 3 characters.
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
            Me.columnvaHedgeTagKey.AllowDBNull = False
            Me.columnvaHedgeTagKey.MaxLength = 30
            Me.columniMultiEvtFlag.AllowDBNull = False
            Me.columnfPriceMultiple.AllowDBNull = False
            Me.columnfRefPrice.AllowDBNull = False
            Me.columniDelta.AllowDBNull = False
            Me.columnValFlag.AllowDBNull = False
            Me.columnDuration.AllowDBNull = False
            Me.columnMaturityProfit.AllowDBNull = False
            Me.columnqInvType.AllowDBNull = False
            Me.columnqInvType.MaxLength = 10
            Me.columnBCC.AllowDBNull = False
            ' 2147483647 is Integer.MaxValue, so BCC has in effect no length limit. Unlike the
            ' other String columns here, long values are never rejected for length.
            Me.columnBCC.MaxLength = 2147483647
            Me.columnCshMstAccruedValuation.AllowDBNull = False
            Me.columnPreAcqFC.AllowDBNull = False
            Me.columnGLPrefix.AllowDBNull = False
            Me.columnGLPrefix.MaxLength = 25
            Me.columnqAgentCode.AllowDBNull = False
            Me.columnqAgentCode.MaxLength = 15
            Me.columnKeyInDate.AllowDBNull = False
            Me.columnKeyInBy.AllowDBNull = False
            ' Once InitClass ends, every column in the table is non-nullable. A row must therefore
            ' carry a value for all of them, including KeyInDate and KeyInBy, before it can join
            ' the table.
            Me.columnKeyInBy.MaxLength = 20
        End Sub

        ''' <summary>
        ''' Returns a detached row that has this table's schema but is not yet in Rows. It only
        ''' enters the table, and is checked against the key and null rules, when it is passed to
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
         Public Function NewLorvoVexPositionMstHstRow() As LorvoVexPositionMstHstRow
            ' NewRow builds the row through NewRowFromBuilder below, so this cast to
            ' LorvoVexPositionMstHstRow always succeeds.
            Return CType(Me.NewRow, LorvoVexPositionMstHstRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The table calls this for each row it creates, including rows filled from a data
            ' source or read from XML. As a result, every row in Rows is a LorvoVexPositionMstHstRow.
            Return New LorvoVexPositionMstHstRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base DataTable so that its type information matches the
        ''' objects NewRowFromBuilder produces. The two must name the same class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LorvoVexPositionMstHstRow)
        End Function

        ''' <summary>
        ''' Runs the base DataTable logic first, so the untyped RowChanged handlers fire before the
        ''' typed LorvoVexPositionMstHstRowChanged handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checking the event's backing delegate avoids creating an event-args object when no
            ' typed handler is attached.
            If (Not (Me.LorvoVexPositionMstHstRowChangedEvent) Is Nothing) Then
                ' The cast cannot fail, because every row in this table is a
                ' LorvoVexPositionMstHstRow. e.Action passes the original Add, Change, Commit or
                ' other action through unchanged.
                RaiseEvent LorvoVexPositionMstHstRowChanged(Me, New LorvoVexPositionMstHstRowChangeEvent(CType(e.Row, LorvoVexPositionMstHstRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before a change is applied. Base handlers see it first, and a handler that throws
        ''' here stops the change before the typed event is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexPositionMstHstRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionMstHstRowChanging(Me, New LorvoVexPositionMstHstRowChangeEvent(CType(e.Row, LorvoVexPositionMstHstRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' When this runs, the row is already in the Deleted state, so handlers of the typed
        ''' deleted event must read values through DataRowVersion.Original. Reading current values
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexPositionMstHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionMstHstRowDeleted(Me, New LorvoVexPositionMstHstRowChangeEvent(CType(e.Row, LorvoVexPositionMstHstRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before a deletion, while the row's current values can still be read. The base
        ''' OnRowDeleting runs before the typed event, just as in the other three overrides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexPositionMstHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionMstHstRowDeleting(Me, New LorvoVexPositionMstHstRowChangeEvent(CType(e.Row, LorvoVexPositionMstHstRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection completely, which behaves like Delete
        ''' followed by AcceptChanges. The row therefore leaves no pending deletion behind. To have
        ''' the deletion appear among the table's changes, call Delete on the row instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveLorvoVexPositionMstHstRow(ByVal row As LorvoVexPositionMstHstRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML complex type for this table. As a side effect, it makes sure the owning
        ''' DataSet's schema is present in the schema set xs, adding it at most once per matching
        ''' namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh DsProGenBo is created only to read its Namespace and serialisable schema. It
            ' is not otherwise used or returned.
            Dim ds As DsProGenBo = New DsProGenBo
            ' The first wildcard accepts zero or more elements of any kind from the XML Schema
            ' namespace, processed laxly. This is where an inline schema can appear ahead of the
            ' data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace,
            ' because MaxOccurs keeps its default of 1. The sequence therefore reads as an
            ' optional schema followed by one diffgram of row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The namespace and tableTypeName attributes carry fixed values: the DataSet's
            ' namespace and the table class name. This lets a reader of the schema identify which
            ' typed table the content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexPositionMstHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable yields the DataSet's full schema. Its TargetNamespace decides
            ' which existing schemas in xs are candidates for a duplicate check.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs has no schema in this target namespace, the comparison is skipped and the
            ' schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Two memory streams hold serialised schemas: s1 holds the DataSet schema once,
                ' and s2 is reused for each candidate schema already in xs.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written to s1 only once, before the loop, because it is the
                    ' fixed side of every comparison.
                    dsSchema.Write(s1)
                    ' The loop visits only schemas that share dsSchema's target namespace, so
                    ' schemas in other namespaces never prevent dsSchema from being added.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears the previous candidate's bytes, so a shorter schema
                        ' written next cannot leave stale trailing bytes in s2.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The lengths are compared first, as a cheap filter. For example, a
                        ' 4,800-byte s1 against a 4,799-byte s2 is skipped without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            ' Writing left both streams positioned at their ends, so they are
                            ' rewound before being read byte by byte.
                            s1.Position = 0
                            s2.Position = 0

                            ' The streams are read in step, one byte at a time, and the loop stops
                            ' when s1 reaches its end or a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))

                            Loop
                            ' Reaching the end of s1 is taken as a match: the set already holds
                            ' this schema, so the type is returned without adding dsSchema a
                            ' second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every path out of the Try,
                    ' including the early Return above and any exception thrown while writing a
                    ' schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' This is reached when no candidate was taken as a match, or when xs had no schema in
            ' this namespace. dsSchema is then added to the caller's set before the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

End Class
End Namespace
