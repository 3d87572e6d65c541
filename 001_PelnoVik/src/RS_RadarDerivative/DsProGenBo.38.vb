Option Strict Off
Option Explicit On

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexPositionMstHstDataTable
            Inherits TypedTableBase(Of LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' Re-points the column fields at columns that already exist in the collection, instead
            ''' of creating them. The lookup is by name and returns Nothing when no column matches,
            ''' which leaves the field Nothing and fails later at first use. Every name here must
            ''' therefore match the name given in InitClass exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is found by name, so the order of these lines does not matter; only
                ' the Columns.Add order in InitClass fixes ordinals. The first three lines bind
                ' qMasterFlag, HistoryDate and qMasterID, which are the columns of Constraint1.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                ' The field holds a reference to the column object itself. A later Columns.Remove
                ' of qProductType would leave this field pointing at a column no longer in the
                ' table until InitVars runs again.
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                ' No lookup throws, so InitVars runs to its end even when several names are
                ' missing, and nothing reports which fields were left Nothing.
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
                ' The lookup matches only the name, never the DataType. A column named ExchgRate
                ' of some type other than Double is bound to this field just the same.
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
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
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnAccruedInterestSC = MyBase.Columns("AccruedInterestSC")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
                Me.columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
                Me.columnAccIntFx = MyBase.Columns("AccIntFx")
                Me.columnDrAccIntFx = MyBase.Columns("DrAccIntFx")
                Me.columnCrAccIntFx = MyBase.Columns("CrAccIntFx")
                Me.columnAmortAccreationSC = MyBase.Columns("AmortAccreationSC")
                Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
                Me.columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
                Me.columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
                Me.columnAmortAccreFX = MyBase.Columns("AmortAccreFX")
                Me.columnDrAmortAccreFX = MyBase.Columns("DrAmortAccreFX")
                Me.columnCrAmortAccreFX = MyBase.Columns("CrAmortAccreFX")
                Me.columnDiminution = MyBase.Columns("Diminution")
                Me.columnDRDiminution = MyBase.Columns("DRDiminution")
                Me.columnCRDiminution = MyBase.Columns("CRDiminution")
                Me.columnECLTest = MyBase.Columns("ECLTest")
                Me.columnValMethod = MyBase.Columns("ValMethod")
                Me.columnWTHTax = MyBase.Columns("WTHTax")
                Me.columnDrWTHTax = MyBase.Columns("DrWTHTax")
                Me.columnCrWTHTax = MyBase.Columns("CrWTHTax")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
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
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnCshMstAccruedValuation = MyBase.Columns("CshMstAccruedValuation")
                Me.columnPreAcqFC = MyBase.Columns("PreAcqFC")
                Me.columnGLPrefix = MyBase.Columns("GLPrefix")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnSubProductType = MyBase.Columns("SubProductType")
                ' After this last line, each field refers either to a column already in this table
                ' or to Nothing. No column is created, so types, lengths and nullability stay
                ' exactly as the collection already holds them.
                Me.columnCouponRate = MyBase.Columns("CouponRate")
            End Sub
            
            ''' <summary>
            ''' Builds the schema for a new table. It creates each column with its type and adds the
            ''' key, then sets nullability and lengths. The unique constraint can only be added
            ''' after its three columns are in Columns. Any column renamed or added here must also
            ''' be changed in InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls sets each column's ordinal. Reading by index,
                ' or loading rows from value arrays (Rows.Add or LoadDataRow with an object
                ' array), depends on this sequence, so inserting a column in the middle shifts
                ' every later position.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, MappingType.Element)
                ' Columns.Add sets the column's Table to this table and its Ordinal to its place
                ' in the collection, here 0. Adding another column whose name is already present,
                ' compared without regard to case, throws DuplicateNameException.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' The Date columns keep the default DateTimeMode, UnspecifiedLocal. When the
                ' dataset is serialized and read back in another time zone, these values can shift
                ' by the difference in offsets.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, MappingType.Element)
                ' HistoryDate gets ordinal 1 and is the second column of the key, so its full
                ' value, time of day included, decides uniqueness. The same flag and qMasterID on
                ' one day at 00:00 and at 12:00 are two different keys.
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' Each column is built with a Nothing expression, so it stores assigned values
                ' instead of computing them. MappingType.Element makes WriteXml write it as a
                ' child element of the row, not as an attribute.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' PurchaseDate, MarketValueDate and MaturityDate are independent Date columns. The
                ' schema sets no order between them, so a row whose MaturityDate is earlier than
                ' its PurchaseDate is accepted.
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' qFundCode, qStockCode and ParcelID are String, so values are compared as text. A
                ' leading space makes "01" and " 01" two different values.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' The amount columns are Decimal, which stores base-10 digits exactly. For
                ' example, 0.1D + 0.2D gives exactly 0.3, whereas the same sum in Double does not.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                ' Decimal arithmetic on these columns throws OverflowException once a result
                ' passes about 7.9E+28. It does not wrap around or become infinity as Double
                ' would.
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
                ' ExchgRate and the other rate, price, yield and ratio columns are Double, while
                ' the amounts are Decimal. In Visual Basic, a Decimal multiplied by a Double gives
                ' a Double, so a result carries binary rounding until it is converted back to
                ' Decimal. For example, 0.1D * 3.0 gives about 0.30000000000000004, not 0.3.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                ' The schema places no sign or range limit on any Decimal column, so negative
                ' values are stored as given.
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' The DR and CR columns are String, not numbers. Sorting or comparing them follows
                ' text order, so "10" comes before "9".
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
                Me.columnTIncome = New DataColumn("TIncome", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTIncome)
                Me.columnTRealisedGain = New DataColumn("TRealisedGain", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGain)
                Me.columnTRealisedGainFX = New DataColumn("TRealisedGainFX", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGainFX)
                Me.columnTUnrealisedGainsStock = New DataColumn("TUnrealisedGainsStock", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
                Me.columnTUnrealisedGainsExchg = New DataColumn("TUnrealisedGainsExchg", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
                Me.columnValGains = New DataColumn("ValGains", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                ' Double columns accept NaN and both infinities as ordinary values, so the
                ' not-null rule later does not keep them out. For example, 0.0 / 0.0 stored here
                ' is NaN.
                Me.columnCheckValReturn = New DataColumn("CheckValReturn", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New DataColumn("Ratio", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                ' The yield columns are Double. Comparing two of them with = tests the exact
                ' binary value, so the same yield computed in two ways can differ in its last bit
                ' and fail to match.
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnAmortYTM = New DataColumn("AmortYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterestSC = New DataColumn("AccruedInterestSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterestSC)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New DataColumn("DRAccruedInt", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New DataColumn("CRAccruedInt", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAccIntFx = New DataColumn("AccIntFx", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccIntFx)
                Me.columnDrAccIntFx = New DataColumn("DrAccIntFx", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAccIntFx)
                Me.columnCrAccIntFx = New DataColumn("CrAccIntFx", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAccIntFx)
                Me.columnAmortAccreationSC = New DataColumn("AmortAccreationSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreationSC)
                Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New DataColumn("DRAmortAccre", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New DataColumn("CRAmortAccre", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnAmortAccreFX = New DataColumn("AmortAccreFX", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreFX)
                Me.columnDrAmortAccreFX = New DataColumn("DrAmortAccreFX", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAmortAccreFX)
                Me.columnCrAmortAccreFX = New DataColumn("CrAmortAccreFX", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAmortAccreFX)
                Me.columnDiminution = New DataColumn("Diminution", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New DataColumn("DRDiminution", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New DataColumn("CRDiminution", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                ' Integer columns hold -2,147,483,648 to 2,147,483,647. A value such as 3000000000
                ' fails conversion when it is stored.
                Me.columnECLTest = New DataColumn("ECLTest", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnECLTest)
                Me.columnValMethod = New DataColumn("ValMethod", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                Me.columnWTHTax = New DataColumn("WTHTax", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTax)
                Me.columnDrWTHTax = New DataColumn("DrWTHTax", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDrWTHTax)
                Me.columnCrWTHTax = New DataColumn("CrWTHTax", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCrWTHTax)
                ' qBankAccNo is String, so a value such as 00123 keeps its leading zeros, which an
                ' Integer column would drop.
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' qIntSector and iDelta are Short columns, so only values from -32,768 to 32,767
                ' fit. A larger value, such as 40000, fails when it is converted for storage.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                ' qRank is Double while the neighbouring qIntSector is Short, so a fractional
                ' value such as 2.5 is kept here as it is.
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are Date columns with the same not-null rule as the others, so a row
                ' must carry a real value in both.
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
                ' vaHedgeTagKey is an ordinary string column and is not part of Constraint1, so
                ' several rows may share the same value.
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                ' iMultiEvtFlag and ValFlag are Integer rather than Boolean. Any integer is
                ' stored, and the schema does not limit them to 0 and 1.
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New DataColumn("iDelta", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnValFlag = New DataColumn("ValFlag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValFlag)
                Me.columnDuration = New DataColumn("Duration", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDuration)
                Me.columnMaturityProfit = New DataColumn("MaturityProfit", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityProfit)
                Me.columnqInvType = New DataColumn("qInvType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                ' BCC is a String like the other codes. Only its length cap, set later, differs
                ' from theirs.
                Me.columnBCC = New DataColumn("BCC", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnCshMstAccruedValuation = New DataColumn("CshMstAccruedValuation", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
                Me.columnPreAcqFC = New DataColumn("PreAcqFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqFC)
                Me.columnGLPrefix = New DataColumn("GLPrefix", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGLPrefix)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnSubProductType = New DataColumn("SubProductType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSubProductType)
                ' CouponRate is the last Columns.Add, so its ordinal is 92, one less than the
                ' table's 93 columns.
                Me.columnCouponRate = New DataColumn("CouponRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCouponRate)
                ' The final True makes this composite key the table's PrimaryKey. Rows.Find
                ' therefore takes qMasterFlag, HistoryDate and qMasterID in this order. Adding or
                ' editing a row so that it repeats an existing triple throws ConstraintException.
                ' Changing the column list or its order changes how every keyed lookup must be
                ' called.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' From here on, every column is marked AllowDBNull = false and none is given a
                ' DefaultValue. A row only passes Rows.Add or EndEdit once all columns hold a
                ' value, and one unset column throws NoNullAllowedException. The primary key
                ' already forbids nulls in its three columns, so the first three of these lines
                ' add nothing by themselves.
                Me.columnqMasterFlag.AllowDBNull = false
                ' AllowDBNull is checked when a row is added or an edit ends, not when the
                ' property is set. The table has no rows yet, so these settings only govern rows
                ' that come later.
                Me.columnHistoryDate.AllowDBNull = false
                ' Constraint1 compares qMasterID under the table's CaseSensitive setting. While
                ' that setting is false, which is the DataSet default, "AB1" and "ab1" with the
                ' same flag and HistoryDate count as the same key and the second row is refused.
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength is checked when a value is assigned. A longer string is rejected with
                ' an ArgumentException rather than cut short, so a 101-character qMasterID fails
                ' at assignment, not at save.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                ' In Visual Basic, a Date variable set to Nothing holds Date.MinValue, not DBNull.
                ' Such a value passes this not-null check and is stored as a real date.
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength counts characters, that is String.Length, not bytes, so 15 non-ASCII
                ' characters fit here as well as 15 ASCII ones.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                ' qStockCode and ParcelID share a 50-character cap, so a 51-character ParcelID is
                ' refused even though qMasterID, at 100, would take it.
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnDevCostFC.AllowDBNull = false
                ' Status is required, so a row must carry a Status character before it can be
                ' added, even before any other processing uses it.
                Me.columnStatus.AllowDBNull = false
                ' Status allows one character, Board two, and qProductType and ValMethod three. A
                ' code longer than its limit fails at assignment.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                ' ExchgRate must be present, but zero is allowed. Because it is Double, dividing
                ' an amount by a zero rate gives Infinity, for example 100 / 0.0, rather than
                ' throwing. A Decimal divided by Decimal zero would throw DivideByZeroException
                ' instead.
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                ' Each DR/CR string column is capped at 30 characters and may not be null, like
                ' the amount it sits next to. Both sides of every pair must be filled even when
                ' the amount is zero.
                Me.columnDRGainsStock.AllowDBNull = false
                Me.columnDRGainsStock.MaxLength = 30
                Me.columnCRGainsStock.AllowDBNull = false
                Me.columnCRGainsStock.MaxLength = 30
                Me.columnUnrealisedGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.MaxLength = 30
                Me.columnCRGainsExchg.AllowDBNull = false
                Me.columnCRGainsExchg.MaxLength = 30
                ' TIncome and the other T-prefixed Decimal columns are required like the rest, so
                ' a row that has no total yet still needs an explicit 0D.
                Me.columnTIncome.AllowDBNull = false
                Me.columnTRealisedGain.AllowDBNull = false
                Me.columnTRealisedGainFX.AllowDBNull = false
                Me.columnTUnrealisedGainsStock.AllowDBNull = false
                Me.columnTUnrealisedGainsExchg.AllowDBNull = false
                Me.columnValGains.AllowDBNull = false
                ' CheckValReturn is a Double, so this rule excludes DBNull only. NaN, as noted at
                ' its column, still passes.
                Me.columnCheckValReturn.AllowDBNull = false
                Me.columnRatio.AllowDBNull = false
                Me.columnPriceCurr.AllowDBNull = false
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnAmortYTM.AllowDBNull = false
                Me.columnValueYTM.AllowDBNull = false
                Me.columnAccruedInterestSC.AllowDBNull = false
                Me.columnAccruedInterest.AllowDBNull = false
                Me.columnDRAccruedInt.AllowDBNull = false
                Me.columnDRAccruedInt.MaxLength = 30
                Me.columnCRAccruedInt.AllowDBNull = false
                Me.columnCRAccruedInt.MaxLength = 30
                Me.columnAccIntFx.AllowDBNull = false
                Me.columnDrAccIntFx.AllowDBNull = false
                Me.columnDrAccIntFx.MaxLength = 30
                Me.columnCrAccIntFx.AllowDBNull = false
                Me.columnCrAccIntFx.MaxLength = 30
                Me.columnAmortAccreationSC.AllowDBNull = false
                Me.columnAmortAccreation.AllowDBNull = false
                Me.columnDRAmortAccre.AllowDBNull = false
                Me.columnDRAmortAccre.MaxLength = 30
                Me.columnCRAmortAccre.AllowDBNull = false
                Me.columnCRAmortAccre.MaxLength = 30
                Me.columnAmortAccreFX.AllowDBNull = false
                Me.columnDrAmortAccreFX.AllowDBNull = false
                Me.columnDrAmortAccreFX.MaxLength = 30
                Me.columnCrAmortAccreFX.AllowDBNull = false
                Me.columnCrAmortAccreFX.MaxLength = 30
                Me.columnDiminution.AllowDBNull = false
                Me.columnDRDiminution.AllowDBNull = false
                Me.columnDRDiminution.MaxLength = 30
                Me.columnCRDiminution.AllowDBNull = false
                Me.columnCRDiminution.MaxLength = 30
                ' ECLTest is an Integer and is required. When no value applies it must hold a
                ' number, such as 0, rather than be left empty.
                Me.columnECLTest.AllowDBNull = false
                Me.columnValMethod.AllowDBNull = false
                Me.columnValMethod.MaxLength = 3
                Me.columnWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.MaxLength = 30
                Me.columnCrWTHTax.AllowDBNull = false
                Me.columnCrWTHTax.MaxLength = 30
                Me.columnqBankAccNo.AllowDBNull = false
                ' qBankAccNo allows 20 characters. A 21-character account string is refused at
                ' assignment.
                Me.columnqBankAccNo.MaxLength = 20
                ' qIntSector must hold a value, so code that has no sector must still store a
                ' number within the Short range.
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                Me.columnBoard.MaxLength = 2
                Me.columnCloseCycle.AllowDBNull = false
                ' LCD and NCD follow the same rule as the other Date columns: a row is refused
                ' until both are set.
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnBndCalc_c.AllowDBNull = false
                Me.columnExFaceValue.AllowDBNull = false
                Me.columnExPreAcq.AllowDBNull = false
                Me.columnExPreAcqSC.AllowDBNull = false
                Me.columnPreAcqSC.AllowDBNull = false
                Me.columnTestValue.AllowDBNull = false
                Me.columnvaHedgeTagKey.AllowDBNull = false
                ' vaHedgeTagKey has the same 30-character cap as the DR and CR columns.
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnValFlag.AllowDBNull = false
                Me.columnDuration.AllowDBNull = false
                Me.columnMaturityProfit.AllowDBNull = false
                Me.columnqInvType.AllowDBNull = false
                ' qInvType and SubProductType both allow 10 characters.
                Me.columnqInvType.MaxLength = 10
                Me.columnBCC.AllowDBNull = false
                ' 2147483647 is Int32.MaxValue, so BCC has no practical length limit, unlike every
                ' other string column in this table.
                Me.columnBCC.MaxLength = 2147483647
                ' CshMstAccruedValuation is a required Integer, so it too must be set on every new
                ' row before Rows.Add.
                Me.columnCshMstAccruedValuation.AllowDBNull = false
                Me.columnPreAcqFC.AllowDBNull = false
                Me.columnGLPrefix.AllowDBNull = false
                ' GLPrefix allows 25 characters. A longer prefix is refused when assigned, not
                ' shortened.
                Me.columnGLPrefix.MaxLength = 25
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy allows 20 characters and KeyInDate is required, so both must be filled
                ' for each row.
                Me.columnKeyInBy.MaxLength = 20
                Me.columnSubProductType.AllowDBNull = false
                Me.columnSubProductType.MaxLength = 10
                ' This is the last rule. Once it runs, the key, nullability and lengths are all in
                ' place for every row added afterwards.
                Me.columnCouponRate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger treat this method as non-user code, so it is
            ''' stepped over while Just My Code is on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewLorvoVexPositionMstHstRow() As LorvoVexPositionMstHstRow
                ' Returns a detached row that is not in Rows until Rows.Add is called. Every
                ' column is DBNull until it is assigned, so all of them must be set before the row
                ' is added. The cast succeeds only because NewRowFromBuilder always creates this
                ' row type.
                Return CType(Me.NewRow,LorvoVexPositionMstHstRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow calls this method, which is why every row this table creates is a
            ''' LorvoVexPositionMstHstRow. Returning a plain DataRow here would make the typed cast in
            ''' NewLorvoVexPositionMstHstRow throw InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The DataRowBuilder comes from the base table and has no public constructor. Rows
                ' of this type are therefore obtained through NewRow or
                ' NewLorvoVexPositionMstHstRow, never built directly.
                Return New LorvoVexPositionMstHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it allocates arrays of rows, for
            ''' example for Select results. Those arrays can then be cast to arrays of
            ''' LorvoVexPositionMstHstRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' This override and NewRowFromBuilder must name the same row class. Otherwise
                ' arrays allocated from this type would not match the rows actually created.
                Return GetType(LorvoVexPositionMstHstRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
