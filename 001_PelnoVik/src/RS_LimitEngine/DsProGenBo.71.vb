' Defines the schema of one table of transaction rows inside the typed data set. InitClass creates
' each column with its .NET type and appends it to the base table's column collection in a fixed
' order. It then makes qEventTrxID the primary key through a unique constraint. Finally it sets
' every column to reject DBNull and gives every text column a maximum length. Option Strict Off
' lets implicit narrowing conversions and late binding compile anywhere in this file, while Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetTrnMstExtRow)
        
        ''' <summary>
        ''' InitClass builds the schema in two passes: it first creates and appends every
        ''' DataColumn, then applies the key constraint and the per-column limits. The order matters
        ''' because the constraint and the limits act on column objects that must already belong to
        ''' the table. Running the method a second time on the same table fails at the first
        ''' Columns.Add with a duplicate-name exception, so it builds a table's columns only once.
        ''' DebuggerNonUserCode makes the debugger step over this body instead of stopping inside
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created from a name, a type, no expression (Nothing) and
            ' MappingType.Element, so it stores its own value instead of computing one, and it is
            ' written as an XML element when the data set is serialized. The order in which
            ' columns are added sets their ordinals, and ItemArray and positional loads such as
            ' LoadDataRow use that order. Inserting a column in the middle shifts every later
            ' ordinal. Name-based loading matches on the name string given here, so renaming it
            ' breaks that match.
            Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Adding the column to MyBase.Columns attaches it to this table. The field keeps a
            ' reference to it, so the second pass can set its limits without looking it up by
            ' name.
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnSettleID = New DataColumn("SettleID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleID)
            Me.columnSettleGroup = New DataColumn("SettleGroup", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGroup)
            ' qVoucherID is later capped at 100 characters, the widest bounded text column here,
            ' while SettleGroup before it allows 50.
            Me.columnqVoucherID = New DataColumn("qVoucherID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqVoucherID)
            Me.columnMasterBuyID = New DataColumn("MasterBuyID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterBuyID)
            ' qTranMethod is Short, a 16-bit integer covering -32768 to 32767. Storing 40000 here
            ' cannot be converted to that range and raises an exception instead of wrapping
            ' around.
            Me.columnqTranMethod = New DataColumn("qTranMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranMethod)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCDSAcc = New DataColumn("qCDSAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCDSAcc)
            ' Date columns hold System.DateTime values. TradeDate through RevDate, like every
            ' other date column below, are later made non-nullable, so a missing date has to
            ' become a concrete DateTime before the row is stored.
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnRevDate = New DataColumn("RevDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevDate)
            Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            ' TranPrice and the other price, yield and rate columns use Double, a binary floating
            ' type. Decimal fractions such as 0.1 are therefore stored only approximately, and
            ' exact equality tests on these values can miss by a tiny amount.
            Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnfTranRefPrice = New DataColumn("fTranRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfTranRefPrice)
            Me.columnWSPrice = New DataColumn("WSPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSPrice)
            Me.columnWSYTM = New DataColumn("WSYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSYTM)
            ' WSProfit and the other amount columns use Decimal, which stores base-10 fractions
            ' exactly. For example, 0.1 + 0.2 gives exactly 0.3 here, whereas the same sum in the
            ' Double columns above gives 0.30000000000000004.
            Me.columnWSProfit = New DataColumn("WSProfit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSProfit)
            Me.columnWSSettledValue = New DataColumn("WSSettledValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSSettledValue)
            Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnPaymentEntity = New DataColumn("PaymentEntity", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntity)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnContractNote = New DataColumn("ContractNote", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractNote)
            Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnTranYTM = New DataColumn("TranYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranYTM)
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCummFV = New DataColumn("CummFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummFV)
            Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnCummCost = New DataColumn("CummCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummCost)
            Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCGrossProceed)
            Me.columnTranSCControl = New DataColumn("TranSCControl", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranSCControl)
            ' AccSCControl is a String, while TranSCControl before it is a Decimal. Through
            ' AccFXGnL, each Decimal Tran or SC amount is followed by an Acc text column, and each
            ' of those text columns is later capped at 30 characters. Changing the type of one
            ' member of a pair leaves the other unchanged.
            Me.columnAccSCControl = New DataColumn("AccSCControl", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccSCControl)
            Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCNetProceed)
            Me.columnAccSCNetProceed = New DataColumn("AccSCNetProceed", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccSCNetProceed)
            Me.columnTranProceed = New DataColumn("TranProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranProceed)
            Me.columnAccProceed = New DataColumn("AccProceed", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccProceed)
            Me.columnTranBuyCapital = New DataColumn("TranBuyCapital", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranBuyCapital)
            Me.columnAccCapital = New DataColumn("AccCapital", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccCapital)
            Me.columnTranIncome = New DataColumn("TranIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranIncome)
            Me.columnAccTI = New DataColumn("AccTI", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccTI)
            Me.columnTranGains = New DataColumn("TranGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranGains)
            Me.columnAccGain = New DataColumn("AccGain", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccGain)
            Me.columnTranAmortAccre = New DataColumn("TranAmortAccre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranAmortAccre)
            Me.columnAccAmortAccre = New DataColumn("AccAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccAmortAccre)
            Me.columnTranPreAcq = New DataColumn("TranPreAcq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPreAcq)
            Me.columnAccPreAcq = New DataColumn("AccPreAcq", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccPreAcq)
            Me.columnTranExpenses = New DataColumn("TranExpenses", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranExpenses)
            Me.columnAccExpenses = New DataColumn("AccExpenses", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccExpenses)
            Me.columnTranFXGnL = New DataColumn("TranFXGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranFXGnL)
            Me.columnAccFXGnL = New DataColumn("AccFXGnL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccFXGnL)
            Me.columnMarriedDeal = New DataColumn("MarriedDeal", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarriedDeal)
            ' The eleven columns from BrokerageFee to CustodianFeeFC are all Decimal and all later
            ' made non-nullable, so a row with no fee must hold 0 rather than DBNull.
            Me.columnBrokerageFee = New DataColumn("BrokerageFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFee)
            Me.columnClearingFee = New DataColumn("ClearingFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearingFee)
            Me.columnStampDuty = New DataColumn("StampDuty", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDuty)
            Me.columnOtherFee = New DataColumn("OtherFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFee)
            Me.columnVAT = New DataColumn("VAT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT)
            Me.columnVATF = New DataColumn("VATF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATF)
            Me.columnSalesTax = New DataColumn("SalesTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTax)
            Me.columnTransactionLevy = New DataColumn("TransactionLevy", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionLevy)
            Me.columnGSTRevCharge = New DataColumn("GSTRevCharge", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevCharge)
            Me.columnCustodianFeeCC = New DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeCC)
            Me.columnCustodianFeeFC = New DataColumn("CustodianFeeFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeFC)
            ' CustodianCode and the custodian ledger, settlement and currency columns after it are
            ' text, with caps later set to 20, 30, 30, 19 and 3 characters.
            Me.columnCustodianCode = New DataColumn("CustodianCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnCustDebitGL = New DataColumn("CustDebitGL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustDebitGL)
            Me.columnCustCreditGL = New DataColumn("CustCreditGL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustCreditGL)
            Me.columnCustSettleID = New DataColumn("CustSettleID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustSettleID)
            Me.columnCustCurrency = New DataColumn("CustCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustCurrency)
            ' SettFlag and ReversalFlag are Short, as are CrossTrade, ContraTrade and RecalcTran
            ' further down, whereas CshRollOverFlag, ShortSellStatus and CshTrnAccruedValuation
            ' are Integer. Reading them through the untyped indexer yields a boxed Int16 or Int32
            ' to match. A DirectCast to the other width therefore throws, although CType converts.
            Me.columnSettFlag = New DataColumn("SettFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettFlag)
            Me.columnReversalFlag = New DataColumn("ReversalFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalFlag)
            Me.columnTrialBalanceRef = New DataColumn("TrialBalanceRef", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrialBalanceRef)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqEvtDeclareID = New DataColumn("qEvtDeclareID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEvtDeclareID)
            ' PurchaseDate, CapProcDate and ProcessDate follow the same rule as every date column:
            ' no length setting, and no DBNull once the second pass runs.
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnCapProcDate = New DataColumn("CapProcDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapProcDate)
            Me.columnProcessDate = New DataColumn("ProcessDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDate)
            Me.columnCrossTrade = New DataColumn("CrossTrade", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrossTrade)
            Me.columnContraTrade = New DataColumn("ContraTrade", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContraTrade)
            ' LCD and NCD are two more non-nullable Date columns. Like the others, they keep no
            ' separate marker for a date that was never provided.
            Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            ' CshRollOverFlag and ShortSellStatus use Integer, a 32-bit range, so values outside
            ' the Short range that the other flag columns impose are accepted here.
            Me.columnCshRollOverFlag = New DataColumn("CshRollOverFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshRollOverFlag)
            Me.columnShortSellStatus = New DataColumn("ShortSellStatus", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortSellStatus)
            Me.columnqInvType = New DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnBCC = New DataColumn("BCC", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            ' DealerKeyInDate and KeyInDate each sit beside a text column capped at 20 characters,
            ' DealerKeyInBy and KeyInBy.
            Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnFixedRate = New DataColumn("FixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedRate)
            Me.columnFloatRate = New DataColumn("FloatRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloatRate)
            Me.columnFloatIndex = New DataColumn("FloatIndex", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloatIndex)
            ' Frequency and DayCountBasis are Integer, while the rates around them, FixedRate,
            ' FloatRate and later SecFixedRate, are Double.
            Me.columnFrequency = New DataColumn("Frequency", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnDayCountBasis = New DataColumn("DayCountBasis", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayCountBasis)
            Me.columnSecondCurrency = New DataColumn("SecondCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondCurrency)
            Me.columnValCode = New DataColumn("ValCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCode)
            Me.columnMstWSPrice = New DataColumn("MstWSPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMstWSPrice)
            Me.columnSecFixedRate = New DataColumn("SecFixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFixedRate)
            Me.columnSecFloatIndex = New DataColumn("SecFloatIndex", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFloatIndex)
            Me.columnDerType = New DataColumn("DerType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDerType)
            ' SecondPrincipal and, further down, BaseMasterUnits and ExFaceValue are Decimal, so
            ' they keep exact base-10 values like the other amounts.
            Me.columnSecondPrincipal = New DataColumn("SecondPrincipal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondPrincipal)
            Me.columnUnderlyingAsset = New DataColumn("UnderlyingAsset", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnderlyingAsset)
            Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfPriceMultiple)
            Me.columnSellYTM = New DataColumn("SellYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellYTM)
            Me.columnAmortYTM = New DataColumn("AmortYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortYTM)
            Me.columnBaseMasterUnits = New DataColumn("BaseMasterUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseMasterUnits)
            Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExFaceValue)
            Me.columnSettMode = New DataColumn("SettMode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettMode)
            Me.columnSCTranNetProceed = New DataColumn("SCTranNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTranNetProceed)
            Me.columnSCNetInvAmt = New DataColumn("SCNetInvAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCNetInvAmt)
            Me.columnSellParcelID = New DataColumn("SellParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellParcelID)
            Me.columnCshTrnAccruedValuation = New DataColumn("CshTrnAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshTrnAccruedValuation)
            ' ParcelAveFlag and ZeroRatePriceOK are flags stored as text, capped later at 10 and 3
            ' characters, unlike the numeric flag columns above.
            Me.columnParcelAveFlag = New DataColumn("ParcelAveFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelAveFlag)
            Me.columnZeroRatePriceOK = New DataColumn("ZeroRatePriceOK", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroRatePriceOK)
            Me.columnValMethod = New DataColumn("ValMethod", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValMethod)
            Me.columnRecalcTran = New DataColumn("RecalcTran", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecalcTran)
            ' A rate and an amount sit side by side here and again at BaseCommRate and
            ' BaseCommAmt. The rate is Double and the amount is Decimal, so converting one into
            ' the other moves between floating and exact representations.
            Me.columnUPFrCharRate = New DataColumn("UPFrCharRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPFrCharRate)
            Me.columnUPFrCharAmt = New DataColumn("UPFrCharAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPFrCharAmt)
            Me.columnCpgUpFrAmt = New DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgUpFrAmt)
            Me.columnBaseCommRate = New DataColumn("BaseCommRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommRate)
            Me.columnBaseCommAmt = New DataColumn("BaseCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommAmt)
            Me.columnCpgCommAmt = New DataColumn("CpgCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgCommAmt)
            Me.columnServiceFee = New DataColumn("ServiceFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceFee)
            Me.columnReleaseControl = New DataColumn("ReleaseControl", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleaseControl)
            Me.columnHWM = New DataColumn("HWM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHWM)
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnTotalComm = New DataColumn("TotalComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalComm)
            ' CapValue is the last column added, so it has the highest ordinal. A column appended
            ' after it leaves every existing ordinal unchanged.
            Me.columnCapValue = New DataColumn("CapValue", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapValue)
            ' Constraint1 covers qEventTrxID alone, and its True argument makes it the primary
            ' key. This sets the table's PrimaryKey array, so Rows.Find can look a row up by that
            ' value. While constraints are enforced, adding a second row with an existing key
            ' raises a ConstraintException; for example, a second row keyed "T1" fails after a
            ' first "T1".
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
            ' Making the column the primary key already forbids DBNull and forces uniqueness, so
            ' these two lines agree with the constraint. Setting Unique on its own would also keep
            ' the column required and unique without that constraint line.
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            ' Text limits are checked when a value is stored. qEventTrxID takes up to 19
            ' characters, so a 19-character ID is accepted and a 20-character one raises an
            ' ArgumentException. SettleID, qCDSAcc and CustSettleID share the same 19-character
            ' cap.
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqTrnCode.AllowDBNull = false
            ' qTrnCode allows 2 characters and qProductType 3. A three-letter transaction code
            ' such as "ABC" is therefore rejected, so a wider source value needs this limit raised
            ' as well.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            ' Every column in this method is set non-nullable. A new row starts with DBNull in
            ' each column, so all of them must be assigned before the row is added while
            ' constraints are enforced. Otherwise the add fails with a NoNullAllowedException.
            Me.columnRemarks.AllowDBNull = false
            ' 2147483647 is Int32.MaxValue, the largest value MaxLength accepts. Remarks, like BCC
            ' further down, therefore has no practical length cap beyond memory.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnSettleID.AllowDBNull = false
            Me.columnSettleID.MaxLength = 19
            Me.columnSettleGroup.AllowDBNull = false
            Me.columnSettleGroup.MaxLength = 50
            Me.columnqVoucherID.AllowDBNull = false
            Me.columnqVoucherID.MaxLength = 100
            Me.columnMasterBuyID.AllowDBNull = false
            ' MasterBuyID and qMasterID further down both take up to 26 characters, so a value
            ' copied from one always fits the other.
            Me.columnMasterBuyID.MaxLength = 26
            ' qTranMethod gets only AllowDBNull because it is numeric. MaxLength applies only to
            ' string columns, and the range of this value comes from the Short type instead.
            Me.columnqTranMethod.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCDSAcc.AllowDBNull = false
            Me.columnqCDSAcc.MaxLength = 19
            ' The date columns have no length setting. Being non-nullable, they cannot hold an
            ' empty source date, which must become a real DateTime before it is stored.
            Me.columnTradeDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnPayDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnAccDate.AllowDBNull = false
            Me.columnRevDate.AllowDBNull = false
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            ' The price and yield columns also refuse DBNull, so a row without a price must hold a
            ' number such as 0. The table keeps no separate marker that a value was never
            ' provided.
            Me.columnTranPrice.AllowDBNull = false
            Me.columnfTranRefPrice.AllowDBNull = false
            Me.columnWSPrice.AllowDBNull = false
            Me.columnWSYTM.AllowDBNull = false
            Me.columnWSProfit.AllowDBNull = false
            Me.columnWSSettledValue.AllowDBNull = false
            ' SettCurrency and CustCurrency hold at most 3 characters, while SecondCurrency below
            ' allows 4. A value copied from SecondCurrency into either of them can therefore be
            ' too long.
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnPaymentEntity.AllowDBNull = false
            Me.columnPaymentEntity.MaxLength = 20
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnContractNote.AllowDBNull = false
            Me.columnContractNote.MaxLength = 20
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnTranYTM.AllowDBNull = false
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCummFV.AllowDBNull = false
            Me.columnCostSC.AllowDBNull = false
            Me.columnCostFC.AllowDBNull = false
            Me.columnCummCost.AllowDBNull = false
            Me.columnSCGrossProceed.AllowDBNull = false
            Me.columnTranSCControl.AllowDBNull = false
            ' Each Acc text column paired with a Tran amount is capped at 30 characters, and a
            ' 31-character value is rejected on assignment. CustDebitGL and CustCreditGL further
            ' down use the same 30-character limit.
            Me.columnAccSCControl.AllowDBNull = false
            Me.columnAccSCControl.MaxLength = 30
            Me.columnSCNetProceed.AllowDBNull = false
            Me.columnAccSCNetProceed.AllowDBNull = false
            Me.columnAccSCNetProceed.MaxLength = 30
            Me.columnTranProceed.AllowDBNull = false
            Me.columnAccProceed.AllowDBNull = false
            Me.columnAccProceed.MaxLength = 30
            Me.columnTranBuyCapital.AllowDBNull = false
            Me.columnAccCapital.AllowDBNull = false
            Me.columnAccCapital.MaxLength = 30
            Me.columnTranIncome.AllowDBNull = false
            Me.columnAccTI.AllowDBNull = false
            Me.columnAccTI.MaxLength = 30
            Me.columnTranGains.AllowDBNull = false
            Me.columnAccGain.AllowDBNull = false
            Me.columnAccGain.MaxLength = 30
            Me.columnTranAmortAccre.AllowDBNull = false
            Me.columnAccAmortAccre.AllowDBNull = false
            Me.columnAccAmortAccre.MaxLength = 30
            Me.columnTranPreAcq.AllowDBNull = false
            Me.columnAccPreAcq.AllowDBNull = false
            Me.columnAccPreAcq.MaxLength = 30
            Me.columnTranExpenses.AllowDBNull = false
            Me.columnAccExpenses.AllowDBNull = false
            Me.columnAccExpenses.MaxLength = 30
            Me.columnTranFXGnL.AllowDBNull = false
            Me.columnAccFXGnL.AllowDBNull = false
            Me.columnAccFXGnL.MaxLength = 30
            ' MarriedDeal shares the 3-character cap with qProductType, qAssetAccType, DerType,
            ' ZeroRatePriceOK and ValMethod.
            Me.columnMarriedDeal.AllowDBNull = false
            Me.columnMarriedDeal.MaxLength = 3
            Me.columnBrokerageFee.AllowDBNull = false
            Me.columnClearingFee.AllowDBNull = false
            Me.columnStampDuty.AllowDBNull = false
            Me.columnOtherFee.AllowDBNull = false
            Me.columnVAT.AllowDBNull = false
            Me.columnVATF.AllowDBNull = false
            Me.columnSalesTax.AllowDBNull = false
            Me.columnTransactionLevy.AllowDBNull = false
            Me.columnGSTRevCharge.AllowDBNull = false
            Me.columnCustodianFeeCC.AllowDBNull = false
            Me.columnCustodianFeeFC.AllowDBNull = false
            Me.columnCustodianCode.AllowDBNull = false
            Me.columnCustodianCode.MaxLength = 20
            Me.columnCustDebitGL.AllowDBNull = false
            Me.columnCustDebitGL.MaxLength = 30
            Me.columnCustCreditGL.AllowDBNull = false
            Me.columnCustCreditGL.MaxLength = 30
            Me.columnCustSettleID.AllowDBNull = false
            Me.columnCustSettleID.MaxLength = 19
            Me.columnCustCurrency.AllowDBNull = false
            Me.columnCustCurrency.MaxLength = 3
            Me.columnSettFlag.AllowDBNull = false
            Me.columnReversalFlag.AllowDBNull = false
            Me.columnTrialBalanceRef.AllowDBNull = false
            ' TrialBalanceRef is limited to 6 characters, one of the tightest caps on any text
            ' column here.
            Me.columnTrialBalanceRef.MaxLength = 6
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 26
            Me.columnqEvtDeclareID.AllowDBNull = false
            ' qEvtDeclareID allows 20 characters, one more than the 19 set for qEventTrxID, so the
            ' two are not interchangeable in length.
            Me.columnqEvtDeclareID.MaxLength = 20
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnCapProcDate.AllowDBNull = false
            Me.columnProcessDate.AllowDBNull = false
            Me.columnCrossTrade.AllowDBNull = false
            Me.columnContraTrade.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnParcelID.AllowDBNull = false
            ' ParcelID and SellParcelID both allow 50 characters, so a parcel value moved from one
            ' column to the other always fits.
            Me.columnParcelID.MaxLength = 50
            Me.columnCshRollOverFlag.AllowDBNull = false
            Me.columnShortSellStatus.AllowDBNull = false
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.MaxLength = 10
            Me.columnBCC.AllowDBNull = false
            ' BCC uses the same Int32.MaxValue length as Remarks, so only these two text columns
            ' are effectively unbounded.
            Me.columnBCC.MaxLength = 2147483647
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnFixedRate.AllowDBNull = false
            Me.columnFloatRate.AllowDBNull = false
            Me.columnFloatIndex.AllowDBNull = false
            Me.columnFloatIndex.MaxLength = 15
            Me.columnFrequency.AllowDBNull = false
            Me.columnDayCountBasis.AllowDBNull = false
            Me.columnSecondCurrency.AllowDBNull = false
            ' SecondCurrency allows 4 characters, one more than the other currency columns.
            Me.columnSecondCurrency.MaxLength = 4
            Me.columnValCode.AllowDBNull = false
            Me.columnValCode.MaxLength = 50
            Me.columnMstWSPrice.AllowDBNull = false
            Me.columnSecFixedRate.AllowDBNull = false
            Me.columnSecFloatIndex.AllowDBNull = false
            Me.columnSecFloatIndex.MaxLength = 15
            Me.columnDerType.AllowDBNull = false
            Me.columnDerType.MaxLength = 3
            Me.columnSecondPrincipal.AllowDBNull = false
            Me.columnUnderlyingAsset.AllowDBNull = false
            Me.columnUnderlyingAsset.MaxLength = 50
            Me.columnfPriceMultiple.AllowDBNull = false
            Me.columnSellYTM.AllowDBNull = false
            Me.columnAmortYTM.AllowDBNull = false
            Me.columnBaseMasterUnits.AllowDBNull = false
            Me.columnExFaceValue.AllowDBNull = false
            Me.columnSettMode.AllowDBNull = false
            ' SettMode and ReleaseControl are the other 2-character text columns besides qTrnCode.
            Me.columnSettMode.MaxLength = 2
            Me.columnSCTranNetProceed.AllowDBNull = false
            Me.columnSCNetInvAmt.AllowDBNull = false
            Me.columnSellParcelID.AllowDBNull = false
            Me.columnSellParcelID.MaxLength = 50
            ' CshTrnAccruedValuation is numeric, so only the null rule applies. Its Integer type
            ' sets the accepted range.
            Me.columnCshTrnAccruedValuation.AllowDBNull = false
            Me.columnParcelAveFlag.AllowDBNull = false
            Me.columnParcelAveFlag.MaxLength = 10
            Me.columnZeroRatePriceOK.AllowDBNull = false
            Me.columnZeroRatePriceOK.MaxLength = 3
            Me.columnValMethod.AllowDBNull = false
            Me.columnValMethod.MaxLength = 3
            Me.columnRecalcTran.AllowDBNull = false
            Me.columnUPFrCharRate.AllowDBNull = false
            Me.columnUPFrCharAmt.AllowDBNull = false
            Me.columnCpgUpFrAmt.AllowDBNull = false
            Me.columnBaseCommRate.AllowDBNull = false
            Me.columnBaseCommAmt.AllowDBNull = false
            Me.columnCpgCommAmt.AllowDBNull = false
            Me.columnServiceFee.AllowDBNull = false
            Me.columnReleaseControl.AllowDBNull = false
            Me.columnReleaseControl.MaxLength = 2
            Me.columnHWM.AllowDBNull = false
            Me.columnqAgentCode.AllowDBNull = false
            ' qAgentCode is capped at 15 characters, the same as qFundCode, FloatIndex and
            ' SecFloatIndex.
            Me.columnqAgentCode.MaxLength = 15
            Me.columnTotalComm.AllowDBNull = false
            ' With this line, every column added above has AllowDBNull set to False and every text
            ' column has a MaxLength. The table therefore accepts a row only when each field holds
            ' a value of the right type within these limits.
            Me.columnCapValue.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
End Namespace
