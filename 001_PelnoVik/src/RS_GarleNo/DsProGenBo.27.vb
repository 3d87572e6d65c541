Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            
            ''' <summary>
            ''' Rebinds each typed column field to the column of the same name already in the
            ''' Columns collection. Lookup is by name only. If a name here does not match one added
            ''' in InitClass, the field is left as Nothing, and any later use of it fails with a
            ''' NullReferenceException. Renaming a column means changing both methods together.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each assignment replaces the field with whatever column object the Columns
                ' collection holds at that moment. The string indexer ignores letter case when
                ' only one column matches, so a lookup of "qmasterflag" would still find this
                ' column. Lookup checks the name only, so the order of these lines does not
                ' matter. Column ordinals come only from the order of the Add calls in InitClass.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                ' qMasterID is the third of the three key columns and is bound here like any
                ' other. The key and the PrimaryKey set in InitClass keep their own references to
                ' the column objects and do not read these fields.
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                ' CostSC, CostFC and DevCostFC are bound by name alone, like every field here. A
                ' column with a matching name but a different DataType would still be assigned to
                ' the field without complaint.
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
                ' The field's Double type is not checked here, because the indexer returns
                ' whatever column has the name. A type mismatch would only surface later, when a
                ' value is read or written through the field.
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                ' The T-prefixed amount fields are looked up the same way as the rest. Nothing in
                ' this method relates them to the non-T columns of similar names.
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
                ' AmortAccreation is bound with this exact spelling. A corrected spelling here,
                ' without the same change in InitClass, would leave the field as Nothing.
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
                ' ValFlag, iMultiEvtFlag and qMasterFlag are separate Integer columns. Each is
                ' bound independently, and no link between them is kept.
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
                ' ECLTest is bound like the columns around it. Its position among these lines has
                ' no effect on its ordinal.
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
                ' qAgentCode is the last field bound. A typed column field with no line in this
                ' method is not refreshed here, so it keeps whatever object it last held, even if
                ' the table's collection now holds a different column of that name.
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from scratch in a fixed sequence: add each column, then add the
            ''' key, then set the null and length rules. Running it on a table that already holds
            ''' these columns throws DuplicateNameException on the first Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Add calls sets each column's ordinal, so code that reads rows
                ' by index depends on it. MappingType.Element makes each column serialise as its
                ' own XML element when the table is written as XML.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' Columns.Add ties the column to this table. A DataColumn instance can belong to
                ' only one table, so adding the same instance to a second table throws
                ' ArgumentException. With 91 columns added in this method, qMasterFlag gets
                ' ordinal 0, HistoryDate 1, qMasterID 2 and qAgentCode, the last, 90.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' HistoryDate is part of the key, so changing how its time part is set changes
                ' which rows count as duplicates.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                ' The Nothing passed as the third argument is the column expression. None of the
                ' 91 columns is therefore computed from others, and every value has to be assigned
                ' by whoever fills the row.
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' PurchaseDate, MarketValueDate and MaturityDate are Date columns. A String
                ' assigned to one is converted by the column. Text that cannot be parsed as a date
                ' throws ArgumentException at the assignment, well before Rows.Add.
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
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' Decimal columns such as UnitFaceValue hold up to 28 or 29 significant digits
                ' exactly. Amounts kept in them round-trip without the binary rounding that
                ' affects the Double columns further on.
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
                ' BookValue and BookValue1Int are two independent Decimal columns. No rule or
                ' expression here ties one to the other, so each must be filled separately.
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
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate is Double while the amounts around it are Decimal. Option Strict Off
                ' lets them mix without a cast, and Decimal combined with Double yields Double.
                ' Converting a Double back to Decimal keeps at most 15 significant digits. For
                ' example, 1234567890.123456789 passed through a Double comes back as
                ' 1234567890.12346.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' UnrealisedGainsStock and UnrealisedGainsExchg are Decimal amount columns, each
                ' followed by its DR and CR string columns. The Add order keeps each amount just
                ' before its pair, so their ordinals are consecutive. For example,
                ' UnrealisedGainsStock is 22, DRGainsStock 23 and CRGainsStock 24.
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' Each DR/CR string column sits beside a Decimal amount column and is capped at 30
                ' characters further down, the same width for every such pair.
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
                Me.columnTIncome = New DataColumn("TIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' TIncome through ValGains are six consecutive Decimal columns, at ordinals 28 to
                ' 33, with no DR/CR string columns between them.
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
                ' CheckValReturn, Ratio, PriceCurr and the YTM columns are Double, not Decimal, so
                ' values read from them carry binary rounding.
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
                ' AccruedInterest, AmortAccreation and Diminution each repeat the
                ' amount-then-DR-then-CR layout used for the gains columns. Each triple therefore
                ' takes three adjacent ordinals.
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
                ' qIntSector is Short, as is iDelta, so an assigned value outside -32768 to 32767
                ' cannot be converted and the assignment fails.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                ' qRank is Double, not an integer type, so a fractional value such as 1.5 is
                ' stored as given. Nothing here limits it to whole numbers.
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' LCD and NCD are Date columns added one after the other. They sit at ordinals 53
                ' and 54, between CloseCycle and BndCalc_c.
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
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
                ' vaHedgeTagKey is a String column. Its 30-character cap is set with the other
                ' length rules below.
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' Despite the Flag suffix, iMultiEvtFlag is a full Integer column. No rule limits
                ' it to 0 or 1, and the same holds for ValFlag and qMasterFlag.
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
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' KeyInDate is a Date column like the others, so its time of day is stored along
                ' with the date.
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnAmortYTM = New DataColumn("AmortYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortYTM)
                Me.columnAccruedInterestSC = New DataColumn("AccruedInterestSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterestSC)
                Me.columnAccIntFx = New DataColumn("AccIntFx", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' AccIntFx, AmortAccreFX and WTHTax follow the same amount-then-Dr-then-Cr layout.
                ' Their string columns use a lower-case r in Dr and Cr, and lookups elsewhere must
                ' use these exact names.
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
                Me.columnECLTest = New DataColumn("ECLTest", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' ECLTest and CshMstAccruedValuation are Integer columns. Any Int32 value is
                ' accepted, because no range or list of allowed values is set on them.
                MyBase.Columns.Add(Me.columnECLTest)
                Me.columnValMethod = New DataColumn("ValMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                Me.columnWTHTax = New DataColumn("WTHTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTax)
                Me.columnDrWTHTax = New DataColumn("DrWTHTax", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrWTHTax)
                Me.columnCrWTHTax = New DataColumn("CrWTHTax", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrWTHTax)
                Me.columnqInvType = New DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                Me.columnBCC = New DataColumn("BCC", GetType(String), Nothing, System.Data.MappingType.Element)
                ' BCC is a String column whose MaxLength is set further down to Int32.MaxValue.
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnCshMstAccruedValuation = New DataColumn("CshMstAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
                Me.columnPreAcqFC = New DataColumn("PreAcqFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                ' PreAcqFC is added near the end, so its ordinal, 88, is far from PreAcqSC at 58,
                ' though the names look alike.
                MyBase.Columns.Add(Me.columnPreAcqFC)
                Me.columnGLPrefix = New DataColumn("GLPrefix", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLPrefix)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                ' Composite key on qMasterFlag, HistoryDate and qMasterID. The final True also
                ' makes these three columns the table's PrimaryKey, so Rows.Find takes three
                ' values in this order. While constraints are enforced, adding a second row with
                ' the same triple throws ConstraintException. HistoryDate is compared with its
                ' time part, so two rows on the same day at different times count as distinct
                ' keys. qMasterID is compared according to the table's CaseSensitive setting,
                ' which is False unless changed. Under that default, IDs that differ only in
                ' letter case collide.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' From here every column is made non-nullable. None of the columns has a default
                ' value, so a row from NewRow starts with DBNull in every field. Each of the
                ' columns must therefore be assigned before Rows.Add, or the add throws
                ' NoNullAllowedException. The primary key above already forces the three key
                ' columns to be non-nullable, so these first three settings only restate that.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength is checked when a value is assigned, not when the row is added. A
                ' 101-character qMasterID is rejected with an ArgumentException rather than
                ' truncated.
                Me.columnqMasterID.MaxLength = 100
                ' qProductType, like the other required string columns, accepts an empty string.
                ' Only DBNull is refused, so "" passes both this rule and the 3-character cap.
                Me.columnqProductType.AllowDBNull = false
                ' qProductType takes at most 3 characters. Status (1), Board (2) and ValMethod (3)
                ' are similarly narrow, so code values written to them must fit these widths.
                Me.columnqProductType.MaxLength = 3
                ' PurchaseDate, MarketValueDate and MaturityDate all refuse DBNull. A row with no
                ' known date for one of these fields must still carry some concrete Date value,
                ' and any value, including Date.MinValue, is accepted.
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' qFundCode and qAgentCode share a 15-character cap. A 15-character code is
                ' stored, and a 16-character code assigned to either column throws
                ' ArgumentException.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                ' Zero is accepted in each required Decimal column. A caller with no figure for an
                ' amount must therefore store an explicit value such as 0, not leave the field as
                ' DBNull.
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnDevCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' With MaxLength 1, assigning "A" passes and "AB" throws. An empty string is also
                ' accepted, because it is not DBNull and is within the limit.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                ' This rule forbids DBNull only. Zero or negative rates are accepted, as no range
                ' rule is set on any numeric column.
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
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
                ' CheckValReturn and the other required Double columns accept any Double that is
                ' assigned. Only DBNull is refused, and no range rule is set.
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
                ' qBankAccNo allows at most 20 characters, fewer than the 50 allowed for
                ' qStockCode and ParcelID.
                Me.columnqBankAccNo.MaxLength = 20
                ' qIntSector must be set in every row. Since the column is Short, it cannot take a
                ' value beyond the Short range even before this null rule applies.
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                Me.columnBoard.MaxLength = 2
                Me.columnCloseCycle.AllowDBNull = false
                ' LCD and NCD refuse DBNull like every other Date column here. Any concrete Date
                ' passes, because no rule compares them with each other or with the other dates.
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnBndCalc_c.AllowDBNull = false
                Me.columnExFaceValue.AllowDBNull = false
                Me.columnExPreAcq.AllowDBNull = false
                Me.columnExPreAcqSC.AllowDBNull = false
                Me.columnPreAcqSC.AllowDBNull = false
                Me.columnTestValue.AllowDBNull = false
                Me.columnvaHedgeTagKey.AllowDBNull = false
                ' vaHedgeTagKey has the same 30-character width as the DR/CR columns. Being
                ' required, it needs at least an empty string in every row.
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnValFlag.AllowDBNull = false
                Me.columnDuration.AllowDBNull = false
                Me.columnMaturityProfit.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy is capped at 20 characters, and the KeyInDate above is required like
                ' every other date, so each row must carry both.
                Me.columnKeyInBy.MaxLength = 20
                Me.columnAmortYTM.AllowDBNull = false
                Me.columnAccruedInterestSC.AllowDBNull = false
                Me.columnAccIntFx.AllowDBNull = false
                Me.columnDrAccIntFx.AllowDBNull = false
                Me.columnDrAccIntFx.MaxLength = 30
                Me.columnCrAccIntFx.AllowDBNull = false
                Me.columnCrAccIntFx.MaxLength = 30
                Me.columnAmortAccreationSC.AllowDBNull = false
                Me.columnAmortAccreFX.AllowDBNull = false
                Me.columnDrAmortAccreFX.AllowDBNull = false
                Me.columnDrAmortAccreFX.MaxLength = 30
                Me.columnCrAmortAccreFX.AllowDBNull = false
                Me.columnCrAmortAccreFX.MaxLength = 30
                ' ECLTest, like the other Integer columns, must be given a value in every row.
                ' Zero is accepted, because only DBNull is refused.
                Me.columnECLTest.AllowDBNull = false
                Me.columnValMethod.AllowDBNull = false
                Me.columnValMethod.MaxLength = 3
                Me.columnWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.MaxLength = 30
                Me.columnCrWTHTax.AllowDBNull = false
                Me.columnCrWTHTax.MaxLength = 30
                Me.columnqInvType.AllowDBNull = false
                ' qInvType allows 10 characters. An 11-character value assigned here throws
                ' ArgumentException at the assignment.
                Me.columnqInvType.MaxLength = 10
                Me.columnBCC.AllowDBNull = false
                ' 2147483647 is Int32.MaxValue, which in practice gives BCC no length limit,
                ' unlike every other string column here.
                Me.columnBCC.MaxLength = 2147483647
                ' CshMstAccruedValuation is required like every other column. Any Int32 value
                ' passes, because no default or range rule is set.
                Me.columnCshMstAccruedValuation.AllowDBNull = false
                Me.columnPreAcqFC.AllowDBNull = false
                Me.columnGLPrefix.AllowDBNull = false
                ' GLPrefix takes up to 25 characters. A value of exactly 25 characters is stored,
                ' and one of 26 is refused when it is assigned.
                Me.columnGLPrefix.MaxLength = 25
                Me.columnqAgentCode.AllowDBNull = false
                ' qAgentCode gets the last rule. Once this line runs, all 91 columns refuse
                ' DBNull, and every String column except BCC has a finite length cap.
                Me.columnqAgentCode.MaxLength = 15
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with DBNull in every column. The row joins the table only
            ''' through Rows.Add, and only after every column has been filled.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstGetBidHoldingSelectRow() As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
                ' The cast holds because the base NewRow builds its row through NewRowFromBuilder,
                ' which here always returns this row class.
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this override whenever it needs a row object for this
            ''' table, NewRow included. Every row the table creates is therefore of the typed row
            ''' class, which is what lets typed code cast rows without checking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The builder is passed on unchanged. It links the new row to this table and to
                ' the storage slot that holds the row's values.
                Return New pvLorvoVexPositionMstHstGetBidHoldingSelectRow(builder)
            End Function
            
            ''' <summary>
            ''' GetRowType reports the row class to the base table. The base table uses it when it
            ''' creates arrays of rows to return, such as the result of Select, so those arrays can
            ''' be treated as arrays of the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The type returned here must match the class built in NewRowFromBuilder. If the
                ' two differed, a created row could not be stored in an array of the reported
                ' type.
                Return GetType(pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
