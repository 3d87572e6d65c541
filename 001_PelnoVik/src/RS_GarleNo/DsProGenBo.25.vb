' Builds the column layout of one typed ADO.NET table nested in the partial DsProGenBo data set,
' pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable, whose rows are
' pvLorvoVexPositionMstHstGetDerHoldingSelectRow. InitClass works in two phases. First it creates
' each DataColumn with a name and CLR type, keeps it in its field and appends it to the table's
' Columns collection. Then it tightens those columns with null and length rules, reaching each one
' through the same field, so the first phase must finish before the second or those lines would
' hit an unset reference. Option Strict Off allows implicit narrowing conversions and late binding
' in this file, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' InitClass sets up the table's whole schema in one pass and returns nothing. After it
            ''' runs, the table has a fixed set of typed columns in a fixed order. Some refuse
            ''' DBNull and every string column has a length cap. DebuggerNonUserCode makes the
            ''' debugger treat the body as non-user code, so with Just My Code enabled, stepping
            ''' passes over it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each constructor call passes a column name, a CLR type, Nothing for the
                ' expression and MappingType.Element. The Nothing expression means the column
                ' stores values rather than computing them. Element means WriteXml emits the value
                ' as a child element, not an attribute. This first column gets ordinal 0; a
                ' column's ordinal is its position in the Add sequence.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' Adding to MyBase.Columns fixes the ordinal, so ItemArray positions and
                ' index-based lookups follow this exact sequence. Inserting or reordering Add
                ' calls shifts every later ordinal. Adding a second column with a name already in
                ' the collection throws DuplicateNameException.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' This Date column is made non-null in the second phase, so DBNull.Value is
                ' rejected. A VB Date variable left at Nothing holds 1/1/0001 00:00:00, which is a
                ' real value and not DBNull, so it passes that check.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' The field keeps the column reference so the constraint phase can set AllowDBNull
                ' and MaxLength without looking the column up by name. Here that phase caps the
                ' text at 100 characters and forbids DBNull.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' PurchaseDate, MarketValueDate and MaturityDate are three separate Date columns.
                ' No expression or constraint on the table ties them together, so any ordering
                ' between them holds only if the code that fills the rows keeps it.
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
                ' The monetary-looking columns use Decimal, which stores base-10 values exactly;
                ' for example 0.1 is held exactly, whereas a Double holds only the nearest binary
                ' fraction. Changing a column's type here changes what the typed row property must
                ' accept and return.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                ' CostSC and CostFC differ only by suffix and are independent columns. No
                ' expression on the table computes one from the other, so a row can hold any pair
                ' of values.
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New DataColumn("DevCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                ' Status is a String, but the constraint phase caps it at one character, so each
                ' row stores a single character or the assignment is rejected.
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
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
                ' ExchgRate is a Double while the amounts beside it are Decimal. In VB, Decimal
                ' multiplied by Double yields Double, so arithmetic mixing them loses Decimal
                ' exactness unless the result is converted back.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' The DR/CR string columns come in pairs per amount, such as DRGainsStock with
                ' CRGainsStock. The constraint phase makes each non-null with a 30-character cap.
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
                ' CheckValReturn, Ratio, PriceCurr and the YTM columns are Double, unlike the
                ' Decimal amounts. Equality tests on them can fail after rounding, because two
                ' computations of the same figure may differ in the last binary digit.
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
                ' Short columns such as qIntSector hold Int16, from -32768 to 32767. Storing 40000
                ' is rejected with an exception, because the value cannot be converted to the
                ' column type.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                ' Board gets a two-character cap in the constraint phase, so a value of length 3
                ' is refused when set.
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are non-null Date columns. dtLCD and dtNCD, created further down,
                ' are separate columns that do allow DBNull, so the two pairs can hold different
                ' values in the same row.
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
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
                ' vaHedgeTagKey is a required String column capped at 30 characters. Like every
                ' non-null column here, a newly created row holds DBNull in it until a value is
                ' assigned.
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                ' iDelta is Short, so the same Int16 range applies as for qIntSector.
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
                ' BCC is later given MaxLength 2147483647, which equals Integer.MaxValue. That
                ' bound is as large as a DataColumn length can be, so no realistic string is
                ' refused for length.
                Me.columnBCC = New DataColumn("BCC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' From qStockCode1 through qCurrencyPair, none of these columns receive
                ' AllowDBNull = False, so they keep the default of True and may hold DBNull. Names
                ' that repeat an earlier name plus a digit, such as qStockCode1 and qStockCode2,
                ' are distinct strings, so the collection accepts them alongside qStockCode.
                Me.columnqStockCode1 = New DataColumn("qStockCode1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode1)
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
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnqProductType1 = New DataColumn("qProductType1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType1)
                ' IssuedSize is a nullable Double. Reading it should allow for DBNull, since no
                ' rule in this table forces a value.
                Me.columnIssuedSize = New DataColumn("IssuedSize", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                ' qKLSESector and qIntSector1 are Short like qIntSector, but both allow DBNull
                ' where qIntSector does not.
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
                Me.columnKeyInDate1 = New DataColumn("KeyInDate1", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate1)
                Me.columnKeyInBy1 = New DataColumn("KeyInBy1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy1)
                ' RebatableFlag is a Boolean that allows DBNull, so it has three possible states:
                ' True, False, or no value.
                Me.columnRebatableFlag = New DataColumn("RebatableFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRebatableFlag)
                Me.columnRebateFeeRate = New DataColumn("RebateFeeRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRebateFeeRate)
                Me.columnIDSource = New DataColumn("IDSource", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIDSource)
                Me.columnqDerLink1 = New DataColumn("qDerLink1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerLink1)
                Me.columnqStockCode2 = New DataColumn("qStockCode2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode2)
                Me.columnqDerType = New DataColumn("qDerType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnExchange = New DataColumn("Exchange", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchange)
                ' MaturityDate1 is a separate, nullable Date column, independent of the non-null
                ' MaturityDate. Nothing in the table keeps the two equal.
                Me.columnMaturityDate1 = New DataColumn("MaturityDate1", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate1)
                ' fPriceMultiple1 is likewise independent of the non-null fPriceMultiple and may
                ' be DBNull.
                Me.columnfPriceMultiple1 = New DataColumn("fPriceMultiple1", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple1)
                Me.columniContractMultiple = New DataColumn("iContractMultiple", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniContractMultiple)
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
                ' The two option-type strings are capped at 3 and 1 characters respectively in the
                ' constraint phase, and both allow DBNull.
                Me.columnvaOptType_PutCall = New DataColumn("vaOptType_PutCall", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaOptType_PutCall)
                Me.columnvaOptType_AE = New DataColumn("vaOptType_AE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaOptType_AE)
                Me.columnfStrikePrice = New DataColumn("fStrikePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfStrikePrice)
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
                ' iFrecuency keeps the spelling shown. Any code reading it by name must use
                ' exactly "iFrecuency", or the lookup will not find the column.
                Me.columniFrecuency = New DataColumn("iFrecuency", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniFrecuency)
                Me.columnBasis = New DataColumn("Basis", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBasis)
                Me.columnqFloatCurrency = New DataColumn("qFloatCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFloatCurrency)
                Me.columniCalcMethod = New DataColumn("iCalcMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniCalcMethod)
                ' qCurrencyPair is the last column of the nullable run. Its cap of 7 means a
                ' 7-character string is stored and an 8-character one is refused.
                Me.columnqCurrencyPair = New DataColumn("qCurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyPair)
                ' From AmortYTM onward, the columns return to required values; the constraint
                ' phase sets AllowDBNull = False for each, except qUTFLink and ValMethod1.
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
                ' ECLTest is a required Integer, so a new row cannot be added until it is set,
                ' even to 0.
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
                ' CshMstAccruedValuation is a required Integer. Zero is a valid non-null value, so
                ' the non-null rule forces only that some value is present.
                Me.columnCshMstAccruedValuation = New DataColumn("CshMstAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
                Me.columnPreAcqFC = New DataColumn("PreAcqFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqFC)
                ' GLPrefix is required and capped at 25 characters.
                Me.columnGLPrefix = New DataColumn("GLPrefix", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLPrefix)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                ' qUTFLink and ValMethod1 receive only a MaxLength in the constraint phase, so
                ' both accept DBNull.
                Me.columnqUTFLink = New DataColumn("qUTFLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFLink)
                ' ValMethod1 is the last column added, so it takes the highest ordinal. ValMethod,
                ' its counterpart added earlier, is required, while ValMethod1 is optional.
                Me.columnValMethod1 = New DataColumn("ValMethod1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod1)
                ' The constraint phase starts here and relies on every field above already holding
                ' its column. AllowDBNull = False makes DataRowCollection.Add throw
                ' NoNullAllowedException if the row still holds DBNull in such a column, and
                ' assigning DBNull to it on an attached row fails the same way.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength limits the character count of a String value. Assigning a longer
                ' string throws ArgumentException. If rows already held longer text, setting
                ' MaxLength itself would throw.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' With qProductType capped at 3, "AB" or "ABC" is stored, while "ABCD" is rejected
                ' because it has four characters.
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
                ' This cap of 1 is what restricts Status to a single character; the String type
                ' alone would allow any length.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                ' ExchgRate must be present, but zero still counts as a value, so the non-null
                ' rule does not exclude 0.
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
                ' qIntSector is required here, while qIntSector1 receives no such line and stays
                ' nullable.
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
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnValFlag.AllowDBNull = false
                Me.columnDuration.AllowDBNull = false
                Me.columnMaturityProfit.AllowDBNull = false
                Me.columnqInvType.AllowDBNull = false
                Me.columnqInvType.MaxLength = 10
                Me.columnBCC.AllowDBNull = false
                ' Integer.MaxValue as the cap leaves BCC effectively unlimited while still marking
                ' it as a bounded text column.
                Me.columnBCC.MaxLength = 2147483647
                ' KeyInDate and KeyInBy are required, but KeyInDate1 and KeyInBy1 get no
                ' AllowDBNull line and may be DBNull.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' These lines set only lengths, so the columns from qStockCode1 to qCurrencyPair
                ' keep DBNull allowed while their text is still capped.
                Me.columnqStockCode1.MaxLength = 50
                Me.columnqEqtLink.MaxLength = 50
                Me.columnqBndLink.MaxLength = 50
                Me.columnqCshLink.MaxLength = 50
                Me.columnqDerLink.MaxLength = 50
                Me.columnISINCode.MaxLength = 50
                Me.columnqAssetClass.MaxLength = 10
                Me.columnComplianceAssetClass.MaxLength = 10
                Me.columnStockName.MaxLength = 50
                Me.columnDescription.MaxLength = 70
                ' qProductType1 shares the 3-character cap of qProductType but, unlike it, may be
                ' DBNull.
                Me.columnqProductType1.MaxLength = 3
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnStockCurrency.MaxLength = 3
                ' qCountryID accepts at most two characters, so a three-letter value is refused.
                Me.columnqCountryID.MaxLength = 2
                Me.columnKeyInBy1.MaxLength = 20
                Me.columnqDerLink1.MaxLength = 50
                Me.columnqStockCode2.MaxLength = 50
                Me.columnqDerType.MaxLength = 3
                Me.columnqCPCode.MaxLength = 20
                Me.columnExchange.MaxLength = 4
                Me.columnvaOptType_PutCall.MaxLength = 3
                Me.columnvaOptType_AE.MaxLength = 1
                Me.columnvaLinkedAsset.MaxLength = 20
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnvaFloatIndex.MaxLength = 10
                Me.columnqFloatCurrency.MaxLength = 3
                ' The 7-character cap on qCurrencyPair ends the run of length-only rules. The
                ' lines that follow return to making columns required.
                Me.columnqCurrencyPair.MaxLength = 7
                ' AmortYTM and the columns after it are made non-null to match the required block
                ' they belong to. Removing any of these lines would let DBNull through for that
                ' column.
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
                Me.columnECLTest.AllowDBNull = false
                ' ValMethod is both required and capped at 3 characters. ValMethod1 gets only the
                ' cap, further down.
                Me.columnValMethod.AllowDBNull = false
                Me.columnValMethod.MaxLength = 3
                Me.columnWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.MaxLength = 30
                Me.columnCrWTHTax.AllowDBNull = false
                Me.columnCrWTHTax.MaxLength = 30
                Me.columnCshMstAccruedValuation.AllowDBNull = false
                Me.columnPreAcqFC.AllowDBNull = false
                ' GLPrefix and qAgentCode are the last columns made non-null, with caps of 25 and
                ' 15.
                Me.columnGLPrefix.AllowDBNull = false
                Me.columnGLPrefix.MaxLength = 25
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                ' qUTFLink gets a 50-character cap but no AllowDBNull line, so it stays optional.
                Me.columnqUTFLink.MaxLength = 50
                ' ValMethod1 has the same 3-character cap as ValMethod but stays nullable. This is
                ' the last schema rule, and the table takes no further column setup in this
                ' method.
                Me.columnValMethod1.MaxLength = 3
            End Sub
            
        End Class
        
    End Class
    
End Namespace
