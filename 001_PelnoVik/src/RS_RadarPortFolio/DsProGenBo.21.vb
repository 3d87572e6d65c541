' Defines the in-memory schema of a typed ADO.NET table of position transaction rows, and typed
' wrappers around the table's standard row operations. InitClass adds every column in a fixed
' order with its .NET type. It then makes qEventTrxID the primary key and applies non-null and
' length limits, so any row added later must satisfy them. Rows are built through
' NewRowFromBuilder, so the typed factory and the four event overrides can treat each row as
' v_LorvoVexPositionTrnRow. Each change or delete notification goes to the base table first and is
' then re-raised as a typed event with the same row and action.
Namespace RS_RadarPortFolio

    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet

        Partial Public Class v_LorvoVexPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionTrnRow)

            ''' <summary>
            ''' Builds the schema in three phases: create and add each column, add the key
            ''' constraint, then set nullability and string lengths. Column ordinals follow the
            ''' order of the Add calls, so qEventTrxID is ordinal 0 and InternalSectorName is
            ''' ordinal 94 of 95. Inserting a column in the middle shifts every later ordinal and
            ''' breaks code that reads fields by index. Setting AllowDBNull to False throws if a row
            ''' already holds a null in that column, so these limits belong on an empty table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
            Private Sub InitClass()
                ' MappingType.Element makes the column serialize as a child element when the table
                ' is written as XML. Passing Nothing as the expression makes it a stored column,
                ' not a computed one; every column below is built the same way.
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Adding a second column under a name already in the collection throws
                ' DuplicateNameException, so each name in this list must stay distinct.
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnSettleID = New Global.System.Data.DataColumn("SettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                Me.columnMasterBuyID = New Global.System.Data.DataColumn("MasterBuyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterBuyID)
                ' qTranMethod is a Short (Int16), so a value outside -32768 to 32767, such as
                ' 40000, is refused on assignment. The same range holds for SettFlag,
                ' ReversalFlag, PlaceFlag, UTFlag, qKLSESector, CrossTrade and ListedFlag below,
                ' while StockCycle is a 32-bit Integer.
                Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                ' Date columns hold System.DateTime values, time of day included, so two values on
                ' the same calendar day compare equal only if their times match too. Every date
                ' column except SettleTrnAccDt is made non-nullable further down, so a row needs
                ' real dates in all of them before it can be added.
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' TranPrice, fTranRefPrice, ExchgRateSF and TranYTM are Double, while the amount
                ' columns from UnitFaceValue onward are Decimal. Decimal keeps exact base-10 sums,
                ' so 0.1 + 0.2 stores as 0.3 there, but as 0.30000000000000004 in a Double column.
                ' Keep that difference in mind when mixing the two in arithmetic.
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnfTranRefPrice = New Global.System.Data.DataColumn("fTranRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnPaymentEntity = New Global.System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnContractNote = New Global.System.Data.DataColumn("ContractNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContractNote)
                Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnTranYTM = New Global.System.Data.DataColumn("TranYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranYTM)
                ' UnitFaceValue, CummFV and the cost columns use Decimal; assigning a Double into
                ' them converts the value, so rounding already present in the Double carries over.
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCummFV = New Global.System.Data.DataColumn("CummFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummFV)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCummCost = New Global.System.Data.DataColumn("CummCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCost)
                Me.columnSCGrossProceed = New Global.System.Data.DataColumn("SCGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                ' AccSCNetProceed is typed String, not Decimal like SCNetProceed before it. The
                ' same holds for AccProceed, AccCapital, AccTI, AccGain, AccAmortAccre,
                ' AccExpenses, AccFXGnL, AccSCControl and AccPreAcq: each is a string of at most
                ' 30 characters set beside an amount column. Code must not read them as numbers.
                Me.columnAccSCNetProceed = New Global.System.Data.DataColumn("AccSCNetProceed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCNetProceed)
                Me.columnTranProceed = New Global.System.Data.DataColumn("TranProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranProceed)
                Me.columnAccProceed = New Global.System.Data.DataColumn("AccProceed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccProceed)
                Me.columnTranBuyCapital = New Global.System.Data.DataColumn("TranBuyCapital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranBuyCapital)
                Me.columnAccCapital = New Global.System.Data.DataColumn("AccCapital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccCapital)
                Me.columnTranIncome = New Global.System.Data.DataColumn("TranIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranIncome)
                Me.columnAccTI = New Global.System.Data.DataColumn("AccTI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccTI)
                Me.columnTranGains = New Global.System.Data.DataColumn("TranGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranGains)
                Me.columnAccGain = New Global.System.Data.DataColumn("AccGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccGain)
                Me.columnTranAmortAccre = New Global.System.Data.DataColumn("TranAmortAccre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranAmortAccre)
                Me.columnAccAmortAccre = New Global.System.Data.DataColumn("AccAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccAmortAccre)
                Me.columnTranExpenses = New Global.System.Data.DataColumn("TranExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranExpenses)
                Me.columnAccExpenses = New Global.System.Data.DataColumn("AccExpenses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccExpenses)
                Me.columnTranFXGnL = New Global.System.Data.DataColumn("TranFXGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranFXGnL)
                Me.columnAccFXGnL = New Global.System.Data.DataColumn("AccFXGnL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccFXGnL)
                ' MarriedDeal is a String capped at 3 characters later, not a Short flag like the
                ' columns named with Flag.
                Me.columnMarriedDeal = New Global.System.Data.DataColumn("MarriedDeal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarriedDeal)
                Me.columnBrokerageFee = New Global.System.Data.DataColumn("BrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFee)
                Me.columnClearingFee = New Global.System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearingFee)
                Me.columnStampDuty = New Global.System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDuty)
                Me.columnCustodianFeeCC = New Global.System.Data.DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeCC)
                Me.columnCustodianFeeFC = New Global.System.Data.DataColumn("CustodianFeeFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeFC)
                Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnCustDebitGL = New Global.System.Data.DataColumn("CustDebitGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustDebitGL)
                Me.columnCustCreditGL = New Global.System.Data.DataColumn("CustCreditGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCreditGL)
                Me.columnCustSettleID = New Global.System.Data.DataColumn("CustSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustSettleID)
                Me.columnCustCurrency = New Global.System.Data.DataColumn("CustCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCurrency)
                ' SettFlag and ReversalFlag are Short and required, so a row always carries a
                ' number in each of them, possibly zero, never DBNull.
                Me.columnSettFlag = New Global.System.Data.DataColumn("SettFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettFlag)
                Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnTrialBalanceRef = New Global.System.Data.DataColumn("TrialBalanceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                Me.columnCapProcDate = New Global.System.Data.DataColumn("CapProcDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapProcDate)
                Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessDate)
                Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' FundName through InternalSectorName mix optional descriptive text with required
                ' keys and amounts. Which ones accept DBNull is decided only by the AllowDBNull
                ' lines further down, not by the order here.
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnSettleTrnAccDt = New Global.System.Data.DataColumn("SettleTrnAccDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleTrnAccDt)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPName)
                Me.columnqCountry = New Global.System.Data.DataColumn("qCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountry)
                Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqManagerCode)
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                ' qKLSESector is a nullable Short while KLSESectorName is a separate nullable
                ' String. Nothing in this schema ties one to the other, so either can be set
                ' without the other.
                Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnCshTypeDesc = New Global.System.Data.DataColumn("CshTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshTypeDesc)
                Me.columnRevDate = New Global.System.Data.DataColumn("RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnCrossTrade = New Global.System.Data.DataColumn("CrossTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrossTrade)
                Me.columnListedFlag = New Global.System.Data.DataColumn("ListedFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                ' StockCycle is the only Integer column; it is never given an AllowDBNull setting,
                ' so it may stay DBNull.
                Me.columnStockCycle = New Global.System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                Me.columnTranSCControl = New Global.System.Data.DataColumn("TranSCControl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranSCControl)
                Me.columnAccSCControl = New Global.System.Data.DataColumn("AccSCControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCControl)
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnTranPreAcq = New Global.System.Data.DataColumn("TranPreAcq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPreAcq)
                Me.columnAccPreAcq = New Global.System.Data.DataColumn("AccPreAcq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccPreAcq)
                Me.columnVAT = New Global.System.Data.DataColumn("VAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnGSTRevCharge = New Global.System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRevCharge)
                Me.columnKLSESectorName = New Global.System.Data.DataColumn("KLSESectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKLSESectorName)
                Me.columnInternalSectorName = New Global.System.Data.DataColumn("InternalSectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInternalSectorName)
                ' Passing True as the last argument makes this unique constraint the table's
                ' primary key. PrimaryKey becomes {qEventTrxID}, Rows.Find can look a row up by
                ' that value, and adding a second row with an existing qEventTrxID throws
                ' ConstraintException. String matching follows the table's CaseSensitive setting;
                ' under the default of false, "ab" and "AB" collide.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, True))
                ' A primary-key column cannot hold DBNull, and the constraint above already makes
                ' it unique, so these two lines restate rules that are in force. MaxLength 19 lets
                ' a 19-character ID through and refuses a 20-character one on assignment.
                Me.columnqEventTrxID.AllowDBNull = False
                Me.columnqEventTrxID.Unique = True
                Me.columnqEventTrxID.MaxLength = 19
                ' AllowDBNull = False makes the table refuse a row whose value here is DBNull when
                ' the row is added or its edit ends, with NoNullAllowedException. No DefaultValue
                ' is set on any column, so a fresh row starts with DBNull everywhere. Each
                ' required column must therefore be assigned before Rows.Add.
                Me.columnqTrnCode.AllowDBNull = False
                ' MaxLength counts characters of a string value: qTrnCode accepts "AB" but
                ' assigning "ABC" throws ArgumentException. Every MaxLength in this method sits on
                ' a String column.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = False
                Me.columnqProductType.MaxLength = 3
                Me.columnSettleID.AllowDBNull = False
                Me.columnSettleID.MaxLength = 19
                Me.columnSettleGroup.AllowDBNull = False
                Me.columnSettleGroup.MaxLength = 50
                Me.columnMasterBuyID.AllowDBNull = False
                Me.columnMasterBuyID.MaxLength = 26
                ' Numeric and date columns get no MaxLength; only their nullability is restricted,
                ' and their range comes from the column type.
                Me.columnqTranMethod.AllowDBNull = False
                Me.columnqFundCode.AllowDBNull = False
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCDSAcc.AllowDBNull = False
                Me.columnqCDSAcc.MaxLength = 19
                Me.columnTradeDate.AllowDBNull = False
                Me.columnValueDate.AllowDBNull = False
                Me.columnPayDate.AllowDBNull = False
                Me.columnMaturityDate.AllowDBNull = False
                Me.columnAccDate.AllowDBNull = False
                Me.columnqAssetAccType.AllowDBNull = False
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = False
                Me.columnqCPCode.MaxLength = 20
                Me.columnTranPrice.AllowDBNull = False
                Me.columnfTranRefPrice.AllowDBNull = False
                ' SettCurrency, CustCurrency, StockCurrency and FundCurrency all share the
                ' 3-character limit, so a value such as "USD" fits and anything longer is refused.
                Me.columnSettCurrency.AllowDBNull = False
                Me.columnSettCurrency.MaxLength = 3
                Me.columnPaymentEntity.AllowDBNull = False
                Me.columnPaymentEntity.MaxLength = 20
                Me.columnqStockCode.AllowDBNull = False
                Me.columnqStockCode.MaxLength = 50
                Me.columnContractNote.AllowDBNull = False
                Me.columnContractNote.MaxLength = 20
                Me.columnExchgRateSF.AllowDBNull = False
                Me.columnTranYTM.AllowDBNull = False
                Me.columnUnitFaceValue.AllowDBNull = False
                Me.columnCummFV.AllowDBNull = False
                Me.columnCostSC.AllowDBNull = False
                Me.columnCostFC.AllowDBNull = False
                Me.columnCummCost.AllowDBNull = False
                Me.columnSCGrossProceed.AllowDBNull = False
                Me.columnSCNetProceed.AllowDBNull = False
                ' The string account columns paired with amounts are required and capped at 30
                ' characters; an empty string passes the null check, but DBNull does not.
                Me.columnAccSCNetProceed.AllowDBNull = False
                Me.columnAccSCNetProceed.MaxLength = 30
                Me.columnTranProceed.AllowDBNull = False
                Me.columnAccProceed.AllowDBNull = False
                Me.columnAccProceed.MaxLength = 30
                Me.columnTranBuyCapital.AllowDBNull = False
                Me.columnAccCapital.AllowDBNull = False
                Me.columnAccCapital.MaxLength = 30
                Me.columnTranIncome.AllowDBNull = False
                Me.columnAccTI.AllowDBNull = False
                Me.columnAccTI.MaxLength = 30
                Me.columnTranGains.AllowDBNull = False
                Me.columnAccGain.AllowDBNull = False
                Me.columnAccGain.MaxLength = 30
                Me.columnTranAmortAccre.AllowDBNull = False
                Me.columnAccAmortAccre.AllowDBNull = False
                Me.columnAccAmortAccre.MaxLength = 30
                Me.columnTranExpenses.AllowDBNull = False
                Me.columnAccExpenses.AllowDBNull = False
                Me.columnAccExpenses.MaxLength = 30
                Me.columnTranFXGnL.AllowDBNull = False
                Me.columnAccFXGnL.AllowDBNull = False
                Me.columnAccFXGnL.MaxLength = 30
                Me.columnMarriedDeal.AllowDBNull = False
                Me.columnMarriedDeal.MaxLength = 3
                Me.columnBrokerageFee.AllowDBNull = False
                Me.columnClearingFee.AllowDBNull = False
                Me.columnStampDuty.AllowDBNull = False
                Me.columnCustodianFeeCC.AllowDBNull = False
                Me.columnCustodianFeeFC.AllowDBNull = False
                Me.columnCustodianCode.AllowDBNull = False
                Me.columnCustodianCode.MaxLength = 20
                Me.columnCustDebitGL.AllowDBNull = False
                Me.columnCustDebitGL.MaxLength = 30
                Me.columnCustCreditGL.AllowDBNull = False
                Me.columnCustCreditGL.MaxLength = 30
                ' CustSettleID shares the 19-character limit of qEventTrxID and SettleID, so an ID
                ' that fits one of those columns also fits here.
                Me.columnCustSettleID.AllowDBNull = False
                Me.columnCustSettleID.MaxLength = 19
                Me.columnCustCurrency.AllowDBNull = False
                Me.columnCustCurrency.MaxLength = 3
                Me.columnSettFlag.AllowDBNull = False
                Me.columnReversalFlag.AllowDBNull = False
                ' TrialBalanceRef is required but only 6 characters long, the shortest limit after
                ' the 2- and 3-character codes.
                Me.columnTrialBalanceRef.AllowDBNull = False
                Me.columnTrialBalanceRef.MaxLength = 6
                Me.columnCapProcDate.AllowDBNull = False
                Me.columnProcessDate.AllowDBNull = False
                Me.columnDealerKeyInDate.AllowDBNull = False
                ' DealerKeyInBy and KeyInBy are required 20-character strings, each paired with a
                ' required date column set just before it.
                Me.columnDealerKeyInBy.AllowDBNull = False
                Me.columnDealerKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = False
                Me.columnKeyInBy.AllowDBNull = False
                Me.columnKeyInBy.MaxLength = 20
                ' The columns given only a MaxLength keep the default AllowDBNull of True, so
                ' readers must check them for DBNull. These are FundName, StockCurrency,
                ' StockName, FundCurrency, Description, CPName, qCountry, qAssetClass,
                ' qManagerCode, CshTypeDesc, qIssuerCode, KLSESectorName and InternalSectorName.
                ' PlaceFlag, UTFlag, SettleTrnAccDt, qKLSESector, ListedFlag and StockCycle are
                ' never mentioned here and stay nullable too.
                Me.columnFundName.MaxLength = 350
                Me.columnStockCurrency.MaxLength = 3
                Me.columnStockName.MaxLength = 200
                Me.columnFundCurrency.MaxLength = 3
                Me.columnDescription.MaxLength = 500
                Me.columnCPName.MaxLength = 150
                Me.columnqCountry.MaxLength = 2
                Me.columnqAssetClass.MaxLength = 10
                Me.columnqManagerCode.MaxLength = 15
                ' PurchaseDate and RevDate are required even though the columns around them are
                ' optional. A row missing either is refused on Add.
                Me.columnPurchaseDate.AllowDBNull = False
                Me.columnCshTypeDesc.MaxLength = 50
                Me.columnRevDate.AllowDBNull = False
                Me.columnqIssuerCode.MaxLength = 20
                ' CrossTrade is required while ListedFlag, added right after it, is left nullable,
                ' so the two flags do not share a null rule.
                Me.columnCrossTrade.AllowDBNull = False
                Me.columnTranSCControl.AllowDBNull = False
                Me.columnAccSCControl.AllowDBNull = False
                Me.columnAccSCControl.MaxLength = 30
                ' qBankAccNo is required and capped at 20 characters; every column from CrossTrade
                ' through GSTRevCharge in this block is required.
                Me.columnqBankAccNo.AllowDBNull = False
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnTranPreAcq.AllowDBNull = False
                Me.columnAccPreAcq.AllowDBNull = False
                Me.columnAccPreAcq.MaxLength = 30
                ' VAT and GSTRevCharge must hold a Decimal; zero is accepted and is distinct from
                ' DBNull, which is refused.
                Me.columnVAT.AllowDBNull = False
                Me.columnGSTRevCharge.AllowDBNull = False
                ' The two sector-name columns are optional and capped at 150 characters, so a
                ' 151-character name throws on assignment.
                Me.columnKLSESectorName.MaxLength = 150
                Me.columnInternalSectorName.MaxLength = 150
            End Sub

            ''' <summary>
            ''' Returns a new detached row of this table's typed class; NewRow builds it through
            ''' NewRowFromBuilder. The row is not yet in Rows, so the key and non-null rules are not
            ''' checked until it is passed to Rows.Add. A row with only qEventTrxID set fails on Add
            ''' with NoNullAllowedException for one of the other required columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
            Public Function Newv_LorvoVexPositionTrnRow() As v_LorvoVexPositionTrnRow
                Return CType(Me.NewRow, v_LorvoVexPositionTrnRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The table calls this for every row it creates, including rows made while loading
                ' or merging. It must return this row type, or the casts in
                ' Newv_LorvoVexPositionTrnRow and the event methods fail.
                Return New v_LorvoVexPositionTrnRow(builder)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The table uses this type when it allocates row arrays. Arrays it returns, such
                ' as from Select, can then be cast to v_LorvoVexPositionTrnRow().
                Return GetType(v_LorvoVexPositionTrnRow)
            End Function

            ''' <summary>
            ''' Called after a row was added, changed, committed or rolled back; e.Action tells
            ''' which. The base call comes first, so subscribers of the untyped RowChanged event
            ''' hear of the change before subscribers of the typed event. Both events carry the same
            ''' row object and action. With no handler attached, RaiseEvent does nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent v_LorvoVexPositionTrnRowChanged(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row, v_LorvoVexPositionTrnRow), e.Action))
            End Sub

            ''' <summary>
            ''' Same pattern as OnRowChanged, but called before the table applies the change. On an
            ''' Add the row is not yet in Rows. An exception thrown by any handler propagates to the
            ''' code that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent v_LorvoVexPositionTrnRowChanging(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row, v_LorvoVexPositionTrnRow), e.Action))
            End Sub

            ''' <summary>
            ''' By the time this fires the row is already deleted. Reading a field without asking
            ''' for DataRowVersion.Original throws DeletedRowInaccessibleException. A row that was
            ''' added and never accepted has no original values, so handlers should not read its
            ''' fields here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent v_LorvoVexPositionTrnRowDeleted(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row, v_LorvoVexPositionTrnRow), e.Action))
            End Sub

            ''' <summary>
            ''' Fires before the delete, while the row's current values can still be read. This is
            ''' the place to inspect a row being removed. Both row.Delete and
            ''' Removev_LorvoVexPositionTrnRow lead here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent v_LorvoVexPositionTrnRowDeleting(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row, v_LorvoVexPositionTrnRow), e.Action))
            End Sub

            ''' <summary>
            ''' Rows.Remove acts as Delete followed by AcceptChanges, so the row leaves the
            ''' collection at once instead of staying as Deleted. A later data-adapter Update
            ''' therefore sends no delete for it; use row.Delete when the deletion must reach the
            ''' database. Passing a row that is not in this table raises an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
            Public Sub Removev_LorvoVexPositionTrnRow(ByVal row As v_LorvoVexPositionTrnRow)
                Me.Rows.Remove(row)
            End Sub
        End Class
    End Class
End Namespace
