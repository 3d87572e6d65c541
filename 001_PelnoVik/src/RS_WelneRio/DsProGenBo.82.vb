' Defines the column schema of a typed DataTable nested in the DsProGenBo DataSet, together with
' its typed row factory and row-change events. InitClass builds every column, makes qEventTrxID
' the primary key, and sets the null, length and read-only rules that each row must meet. The
' column fields stay Nothing until InitClass assigns them, so it must run before any member reads
' them. Each row the table creates goes through NewRowFromBuilder and so is the typed row class.
' That is why NewRow's result and e.Row in the change handlers can be cast to it. On each row
' change the base DataTable events fire first, then the typed events, which carry the same row and
' action.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Windows.Forms
Imports System.Xml.Serialization

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
        
        ''' <summary>
        ''' Builds the whole schema in one pass: first every column is created and added, then the
        ''' constraints and per-column rules are applied. DebuggerNonUserCode makes the debugger
        ''' step over this method under Just My Code, and GeneratedCode tags it as tool-produced, so
        ''' stepping through it needs that option turned off.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column takes its name, its .NET type, no expression (Nothing, so values are
            ' stored rather than computed), and MappingType.Element, so WriteXml emits each value
            ' as a child element of the row.
            Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Adding columns in this order fixes their ordinals: ItemArray and positional loads
            ' such as LoadDataRow match values by position. Inserting a column in the middle
            ' shifts every later ordinal. Adding a second column with the same name throws
            ' DuplicateNameException.
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            ' Remarks is a string column that later becomes non-null with an unbounded length.
            ' Rows must hold some string here, and an empty string satisfies that.
            Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnSettleID = New DataColumn("SettleID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleID)
            Me.columnSettleGroup = New DataColumn("SettleGroup", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGroup)
            Me.columnqVoucherID = New DataColumn("qVoucherID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqVoucherID)
            Me.columnMasterBuyID = New DataColumn("MasterBuyID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterBuyID)
            ' qTranMethod is the first non-string column and is stored as a 16-bit Short. A value
            ' outside -32768..32767, for example 40000, cannot be converted into it and the
            ' assignment fails.
            Me.columnqTranMethod = New DataColumn("qTranMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranMethod)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCDSAcc = New DataColumn("qCDSAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCDSAcc)
            ' The six date columns from TradeDate to RevDate are all made non-null below, so every
            ' row needs a real Date in each of them. DBNull is not accepted even where no date
            ' applies.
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
            ' Price and YTM columns use Double (binary floating point), so a value such as 0.1 is
            ' stored only approximately. Comparisons on these columns should allow for a small
            ' tolerance.
            Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnfTranRefPrice = New DataColumn("fTranRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfTranRefPrice)
            Me.columnWSPrice = New DataColumn("WSPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSPrice)
            Me.columnWSYTM = New DataColumn("WSYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSYTM)
            ' WSProfit and WSSettledValue switch to Decimal, which stores base-10 amounts exactly.
            ' A value of 1234.56 reads back as exactly 1234.56, unlike the Double price columns
            ' above.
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
            ' ExchgRateSF and the YTM columns that follow are Double, like the price columns,
            ' while the face value and cost columns after them go back to Decimal.
            Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnTranYTM = New DataColumn("TranYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranYTM)
            Me.columnSellYTM = New DataColumn("SellYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellYTM)
            Me.columnAmortYTM = New DataColumn("AmortYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortYTM)
            ' This block of Decimal columns, from UnitFaceValue through SCGrossProceed, holds
            ' exact amounts. All of them are non-null below, so zero must be stored explicitly
            ' rather than left empty.
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCummFV = New DataColumn("CummFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummFV)
            Me.columnBaseMasterUnits = New DataColumn("BaseMasterUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseMasterUnits)
            Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExFaceValue)
            Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnCummCost = New DataColumn("CummCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummCost)
            Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCGrossProceed)
            ' From here each Decimal Tran… or SC… amount is followed by a string Acc… column. Each
            ' such string column gets MaxLength 30 below, so every amount in the pair has a
            ' matching text value of at most 30 characters.
            Me.columnTranSCControl = New DataColumn("TranSCControl", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranSCControl)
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
            ' The pairing continues with TranBuyCapital/AccCapital and TranIncome/AccTI, where the
            ' string column's name does not mirror the amount column's name. The order still
            ' decides which string column sits next to which amount.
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
            ' MarriedDeal is a string limited to 3 characters, not a numeric or Boolean flag, so
            ' code reading it must compare text.
            Me.columnMarriedDeal = New DataColumn("MarriedDeal", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarriedDeal)
            ' The fee and tax columns from BrokerageFee to GSTRevCharge are all Decimal and
            ' non-null. A row with no such charge must hold 0 in each of them.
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
            ' CustodianFeeCC and CustodianFeeFC are Decimal amounts. The custodian string columns
            ' after them carry their own length limits of 20, 30, 30, 19 and 3 characters.
            Me.columnCustodianFeeCC = New DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeCC)
            Me.columnCustodianFeeFC = New DataColumn("CustodianFeeFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeFC)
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
            ' SettFlag and ReversalFlag are Short columns. Values assigned here are converted to
            ' 16-bit integers, so a Boolean or a string flag does not fit without conversion.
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
            ' PurchaseDate, CapProcDate and ProcessDate are further non-null Date columns. LCD and
            ' NCD below are also Date and non-null.
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnCapProcDate = New DataColumn("CapProcDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapProcDate)
            Me.columnProcessDate = New DataColumn("ProcessDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDate)
            ' CrossTrade and ContraTrade are Short, matching the width of SettFlag and
            ' ReversalFlag rather than the Integer flag columns further down.
            Me.columnCrossTrade = New DataColumn("CrossTrade", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrossTrade)
            Me.columnContraTrade = New DataColumn("ContraTrade", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContraTrade)
            Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            ' ParcelID and SellParcelID are both strings capped at 50 characters and both
            ' non-null. A row with no sell parcel still needs a string value, for example an empty
            ' one.
            Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnSellParcelID = New DataColumn("SellParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellParcelID)
            ' CshRollOverFlag and ShortSellStatus are 32-bit Integer columns, not Short like the
            ' flags above. Code that moves values between the two groups must respect the
            ' different ranges.
            Me.columnCshRollOverFlag = New DataColumn("CshRollOverFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshRollOverFlag)
            Me.columnShortSellStatus = New DataColumn("ShortSellStatus", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortSellStatus)
            Me.columnqInvType = New DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnBCC = New DataColumn("BCC", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            Me.columnCshTrnAccruedValuation = New DataColumn("CshTrnAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshTrnAccruedValuation)
            ' ParcelAveFlag, ZeroRatePriceOK and ValMethod are string flags (10, 3 and 3
            ' characters), so their states are held and compared as text.
            Me.columnParcelAveFlag = New DataColumn("ParcelAveFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelAveFlag)
            Me.columnZeroRatePriceOK = New DataColumn("ZeroRatePriceOK", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroRatePriceOK)
            Me.columnValMethod = New DataColumn("ValMethod", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValMethod)
            ' DealerKeyInDate/DealerKeyInBy and KeyInDate/KeyInBy each pair a non-null Date with a
            ' string of at most 20 characters.
            Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' MstTrnID is the only column below that is never made non-null; instead it is marked
            ' read-only.
            Me.columnMstTrnID = New DataColumn("MstTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMstTrnID)
            Me.columnCoupon = New DataColumn("Coupon", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon)
            ' The final True argument makes this unique constraint the table's primary key.
            ' Rows.Find(id) therefore looks rows up by qEventTrxID, and adding a second row with
            ' an existing id throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
            ' A key column cannot hold DBNull. Adding a row whose qEventTrxID is still DBNull, or
            ' ending an edit that leaves it DBNull, throws NoNullAllowedException.
            Me.columnqEventTrxID.AllowDBNull = false
            ' Uniqueness is already enforced by the primary-key constraint added above; setting
            ' Unique here keeps the column's own flag consistent with it.
            Me.columnqEventTrxID.Unique = true
            ' String lengths are enforced on assignment. A 19-character id is accepted, while a
            ' 20-character one throws ArgumentException.
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqTrnCode.AllowDBNull = false
            ' With MaxLength 2, a value like "AB" fits but "ABC" is rejected when assigned, so
            ' callers must trim or validate codes before setting them.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnRemarks.AllowDBNull = false
            ' 2147483647 is Int32.MaxValue, which leaves Remarks effectively unbounded; only the
            ' non-null rule applies to it.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnSettleID.AllowDBNull = false
            Me.columnSettleID.MaxLength = 19
            Me.columnSettleGroup.AllowDBNull = false
            Me.columnSettleGroup.MaxLength = 50
            Me.columnqVoucherID.AllowDBNull = false
            Me.columnqVoucherID.MaxLength = 100
            Me.columnMasterBuyID.AllowDBNull = false
            Me.columnMasterBuyID.MaxLength = 26
            ' qTranMethod is numeric, so it gets only the non-null rule: MaxLength is set only on
            ' the string columns here.
            Me.columnqTranMethod.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCDSAcc.AllowDBNull = false
            Me.columnqCDSAcc.MaxLength = 19
            ' These date columns start as DBNull on a new row because they have no default value.
            ' Each must be assigned before the row is added, or the add throws
            ' NoNullAllowedException.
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
            ' Numeric columns also have no default, so a new row holds DBNull rather than 0 until
            ' a value is assigned. Every such column must be set before the row is added.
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
            Me.columnTranSCControl.AllowDBNull = false
            ' The Acc… string columns paired with amounts all share the 30-character limit, so a
            ' 31-character value is rejected on assignment.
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
            Me.columnTrialBalanceRef.AllowDBNull = false
            ' TrialBalanceRef allows at most 6 characters, the tightest string limit here apart
            ' from the 2- and 3-character codes.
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
            Me.columnCshRollOverFlag.AllowDBNull = false
            Me.columnShortSellStatus.AllowDBNull = false
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.MaxLength = 10
            Me.columnBCC.AllowDBNull = false
            ' BCC, like Remarks, uses Int32.MaxValue as its length, so only the non-null rule
            ' constrains it.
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
            ' A read-only column throws ReadOnlyException when code assigns it on a row already in
            ' the table, so MstTrnID values are expected to arrive as the table is filled, not
            ' through later edits.
            Me.columnMstTrnID.ReadOnly = true
            ' The 26-character limit matches MasterBuyID and qMasterID. Being nullable, MstTrnID
            ' is the only column whose value may be left as DBNull.
            Me.columnMstTrnID.MaxLength = 26
            ' Coupon is the last column and is non-null. As a Double it shares the approximate
            ' storage of the price and YTM columns.
            Me.columnCoupon.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Typed wrapper over NewRow for callers. The returned row is detached and holds DBNull in
        ''' every column until values are set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow() As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            ' NewRow builds the row through NewRowFromBuilder below, so the cast to the typed row
            ' cannot fail. The row still has to be passed to Rows.Add to join the table.
            Return CType(Me.NewRow,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it creates, including rows made by NewRow and rows
        ''' added while the table is loaded, so each row in the table is the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder supplies the table binding, which the typed row's constructor hands to
            ' its base DataRow.
            Return New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it builds row
        ''' arrays. Arrays the table returns can then be cast to arrays of the typed row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' This must name the same class that NewRowFromBuilder creates; otherwise the arrays
            ' the table builds would not match the rows they hold.
            Return GetType(pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row change has been applied, covering adds, edits, deletes, commits and
        ''' rollbacks as given by e.Action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so handlers on the plain RowChanged event run before the
            ' typed event below.
            MyBase.OnRowChanged(e)
            ' VB keeps an event's handler list in a hidden field named after the event plus
            ' "Event". Checking it first skips building the event-args object when no handler is
            ' attached.
            If (Not (Me.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangedEvent) Is Nothing) Then
                ' The row is cast to the typed class, which is always possible because of
                ' NewRowFromBuilder, and the original action is passed through unchanged.
                RaiseEvent pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChanged(Me, New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a row change takes effect. An exception thrown by a handler here propagates
        ''' to the code making the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Again the base RowChanging handlers run before the typed handlers, so both see the
            ' row in the same pre-change state.
            MyBase.OnRowChanging(e)
            ' Same hidden-field check as in OnRowChanged, so no event-args object is allocated for
            ' a table with no typed Changing subscribers.
            If (Not (Me.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangingEvent) Is Nothing) Then
                ' Handlers receive the typed row and the pending action. An exception thrown here
                ' reaches the caller making the change before the change takes effect.
                RaiseEvent pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChanging(Me, New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
