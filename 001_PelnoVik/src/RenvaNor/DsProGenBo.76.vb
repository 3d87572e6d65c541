Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionTrnGetFWDTrnListRow)
            
            ''' <summary>
            ''' Builds the schema once per table instance. The order of the Columns.Add calls sets
            ''' each column's ordinal. ItemArray, LoadDataRow and any code reading by index depend
            ''' on this sequence, and adding a column in the middle shifts every later ordinal.
            ''' MappingType.Element makes each column read and write as an XML child element named
            ''' by its string. If the names differ from the element names in the data, those values
            ''' do not land in the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built with a Nothing expression, so it stores only values
                ' assigned or loaded into it, and no column in this table computes anything from
                ' another. Every column object is kept in a field so the rules later in this
                ' method can reach it. Column names must be unique within Columns, so running this
                ' method a second time on the same table throws a DuplicateNameException at the
                ' very first Add.
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                ' qTrnCode is capped further down at 2 characters and qProductType at 3, so a
                ' three-character code such as ABC fits qProductType but throws when assigned to
                ' qTrnCode. Because both are strings, they keep leading zeros, so 01 and 1 are
                ' distinct codes.
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' Remarks takes ordinal 3. Its length is effectively unbounded, yet it is still
                ' required, so a row with nothing to remark must still hold a string here, not
                ' DBNull, before Rows.Add accepts it.
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                ' SettleID shares its 19-character cap with qEventTrxID, qCDSAcc and CustSettleID,
                ' so a value copied between any two of these four never fails the length check.
                Me.columnSettleID = New Global.System.Data.DataColumn("SettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                ' SettleGroup allows 50 characters against SettleID's 19, so any SettleID value
                ' fits in SettleGroup, while a 30-character SettleGroup value would throw if
                ' copied into SettleID.
                Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                ' qVoucherID allows up to 100 characters, the widest bounded cap in the table.
                ' Only Remarks and BCC go higher.
                Me.columnqVoucherID = New Global.System.Data.DataColumn("qVoucherID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqVoucherID)
                ' MasterBuyID and qMasterID both allow 26 characters, so an ID moved between them
                ' always fits. MasterBuyID closes the opening run of eight string columns,
                ' ordinals 0 to 7.
                Me.columnMasterBuyID = New Global.System.Data.DataColumn("MasterBuyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterBuyID)
                ' Short holds -32768 to 32767, and a larger value assigned through the untyped
                ' indexer fails conversion and throws. SettFlag, ReversalFlag, CrossTrade and
                ' ContraTrade share this range.
                Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                ' qTranMethod sits at ordinal 8. Code that fills rows from an object array must
                ' put a value convertible to Short in this position. A non-numeric string there
                ' fails conversion, and the whole row is rejected.
                MyBase.Columns.Add(Me.columnqTranMethod)
                ' qFundCode is the only column capped at 15 characters, fewer than the 19 or more
                ' given to the nearby identifier columns. The cap counts every character stored,
                ' so ABC followed by a space is four characters, not three.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' qCDSAcc, ordinal 10, is the last column before the first block of six Date
                ' columns, TradeDate through RevDate at ordinals 11 to 16.
                Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                ' These Date columns keep the default DateTimeMode, UnspecifiedLocal. When the
                ' data is written as XML, each value carries the local time-zone offset, so it can
                ' shift when read on a machine in another zone.
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' A Date column stores the full date and time, so two TradeDate values on the same
                ' calendar day but with different times of day are not equal in a Select filter or
                ' a direct comparison.
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                ' RevDate closes the first Date block at ordinal 16. The other seven Date columns
                ' come later: PurchaseDate, CapProcDate and ProcessDate at 84 to 86, LCD and NCD
                ' at 89 and 90, DealerKeyInDate at 101 and KeyInDate at 103, thirteen in all.
                Me.columnRevDate = New Global.System.Data.DataColumn("RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                ' qAssetAccType is capped at 3 characters, the same as qProductType, SettCurrency,
                ' MarriedDeal, CustCurrency, ZeroRatePriceOK and ValMethod.
                Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                ' qCPCode allows 20 characters, like qBankAccNo, PaymentEntity, ContractNote,
                ' CustodianCode, qEvtDeclareID, DealerKeyInBy and KeyInBy, so values move between
                ' these eight columns without a length failure.
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' TranPrice opens a run of four Double columns, ordinals 19 to 22. A Double
                ' accepts NaN and the infinities. These are real values rather than DBNull, so the
                ' AllowDBNull rules below let them through.
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                ' Name lookups in Columns fall back to a case-insensitive match, so
                ' Columns("FTranRefPrice") still finds fTranRefPrice. XML element names are
                ' matched exactly, so only the lowercase f spelling loads from XML.
                Me.columnfTranRefPrice = New Global.System.Data.DataColumn("fTranRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                ' WSPrice and WSYTM sit at ordinals 21 and 22, and WSProfit and WSSettledValue
                ' right after them switch to Decimal, so the four WS columns do not share one
                ' numeric type.
                Me.columnWSPrice = New Global.System.Data.DataColumn("WSPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSPrice)
                Me.columnWSYTM = New Global.System.Data.DataColumn("WSYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSYTM)
                ' Prices, yields and exchange rates above are Double, while money amounts from
                ' here on are Decimal. Moving a value between them needs an explicit conversion
                ' and brings binary rounding. For example, 0.1 + 0.2 as Double is
                ' 0.30000000000000004, but as Decimal it is exactly 0.3.
                Me.columnWSProfit = New Global.System.Data.DataColumn("WSProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' WSProfit, ordinal 23, is the first Decimal column. Decimal keeps 28 to 29
                ' significant digits, so an amount such as 12345678901234567.89 is held exactly. A
                ' Double keeps only about 15 to 17 digits and would round away the cents.
                MyBase.Columns.Add(Me.columnWSProfit)
                Me.columnWSSettledValue = New Global.System.Data.DataColumn("WSSettledValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSSettledValue)
                ' SettCurrency matches the 3-character cap of CustCurrency at ordinal 78, so a
                ' currency code copied between the two always fits.
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnPaymentEntity = New Global.System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                ' qStockCode allows 50 characters, as do SettleGroup, ParcelID, SellParcelID and
                ' ValCode.
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnContractNote = New Global.System.Data.DataColumn("ContractNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContractNote)
                ' ExchgRateSF switches back to Double after the Decimal WSProfit and
                ' WSSettledValue, and it and the three yield columns after it fill ordinals 30 to
                ' 33. In Visual Basic, multiplying a Decimal amount by this rate yields a Double,
                ' so the product carries binary rounding unless it is converted back with CDec.
                Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnTranYTM = New Global.System.Data.DataColumn("TranYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranYTM)
                Me.columnSellYTM = New Global.System.Data.DataColumn("SellYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSellYTM)
                Me.columnAmortYTM = New Global.System.Data.DataColumn("AmortYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortYTM)
                ' UnitFaceValue through SCGrossProceed, ordinals 34 to 41, are eight Decimal
                ' columns in a row with no Double between them.
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCummFV = New Global.System.Data.DataColumn("CummFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummFV)
                Me.columnBaseMasterUnits = New Global.System.Data.DataColumn("BaseMasterUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseMasterUnits)
                Me.columnExFaceValue = New Global.System.Data.DataColumn("ExFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                ' CostSC and CostFC are separate stored values. No column here has an expression,
                ' so nothing in the table keeps them consistent with each other or with
                ' ExchgRateSF.
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCummCost = New Global.System.Data.DataColumn("CummCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCost)
                Me.columnSCGrossProceed = New Global.System.Data.DataColumn("SCGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                ' From here on, each Decimal Tran amount is followed by a string Acc column of at
                ' most 30 characters. The pairs are TranSCControl with AccSCControl, SCNetProceed
                ' with AccSCNetProceed, TranProceed with AccProceed, TranBuyCapital with
                ' AccCapital, TranIncome with AccTI, and so on through TranFXGnL with AccFXGnL.
                Me.columnTranSCControl = New Global.System.Data.DataColumn("TranSCControl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' TranSCControl takes ordinal 42. The ten pairs fill ordinals 42 to 61, with
                ' amounts at even positions and account codes at odd ones. Stepping through
                ' ItemArray by twos from 42 to 60 visits only the amounts, and from 43 to 61 only
                ' the account codes.
                MyBase.Columns.Add(Me.columnTranSCControl)
                ' Each of the ten Acc columns is a required string capped at 30, the same cap as
                ' CustDebitGL and CustCreditGL. An account code that fits one of these twelve
                ' columns therefore fits all of them.
                Me.columnAccSCControl = New Global.System.Data.DataColumn("AccSCControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCControl)
                Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnAccSCNetProceed = New Global.System.Data.DataColumn("AccSCNetProceed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCNetProceed)
                Me.columnTranProceed = New Global.System.Data.DataColumn("TranProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranProceed)
                Me.columnAccProceed = New Global.System.Data.DataColumn("AccProceed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccProceed)
                ' Not every pair shares a stem. TranBuyCapital goes with AccCapital, TranIncome
                ' with AccTI and TranGains with AccGain, so code that finds an account column by
                ' swapping the Tran prefix for Acc would miss these three.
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
                Me.columnTranPreAcq = New Global.System.Data.DataColumn("TranPreAcq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPreAcq)
                Me.columnAccPreAcq = New Global.System.Data.DataColumn("AccPreAcq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccPreAcq)
                Me.columnTranExpenses = New Global.System.Data.DataColumn("TranExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranExpenses)
                Me.columnAccExpenses = New Global.System.Data.DataColumn("AccExpenses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccExpenses)
                Me.columnTranFXGnL = New Global.System.Data.DataColumn("TranFXGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranFXGnL)
                Me.columnAccFXGnL = New Global.System.Data.DataColumn("AccFXGnL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccFXGnL)
                ' MarriedDeal, ordinal 62, is a string capped at 3 characters rather than a
                ' Boolean or number, so whatever markers it holds are compared as text.
                Me.columnMarriedDeal = New Global.System.Data.DataColumn("MarriedDeal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarriedDeal)
                ' BrokerageFee through CustodianFeeFC form a block of eleven required Decimal
                ' columns, ordinals 63 to 73. They have no default value, so a trade with no fee
                ' of some kind still needs 0 assigned to that column before the row can be added.
                Me.columnBrokerageFee = New Global.System.Data.DataColumn("BrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFee)
                Me.columnClearingFee = New Global.System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearingFee)
                Me.columnStampDuty = New Global.System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDuty)
                Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherFee)
                Me.columnVAT = New Global.System.Data.DataColumn("VAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnVATF = New Global.System.Data.DataColumn("VATF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVATF)
                Me.columnSalesTax = New Global.System.Data.DataColumn("SalesTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalesTax)
                Me.columnTransactionLevy = New Global.System.Data.DataColumn("TransactionLevy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionLevy)
                Me.columnGSTRevCharge = New Global.System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRevCharge)
                ' CustodianFeeCC and CustodianFeeFC are two independent amounts. As with CostSC
                ' and CostFC, no column expression ties one to the other.
                Me.columnCustodianFeeCC = New Global.System.Data.DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeCC)
                Me.columnCustodianFeeFC = New Global.System.Data.DataColumn("CustodianFeeFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeFC)
                ' CustodianCode, ordinal 74, begins five custodian string columns that end with
                ' CustCurrency at ordinal 78.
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
                ' SettFlag and ReversalFlag, ordinals 79 and 80, are numeric, so tests against
                ' them compare numbers, not text as for the string flag columns later on.
                Me.columnSettFlag = New Global.System.Data.DataColumn("SettFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettFlag)
                Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnTrialBalanceRef = New Global.System.Data.DataColumn("TrialBalanceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqEvtDeclareID = New Global.System.Data.DataColumn("qEvtDeclareID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtDeclareID)
                ' PurchaseDate, CapProcDate and ProcessDate, ordinals 84 to 86, form the second
                ' Date block, and like the first each is required.
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnCapProcDate = New Global.System.Data.DataColumn("CapProcDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapProcDate)
                Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessDate)
                ' CrossTrade and ContraTrade, ordinals 87 and 88, complete the five Short columns
                ' together with qTranMethod, SettFlag and ReversalFlag.
                Me.columnCrossTrade = New Global.System.Data.DataColumn("CrossTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrossTrade)
                Me.columnContraTrade = New Global.System.Data.DataColumn("ContraTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContraTrade)
                Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                ' ParcelID and SellParcelID are both capped at 50, so a ParcelID value copied into
                ' SellParcelID always fits.
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnSellParcelID = New Global.System.Data.DataColumn("SellParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSellParcelID)
                ' CshRollOverFlag, ShortSellStatus and CshTrnAccruedValuation are Integer, unlike
                ' the Short flag columns. A value copied from one of these into a Short column
                ' throws once it passes 32767.
                Me.columnCshRollOverFlag = New Global.System.Data.DataColumn("CshRollOverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' CshRollOverFlag and ShortSellStatus sit at ordinals 93 and 94.
                ' CshTrnAccruedValuation stands apart at 97, after qInvType and BCC.
                MyBase.Columns.Add(Me.columnCshRollOverFlag)
                Me.columnShortSellStatus = New Global.System.Data.DataColumn("ShortSellStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortSellStatus)
                Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnCshTrnAccruedValuation = New Global.System.Data.DataColumn("CshTrnAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshTrnAccruedValuation)
                ' ParcelAveFlag, ZeroRatePriceOK and ValMethod are strings capped at 10, 3 and 3
                ' characters, not numbers. Tests against them compare text, and a longer value
                ' throws on assignment.
                Me.columnParcelAveFlag = New Global.System.Data.DataColumn("ParcelAveFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelAveFlag)
                Me.columnZeroRatePriceOK = New Global.System.Data.DataColumn("ZeroRatePriceOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnZeroRatePriceOK)
                Me.columnValMethod = New Global.System.Data.DataColumn("ValMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                ' DealerKeyInDate and DealerKeyInBy, ordinals 101 and 102, mirror KeyInDate and
                ' KeyInBy at 103 and 104. In each pair the Date is followed by a required string
                ' of up to 20 characters.
                Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' ValCode is added last, at ordinal 105, so ItemArray holds 106 values.
                ' LoadDataRow throws on an array longer than 106. A shorter array leaves the
                ' trailing columns at DBNull, and the required ones among them then reject the
                ' row.
                Me.columnValCode = New Global.System.Data.DataColumn("ValCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValCode)
                ' Passing True makes this unique constraint the table's primary key. Rows.Find
                ' therefore looks rows up by qEventTrxID, and adding a second row with an existing
                ' qEventTrxID throws a ConstraintException. Constraints.Contains or Remove need
                ' the name Constraint1 to find it.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' A primary key already forbids nulls and duplicates. These two settings put the
                ' same rules on the column itself.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength is checked when a string is assigned. A 20-character qEventTrxID
                ' throws an ArgumentException rather than being cut to 19, and the same holds for
                ' every string MaxLength below. It plays no part for the numeric and Date columns.
                Me.columnqEventTrxID.MaxLength = 19
                ' Every column except ValCode rejects DBNull, and none is given a DefaultValue. A
                ' row created by NewRow starts with all of them as DBNull, and Rows.Add throws a
                ' NoNullAllowedException if any is still unset. Every required column must be
                ' filled before the row is added.
                Me.columnqTrnCode.AllowDBNull = false
                ' The caps are set while the table is still empty. Lowering a cap later on a table
                ' whose rows already hold longer strings throws an ArgumentException while
                ' constraints are enforced. With this cap of 2, AB is accepted and ABC throws.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Int32.MaxValue, so Remarks has no practical length limit. BCC is
                ' set the same way further down.
                Me.columnRemarks.MaxLength = 2147483647
                ' SettleID is required but not unique. Only qEventTrxID carries a uniqueness rule,
                ' so any number of rows may share a SettleID, a qVoucherID or any other value.
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                Me.columnqVoucherID.AllowDBNull = false
                Me.columnqVoucherID.MaxLength = 100
                Me.columnMasterBuyID.AllowDBNull = false
                Me.columnMasterBuyID.MaxLength = 26
                Me.columnqTranMethod.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCDSAcc.AllowDBNull = false
                Me.columnqCDSAcc.MaxLength = 19
                ' Every Date column is required too. A Visual Basic Date variable left as Nothing
                ' holds 1 January 0001, not DBNull, so it passes this check unnoticed.
                Me.columnTradeDate.AllowDBNull = false
                ' Each Date rule stands alone, so a row can be refused for a missing ValueDate
                ' even when the TradeDate set before it is valid. The NoNullAllowedException
                ' message names the column that was still DBNull.
                Me.columnValueDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnRevDate.AllowDBNull = false
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                ' Zero counts as a value, so a TranPrice of 0 passes this check and only DBNull is
                ' rejected. No range rule is set on any numeric column, so negative prices are
                ' stored too.
                Me.columnTranPrice.AllowDBNull = false
                Me.columnfTranRefPrice.AllowDBNull = false
                Me.columnWSPrice.AllowDBNull = false
                Me.columnWSYTM.AllowDBNull = false
                Me.columnWSProfit.AllowDBNull = false
                Me.columnWSSettledValue.AllowDBNull = false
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
                Me.columnSellYTM.AllowDBNull = false
                Me.columnAmortYTM.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCummFV.AllowDBNull = false
                Me.columnBaseMasterUnits.AllowDBNull = false
                Me.columnExFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnCummCost.AllowDBNull = false
                Me.columnSCGrossProceed.AllowDBNull = false
                ' Both halves of each amount and account pair are required, so a pair whose amount
                ' is 0 still needs an account string before the row can be added.
                Me.columnTranSCControl.AllowDBNull = false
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
                ' TrialBalanceRef is the only column capped at 6 characters: ABCDEF is stored, and
                ' ABCDEFG throws.
                Me.columnTrialBalanceRef.AllowDBNull = false
                Me.columnTrialBalanceRef.MaxLength = 6
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 26
                Me.columnqEvtDeclareID.AllowDBNull = false
                Me.columnqEvtDeclareID.MaxLength = 20
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnCapProcDate.AllowDBNull = false
                Me.columnProcessDate.AllowDBNull = false
                Me.columnCrossTrade.AllowDBNull = false
                Me.columnContraTrade.AllowDBNull = false
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnSellParcelID.AllowDBNull = false
                Me.columnSellParcelID.MaxLength = 50
                ' CshRollOverFlag, ShortSellStatus and CshTrnAccruedValuation are required as
                ' well, so 0 must be assigned explicitly where no other value applies.
                Me.columnCshRollOverFlag.AllowDBNull = false
                Me.columnShortSellStatus.AllowDBNull = false
                ' qInvType and ParcelAveFlag share a 10-character cap.
                Me.columnqInvType.AllowDBNull = false
                Me.columnqInvType.MaxLength = 10
                ' BCC gets the same Int32.MaxValue cap as Remarks, so for these two columns only
                ' the null rule limits what they hold.
                Me.columnBCC.AllowDBNull = false
                Me.columnBCC.MaxLength = 2147483647
                Me.columnCshTrnAccruedValuation.AllowDBNull = false
                Me.columnParcelAveFlag.AllowDBNull = false
                Me.columnParcelAveFlag.MaxLength = 10
                Me.columnZeroRatePriceOK.AllowDBNull = false
                Me.columnZeroRatePriceOK.MaxLength = 3
                Me.columnValMethod.AllowDBNull = false
                Me.columnValMethod.MaxLength = 3
                Me.columnDealerKeyInDate.AllowDBNull = false
                Me.columnDealerKeyInBy.AllowDBNull = false
                Me.columnDealerKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' ValCode is the only column left nullable. Because it is read-only, it can be
                ' filled on a detached row or by loading data. Assigning it on a row already in
                ' the table throws a ReadOnlyException.
                Me.columnValCode.ReadOnly = true
                ' This is the last rule set. After it the schema is complete, with 106 columns at
                ' ordinals 0 to 105.
                Me.columnValCode.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row built on this table's schema. It is not yet in Rows, so
            ''' Rows.Find does not see it and Rows.Count stays the same until Rows.Add. Rows.Add
            ''' then raises the changing and changed events below with DataRowAction.Add. Every
            ''' column, ValCode included, starts as DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionTrnGetFWDTrnListRow() As pvLorvoVexPositionTrnGetFWDTrnListRow
                ' NewRow creates the row through NewRowFromBuilder below, so the object is already
                ' of the typed row class and this cast cannot fail.
                Return CType(Me.NewRow,pvLorvoVexPositionTrnGetFWDTrnListRow)
            End Function
            
            ''' <summary>
            ''' The DataTable calls this for each row it creates, whether through NewRow,
            ''' LoadDataRow, Rows.Add with a value array or reading XML. Every row in the table is
            ''' therefore of the typed class, and the casts in the event methods below hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Passing the builder on ties the new row to this table. Adding that row to
                ' another table's Rows throws an ArgumentException, so rows move between tables
                ' through ImportRow or LoadDataRow instead.
                Return New pvLorvoVexPositionTrnGetFWDTrnListRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the DataTable base for the places where it needs the
            ''' row type. It names the same class that NewRowFromBuilder constructs, which keeps the
            ''' two in step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvLorvoVexPositionTrnGetFWDTrnListRow)
            End Function
            
            ''' <summary>
            ''' DebuggerNonUserCode on these members lets the debugger, with Just My Code turned on,
            ''' step over them, so stepping into a row change lands in the attached handlers instead
            ''' of here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the untyped RowChanged event run
                ' before the typed event. This event fires after the change is applied, and
                ' e.Action tells whether the row was added, changed, committed or rolled back. The
                ' null check skips building the event arguments when nothing is attached.
                MyBase.OnRowChanged(e)
                ' The field tested here is the delegate Visual Basic creates behind the declared
                ' event, named after it with an Event suffix. It is Nothing until a first handler
                ' is attached, and again once the last one is removed.
                If (Not (Me.pvLorvoVexPositionTrnGetFWDTrnListRowChangedEvent) Is Nothing) Then
                    ' Handlers receive this table as sender and the row already cast to the typed
                    ' class. e.Action is passed on unchanged, for example DataRowAction.Add after
                    ' Rows.Add or DataRowAction.Commit after AcceptChanges.
                    RaiseEvent pvLorvoVexPositionTrnGetFWDTrnListRowChanged(Me, New pvLorvoVexPositionTrnGetFWDTrnListRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnGetFWDTrnListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This event fires before the change is applied. An exception thrown by a handler
                ' here propagates to the code that made the change. As above, untyped handlers run
                ' before the typed event.
                MyBase.OnRowChanging(e)
                ' Tests the delegate behind the changing event the same way. When no typed handler
                ' is attached, only the untyped handlers reached through the base call run.
                If (Not (Me.pvLorvoVexPositionTrnGetFWDTrnListRowChangingEvent) Is Nothing) Then
                    ' Handlers see the action the change will carry, such as DataRowAction.Change
                    ' for an edited field. Throwing here, for example to refuse a negative fee,
                    ' stops the change from being applied.
                    RaiseEvent pvLorvoVexPositionTrnGetFWDTrnListRowChanging(Me, New pvLorvoVexPositionTrnGetFWDTrnListRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnGetFWDTrnListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' When this runs, the row is already deleted, and reading its current values
                ' throws a DeletedRowInaccessibleException. Handlers must read through
                ' DataRowVersion.Original.
                MyBase.OnRowDeleted(e)
                ' Delete on an Added row that was never committed removes it from Rows at once. An
                ' Unchanged or Modified row stays in Rows with RowState Deleted until
                ' AcceptChanges removes it or RejectChanges restores it.
                If (Not (Me.pvLorvoVexPositionTrnGetFWDTrnListRowDeletedEvent) Is Nothing) Then
                    ' e.Action here is DataRowAction.Delete, and the typed row handed to handlers
                    ' is the same object the caller deleted.
                    RaiseEvent pvLorvoVexPositionTrnGetFWDTrnListRowDeleted(Me, New pvLorvoVexPositionTrnGetFWDTrnListRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnGetFWDTrnListRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
