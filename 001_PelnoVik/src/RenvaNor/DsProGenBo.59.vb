' Defines the schema and row handling of pLorvoVexSettTranDataTable, a typed table nested in the
' DsProGenBo DataSet. InitClass creates every column with its .NET type, makes qSettleID the
' primary key, and sets which columns reject DBNull and how long each string may be; rows added
' later are checked against those rules. NewRowFromBuilder and GetRowType make the base DataTable
' build pLorvoVexSettTranRow objects, so NewpLorvoVexSettTranRow and the four event overrides can
' cast rows directly. Each event override runs the base DataTable event first and then raises a
' typed event. With Option Strict Off, implicit narrowing conversions compile in this part of the
' class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexSettTranDataTable
            Inherits TypedTableBase(Of pLorvoVexSettTranRow)
            
            ''' <summary>
            ''' Builds the schema; the columns and constraints exist only after it runs. All columns
            ''' are added first and the rules are applied afterwards. Each rule is set through the
            ''' Me.columnX field that holds the same DataColumn instance passed to
            ''' MyBase.Columns.Add, so a field and its entry in Columns are one object.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column gets a Nothing expression, so it stores values rather than computing
                ' them, and MappingType.Element, so it is written as a child element when the
                ' DataSet is serialised to XML. Ordinals follow the order columns are added:
                ' qSettleID is 0, qSubSettleID is 1, SettleDate is 2, and so on. ItemArray and
                ' index-based access depend on that order, so inserting or moving a line here
                ' shifts every later ordinal.
                Me.columnqSettleID = New DataColumn("qSettleID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleID)
                Me.columnqSubSettleID = New DataColumn("qSubSettleID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubSettleID)
                ' Date columns hold System.DateTime values. SettleDate, AccDate and RevDate are
                ' made non-nullable below, while TradeDate, ValueDate and the later date columns
                ' stay nullable.
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnRevDate = New DataColumn("RevDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                ' qEventTrxID is later given the same 19-character limit as qSettleID.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqPaymentModeID = New DataColumn("qPaymentModeID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentModeID)
                Me.columnSettleBankAcc = New DataColumn("SettleBankAcc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleBankAcc)
                ' BankedAmt is the first Decimal column. SettleAmt, FXGainsAmt, the cost columns
                ' and the fee columns also use Decimal, which keeps base-10 values such as 0.10
                ' exact. TranPrice, fTranRefPrice, WSPrice, WSYTM, ExchgRateSF and TranYTM use
                ' Double instead.
                Me.columnBankedAmt = New DataColumn("BankedAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBankedAmt)
                Me.columnBankGL = New DataColumn("BankGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                Me.columnSettleAmt = New DataColumn("SettleAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleAmt)
                Me.columnSettleGL = New DataColumn("SettleGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGL)
                Me.columnFXGainsAmt = New DataColumn("FXGainsAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGainsAmt)
                Me.columnFXGainsGL = New DataColumn("FXGainsGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGainsGL)
                Me.columnFCSettAmt = New DataColumn("FCSettAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettAmt)
                Me.columnFCSettGL = New DataColumn("FCSettGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettGL)
                Me.columnFCSettCostAmt = New DataColumn("FCSettCostAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettCostAmt)
                Me.columnFCSettCostGL = New DataColumn("FCSettCostGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettCostGL)
                Me.columnPaymentRef = New DataColumn("PaymentRef", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentRef)
                Me.columnVoucherNo = New DataColumn("VoucherNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnVoucherNo)
                Me.columnTrialBalanceRef = New DataColumn("TrialBalanceRef", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                ' ReversalFlag is a Short (Int16), as are qTranMethod, SettFlag, CrossTrade and
                ' ContraTrade, so these columns can hold only values from -32768 to 32767.
                ' CshRollOverFlag and ShortSellStatus further down use Integer.
                Me.columnReversalFlag = New DataColumn("ReversalFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnRoundAdj = New DataColumn("RoundAdj", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundAdj)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnSettleID = New DataColumn("SettleID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSettleGroup = New DataColumn("SettleGroup", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                Me.columnqVoucherID = New DataColumn("qVoucherID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqVoucherID)
                Me.columnMasterBuyID = New DataColumn("MasterBuyID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterBuyID)
                Me.columnqTranMethod = New DataColumn("qTranMethod", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqCDSAcc = New DataColumn("qCDSAcc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                ' TranPrice and the other Double columns are binary floating point, so 0.1 + 0.2
                ' is not exactly 0.3. Exact equality tests on them can fail, and combining them
                ' with the Decimal columns converts between the two types.
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnfTranRefPrice = New DataColumn("fTranRefPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                Me.columnWSPrice = New DataColumn("WSPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWSPrice)
                Me.columnWSYTM = New DataColumn("WSYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWSYTM)
                Me.columnWSProfit = New DataColumn("WSProfit", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWSProfit)
                Me.columnWSSettledValue = New DataColumn("WSSettledValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWSSettledValue)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnPaymentEntity = New DataColumn("PaymentEntity", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnContractNote = New DataColumn("ContractNote", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnContractNote)
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnTranYTM = New DataColumn("TranYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranYTM)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCummFV = New DataColumn("CummFV", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCummFV)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCummCost = New DataColumn("CummCost", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCost)
                Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnTranSCControl = New DataColumn("TranSCControl", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranSCControl)
                ' AccSCControl is a String, while TranSCControl just above is Decimal. From here
                ' on, each Tran* or SC* value column is Decimal and the Acc* column beside it is a
                ' String limited to 30 characters below.
                Me.columnAccSCControl = New DataColumn("AccSCControl", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCControl)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnAccSCNetProceed = New DataColumn("AccSCNetProceed", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCNetProceed)
                Me.columnTranProceed = New DataColumn("TranProceed", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranProceed)
                Me.columnAccProceed = New DataColumn("AccProceed", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccProceed)
                Me.columnTranBuyCapital = New DataColumn("TranBuyCapital", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranBuyCapital)
                Me.columnAccCapital = New DataColumn("AccCapital", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccCapital)
                Me.columnTranIncome = New DataColumn("TranIncome", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranIncome)
                Me.columnAccTI = New DataColumn("AccTI", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccTI)
                Me.columnTranGains = New DataColumn("TranGains", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranGains)
                Me.columnAccGain = New DataColumn("AccGain", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccGain)
                Me.columnTranAmortAccre = New DataColumn("TranAmortAccre", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranAmortAccre)
                Me.columnAccAmortAccre = New DataColumn("AccAmortAccre", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccAmortAccre)
                Me.columnTranPreAcq = New DataColumn("TranPreAcq", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPreAcq)
                Me.columnAccPreAcq = New DataColumn("AccPreAcq", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccPreAcq)
                Me.columnTranExpenses = New DataColumn("TranExpenses", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranExpenses)
                Me.columnAccExpenses = New DataColumn("AccExpenses", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccExpenses)
                Me.columnTranFXGnL = New DataColumn("TranFXGnL", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranFXGnL)
                Me.columnAccFXGnL = New DataColumn("AccFXGnL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccFXGnL)
                Me.columnMarriedDeal = New DataColumn("MarriedDeal", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarriedDeal)
                Me.columnBrokerageFee = New DataColumn("BrokerageFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFee)
                Me.columnClearingFee = New DataColumn("ClearingFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnClearingFee)
                Me.columnStampDuty = New DataColumn("StampDuty", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDuty)
                Me.columnOtherFee = New DataColumn("OtherFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherFee)
                Me.columnVAT = New DataColumn("VAT", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnGSTRevCharge = New DataColumn("GSTRevCharge", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRevCharge)
                Me.columnCustodianFeeCC = New DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeCC)
                Me.columnCustodianFeeFC = New DataColumn("CustodianFeeFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeFC)
                Me.columnCustodianCode = New DataColumn("CustodianCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnCustDebitGL = New DataColumn("CustDebitGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustDebitGL)
                Me.columnCustCreditGL = New DataColumn("CustCreditGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCreditGL)
                Me.columnCustSettleID = New DataColumn("CustSettleID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustSettleID)
                Me.columnCustCurrency = New DataColumn("CustCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCurrency)
                Me.columnSettFlag = New DataColumn("SettFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettFlag)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqEvtDeclareID = New DataColumn("qEvtDeclareID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtDeclareID)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnCapProcDate = New DataColumn("CapProcDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCapProcDate)
                Me.columnProcessDate = New DataColumn("ProcessDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessDate)
                Me.columnCrossTrade = New DataColumn("CrossTrade", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCrossTrade)
                Me.columnContraTrade = New DataColumn("ContraTrade", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnContraTrade)
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' CshRollOverFlag and ShortSellStatus are Integer (Int32), unlike the Short flag
                ' columns, so values copied from them into a Short column must fit the Int16
                ' range.
                Me.columnCshRollOverFlag = New DataColumn("CshRollOverFlag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCshRollOverFlag)
                Me.columnShortSellStatus = New DataColumn("ShortSellStatus", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnShortSellStatus)
                Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                ' Passing True as the third argument makes this UniqueConstraint the table's
                ' primary key. qSettleID then becomes the key that Rows.Find looks up and that
                ' Merge uses to match incoming rows to existing ones. Adding a second row with an
                ' existing qSettleID throws ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqSettleID}, true))
                ' A primary key column already rejects DBNull and duplicates; the next two lines
                ' set AllowDBNull and Unique to match, so the column flags report the rules the
                ' constraint enforces.
                Me.columnqSettleID.AllowDBNull = false
                Me.columnqSettleID.Unique = true
                ' MaxLength limits only String columns, and it rejects rather than truncates:
                ' assigning a longer string throws. With 19 here, a 19-character qSettleID is
                ' accepted and a 20-character one is refused. The limit is checked when a value is
                ' set in memory, whatever its source.
                Me.columnqSettleID.MaxLength = 19
                Me.columnqSubSettleID.AllowDBNull = false
                Me.columnqSubSettleID.MaxLength = 50
                ' A row from NewpLorvoVexSettTranRow starts with DBNull in every column, since no
                ' DefaultValue is set here. Each column marked AllowDBNull = False, which is the
                ' contiguous run from qSettleID (ordinal 0) through KeyInBy (ordinal 28), must be
                ' given a value before the row is added to Rows, or the add throws
                ' NoNullAllowedException.
                Me.columnSettleDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnRevDate.AllowDBNull = false
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks is required but has no practical
                ' length limit.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                ' qCurrencyCode accepts at most three characters, as do qProductType,
                ' qAssetAccType, SettCurrency, MarriedDeal and CustCurrency: "USD" fits, but a
                ' four-character value throws.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnqPaymentModeID.AllowDBNull = false
                Me.columnqPaymentModeID.MaxLength = 5
                Me.columnSettleBankAcc.AllowDBNull = false
                Me.columnSettleBankAcc.MaxLength = 20
                ' Decimal columns such as BankedAmt take only the non-null rule, since MaxLength
                ' does not apply to them.
                Me.columnBankedAmt.AllowDBNull = false
                Me.columnBankGL.AllowDBNull = false
                Me.columnBankGL.MaxLength = 30
                Me.columnSettleAmt.AllowDBNull = false
                Me.columnSettleGL.AllowDBNull = false
                Me.columnSettleGL.MaxLength = 30
                Me.columnFXGainsAmt.AllowDBNull = false
                Me.columnFXGainsGL.AllowDBNull = false
                Me.columnFXGainsGL.MaxLength = 30
                Me.columnFCSettAmt.AllowDBNull = false
                Me.columnFCSettGL.AllowDBNull = false
                Me.columnFCSettGL.MaxLength = 30
                Me.columnFCSettCostAmt.AllowDBNull = false
                Me.columnFCSettCostGL.AllowDBNull = false
                Me.columnFCSettCostGL.MaxLength = 30
                Me.columnPaymentRef.AllowDBNull = false
                Me.columnPaymentRef.MaxLength = 20
                Me.columnVoucherNo.AllowDBNull = false
                Me.columnVoucherNo.MaxLength = 20
                Me.columnTrialBalanceRef.AllowDBNull = false
                Me.columnTrialBalanceRef.MaxLength = 6
                Me.columnReversalFlag.AllowDBNull = false
                Me.columnRoundAdj.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' From qTrnCode onward only MaxLength is set. These columns keep the default
                ' AllowDBNull = True, a row can be added with them still DBNull, and code reading
                ' their raw values must allow for DBNull.Value.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.MaxLength = 3
                ' SettleID has the same 19-character limit as qSettleID but no unique constraint,
                ' so several rows may share one SettleID.
                Me.columnSettleID.MaxLength = 19
                Me.columnSettleGroup.MaxLength = 50
                Me.columnqVoucherID.MaxLength = 100
                Me.columnMasterBuyID.MaxLength = 26
                Me.columnqCDSAcc.MaxLength = 19
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnSettCurrency.MaxLength = 3
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnPaymentEntity.MaxLength = 20
                Me.columnqStockCode.MaxLength = 50
                Me.columnContractNote.MaxLength = 20
                Me.columnAccSCControl.MaxLength = 30
                Me.columnAccSCNetProceed.MaxLength = 30
                Me.columnAccProceed.MaxLength = 30
                Me.columnAccCapital.MaxLength = 30
                Me.columnAccTI.MaxLength = 30
                Me.columnAccGain.MaxLength = 30
                Me.columnAccAmortAccre.MaxLength = 30
                Me.columnAccPreAcq.MaxLength = 30
                Me.columnAccExpenses.MaxLength = 30
                Me.columnAccFXGnL.MaxLength = 30
                Me.columnMarriedDeal.MaxLength = 3
                Me.columnCustodianCode.MaxLength = 20
                Me.columnCustDebitGL.MaxLength = 30
                Me.columnCustCreditGL.MaxLength = 30
                Me.columnCustSettleID.MaxLength = 19
                Me.columnCustCurrency.MaxLength = 3
                ' qMasterID has the same 26-character limit as MasterBuyID.
                Me.columnqMasterID.MaxLength = 26
                Me.columnqEvtDeclareID.MaxLength = 20
                Me.columnParcelID.MaxLength = 50
                Me.columnDealerKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that has this table's columns but is not yet in Rows. It is
            ''' not checked against the primary key or the non-null rules until it is added. Use
            ''' this instead of constructing the row class directly, because its constructor needs
            ''' the DataRowBuilder that the table supplies.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexSettTranRow() As pLorvoVexSettTranRow
                ' The cast holds because NewRowFromBuilder below always creates pLorvoVexSettTranRow.
                Return CType(Me.NewRow,pLorvoVexSettTranRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this for every row it creates, including rows loaded from
            ''' XML or merged in. That is why every row in this table is a pLorvoVexSettTranRow and the
            ''' casts in the event handlers below do not fail.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexSettTranRow(builder)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this type when it builds typed arrays of rows, such as the
            ''' result of Select, which lets those arrays be cast to pLorvoVexSettTranRow(). It must
            ''' name the same class that NewRowFromBuilder creates.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexSettTranRow)
            End Function
            
            ''' <summary>
            ''' Called by the base DataTable after a change has been applied to a row, covering
            ''' adds, edits, commits and rollbacks, with e.Action saying which.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event, so its handlers run before
                ' those of pLorvoVexSettTranRowChanged; without this call RowChanged would never
                ' fire.
                MyBase.OnRowChanged(e)
                ' pLorvoVexSettTranRowChangedEvent is the backing field Visual Basic creates for
                ' the event. It is Nothing while no handler is attached, and in that case no
                ' pLorvoVexSettTranRowChangeEvent object is built.
                If (Not (Me.pLorvoVexSettTranRowChangedEvent) Is Nothing) Then
                    ' Handlers receive this table as sender, plus the same row and action the base
                    ' event carried.
                    RaiseEvent pLorvoVexSettTranRowChanged(Me, New pLorvoVexSettTranRowChangeEvent(CType(e.Row,pLorvoVexSettTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Called before a change is applied. An exception thrown by a handler of RowChanging
            ''' or pLorvoVexSettTranRowChanging propagates to the code that made the change, which
            ''' is how a handler can stop it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Untyped handlers run first, then typed handlers, as in OnRowChanged.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexSettTranRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettTranRowChanging(Me, New pLorvoVexSettTranRowChangeEvent(CType(e.Row,pLorvoVexSettTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Called after a row is deleted. A committed row is now in the Deleted state, so
            ''' reading its Current values throws DeletedRowInaccessibleException and handlers must
            ''' read DataRowVersion.Original. A row that was added and never accepted becomes
            ''' Detached instead and has no Original version.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Base RowDeleted handlers run before pLorvoVexSettTranRowDeleted handlers.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexSettTranRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettTranRowDeleted(Me, New pLorvoVexSettTranRowChangeEvent(CType(e.Row,pLorvoVexSettTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Called before the delete, while the row's Current values can still be read; this is
            ''' the last event in which handlers can see them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Base RowDeleting handlers run first, then typed ones.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexSettTranRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettTranRowDeleting(Me, New pLorvoVexSettTranRowChangeEvent(CType(e.Row,pLorvoVexSettTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from Rows entirely instead of marking it Deleted. The effect is the
            ''' same as calling Delete and then AcceptChanges, so no pending delete remains for a
            ''' later update through a data adapter. Call the row's Delete method instead when the
            ''' removal has to be written back.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettTranRow(ByVal row As pLorvoVexSettTranRow)
                ' The row must belong to this table; passing a row from another table, or one not
                ' in Rows, throws.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
