' Builds the column schema of a typed DataTable that is nested in DsProGenUp, creates rows of its
' own row class, passes each row change and delete on as a typed event, and removes rows.
' InitClass fills the column fields, sets their types, length limits and null rules, and makes
' qEventTrxID the primary key. The other members depend on that schema being in place.
' NewpLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow and the four event overrides cast rows to
' the typed row class, and those casts hold only because NewRowFromBuilder always builds that
' class. Option Strict Off lets implicit narrowing conversions compile, so a mismatch with a
' column type, such as too large a number for a Short column, shows up only at run time.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow)
            
            ''' <summary>
            ''' Builds the table schema in one fixed sequence. The order of the Columns.Add calls
            ''' sets each column's ordinal: SCMM is index 0, ExRate is 1 and qEventTrxID is 2, so
            ''' any ItemArray or LoadDataRow value array must follow this order. All 98 columns are
            ''' added before the constraint and the column rules are set, because a UniqueConstraint
            ''' can only be added to Constraints once its column belongs to this table. Adding the
            ''' same column name twice would throw DuplicateNameException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' A Nothing expression makes this a stored column, not a computed one.
                ' MappingType.Element makes WriteXml and ReadXml treat the column as a child
                ' element of each row element. Every column below uses the same two settings.
                Me.columnSCMM = New Global.System.Data.DataColumn("SCMM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCMM)
                ' ExRate is typed String, not a number, so any arithmetic on it first needs an
                ' explicit parse.
                Me.columnExRate = New Global.System.Data.DataColumn("ExRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExRate)
                ' This is the key column. The constraint added after the last column makes it the
                ' primary key, and the rules further down make it non-null with at most 19
                ' characters.
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnSettleID = New Global.System.Data.DataColumn("SettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                Me.columnqVoucherID = New Global.System.Data.DataColumn("qVoucherID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqVoucherID)
                Me.columnMasterBuyID = New Global.System.Data.DataColumn("MasterBuyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterBuyID)
                ' A Short (Int16) column holds only -32768 to 32767. With Option Strict Off, code
                ' that assigns an Integer such as 40000 here still compiles but fails at run time.
                Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                ' Six Date columns follow, each later made non-null. NewRow gives them no default,
                ' so every row must carry real dates in all six before it can be added.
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
                Me.columnRevDate = New Global.System.Data.DataColumn("RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' Prices and yields use Double, while amounts further down use Decimal. Combining
                ' the two needs an explicit conversion, and a Double cannot hold values such as
                ' 0.1 exactly.
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnfTranRefPrice = New Global.System.Data.DataColumn("fTranRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                Me.columnWSPrice = New Global.System.Data.DataColumn("WSPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSPrice)
                Me.columnWSYTM = New Global.System.Data.DataColumn("WSYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSYTM)
                ' The profit and settled-value columns are Decimal, so they keep exact decimal
                ' fractions when summed.
                Me.columnWSProfit = New Global.System.Data.DataColumn("WSProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSProfit)
                Me.columnWSSettledValue = New Global.System.Data.DataColumn("WSSettledValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSSettledValue)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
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
                ' From here to AccFXGnL the columns alternate between a Decimal amount and a
                ' String code. Every String code in the pair is limited to 30 characters below.
                Me.columnTranSCControl = New Global.System.Data.DataColumn("TranSCControl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranSCControl)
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
                Me.columnMarriedDeal = New Global.System.Data.DataColumn("MarriedDeal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarriedDeal)
                ' Each fee and tax column from here to CustodianFeeFC is a non-null Decimal. A row
                ' with no charge of a given kind must hold 0 there, because DBNull is rejected.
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
                ' SettFlag, ReversalFlag, CrossTrade and ContraTrade are Short, so they share the
                ' Int16 range limit noted for qTranMethod.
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
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnCapProcDate = New Global.System.Data.DataColumn("CapProcDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapProcDate)
                Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessDate)
                Me.columnCrossTrade = New Global.System.Data.DataColumn("CrossTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrossTrade)
                Me.columnContraTrade = New Global.System.Data.DataColumn("ContraTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContraTrade)
                Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' CshRollOverFlag and ShortSellStatus are Integer, unlike the Short flags above.
                ' Reading row("CshRollOverFlag") gives a boxed Integer, and DirectCast of that
                ' value to Short throws InvalidCastException.
                Me.columnCshRollOverFlag = New Global.System.Data.DataColumn("CshRollOverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshRollOverFlag)
                Me.columnShortSellStatus = New Global.System.Data.DataColumn("ShortSellStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortSellStatus)
                Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True argument makes this constraint the table's primary key on
                ' qEventTrxID. Rows.Find can then look rows up by that value. When constraints are
                ' enforced, adding a second row with the same qEventTrxID throws
                ' ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' Once a row is in the table, assigning SCMM or ExRate throws ReadOnlyException,
                ' so their values are expected to come from loading. These two are also the only
                ' columns that never get AllowDBNull = false, so they alone may hold DBNull.
                Me.columnSCMM.ReadOnly = true
                Me.columnExRate.ReadOnly = true
                ' MaxLength applies only to String columns. Assigning a longer string, such as 201
                ' characters here, throws ArgumentException.
                Me.columnExRate.MaxLength = 200
                ' Assigning DBNull to this column, or adding a row that leaves it unset, throws
                ' NoNullAllowedException. Every column after ExRate gets this same rule.
                Me.columnqEventTrxID.AllowDBNull = false
                ' The primary-key constraint above already requires unique values, and this flag
                ' states the same rule on the column itself.
                Me.columnqEventTrxID.Unique = true
                ' A key of 20 characters would be rejected when it is stored, before the
                ' uniqueness check is reached.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks has no practical length cap, though
                ' it still may not be DBNull.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                Me.columnqVoucherID.AllowDBNull = false
                Me.columnqVoucherID.MaxLength = 100
                Me.columnMasterBuyID.AllowDBNull = false
                Me.columnMasterBuyID.MaxLength = 26
                ' Non-string columns get no MaxLength. For them only the null rule applies, and
                ' their type fixes the range.
                Me.columnqTranMethod.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCDSAcc.AllowDBNull = false
                Me.columnqCDSAcc.MaxLength = 19
                ' None of the Date columns has a default value, so each must be assigned before
                ' Rows.Add or the add fails.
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
                Me.columnTranPrice.AllowDBNull = false
                Me.columnfTranRefPrice.AllowDBNull = false
                Me.columnWSPrice.AllowDBNull = false
                Me.columnWSYTM.AllowDBNull = false
                Me.columnWSProfit.AllowDBNull = false
                Me.columnWSSettledValue.AllowDBNull = false
                ' SettCurrency is capped at 3 characters, and CustCurrency below has the same cap.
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
                ' The fee and tax columns get only the null rule, because Decimal columns take no
                ' length limit.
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
                ' TrialBalanceRef accepts at most 6 characters, the smallest cap in this table
                ' after the 2-character qTrnCode.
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
                Me.columnCshRollOverFlag.AllowDBNull = false
                Me.columnShortSellStatus.AllowDBNull = false
                Me.columnqInvType.AllowDBNull = false
                Me.columnqInvType.MaxLength = 10
                Me.columnBCC.AllowDBNull = false
                ' BCC, like Remarks, has no practical length cap but must not be DBNull.
                Me.columnBCC.MaxLength = 2147483647
                Me.columnDealerKeyInDate.AllowDBNull = false
                Me.columnDealerKeyInBy.AllowDBNull = false
                Me.columnDealerKeyInBy.MaxLength = 20
                ' The entry stamp columns KeyInDate and KeyInBy are also non-null, so every added
                ' row needs them filled.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that has this table's schema and DBNull in every column. The
            ''' row is not in the table until it is passed to Rows.Add. Every column except SCMM and
            ''' ExRate must be assigned first, or the add throws NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow() As pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow
                ' NewRow calls NewRowFromBuilder, which always returns the typed row class, so
                ' this CType cannot fail.
                Return CType(Me.NewRow,pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow, Load, Merge and ReadXml all create rows through this method. If it
                ' returned any other type, the casts in
                ' NewpLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow and in the row event
                ' overrides would fail.
                Return New pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table holds, so the base class can
            ''' create arrays of that type rather than of plain DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change is done, for example after an add, an edit, AcceptChanges or
            ''' RejectChanges. It turns the untyped event into a typed one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the plain RowChanged event run before
                ' handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing when no handler is attached.
                ' This check skips building the event-args object when nobody listens.
                If (Not (Me.pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangedEvent) Is Nothing) Then
                    ' e.Action reports the kind of change, such as Add, Change or Commit, and it
                    ' is passed through unchanged.
                    RaiseEvent pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChanged(Me, New pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. An exception thrown by a handler of either the
            ''' plain or the typed event propagates and stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Calling the base first keeps the plain RowChanging event ahead of the typed one,
                ' the same order used in OnRowChanged.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChanging(Me, New pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after Delete has marked the row Deleted. Handlers that read the row's current
            ''' values get DeletedRowInaccessibleException and must ask for DataRowVersion.Original.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handlers run first, so every listener sees the row already in the
                ' Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowDeleted(Me, New pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is marked Deleted. An exception thrown by a handler aborts the
            ''' deletion, and the row keeps its state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base event is raised first, so a plain RowDeleting handler that throws stops
                ' the delete before the typed handlers run.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowDeleting(Me, New pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the table outright instead of marking it Deleted. A later
            ''' data-adapter update therefore issues no delete for it, whereas row.Delete would
            ''' record one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow(ByVal row As pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow)
                ' A row that is not in this table's Rows collection makes Remove throw
                ' ArgumentException.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
