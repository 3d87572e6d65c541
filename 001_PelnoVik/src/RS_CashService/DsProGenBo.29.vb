' Defines the columns, key and length rules of a typed DataSet table for settlement transaction
' records, and the plumbing that turns base DataTable row events into typed events. The records
' hold identifiers, dates, fund and currency codes, amounts, ledger account codes, prices, fees
' and flags. InitClass builds every column and then applies the key, nullability and length rules,
' so it must run before any row is created or filled. Rows come only from NewRowFromBuilder, and
' the event overrides and NewpLorvoVexSettTranRow cast base rows to the typed row on that basis.
' Option Strict Off allows implicit narrowing conversions, while Option Explicit On still requires
' every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettTranDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettTranRow)
            
            ''' <summary>
            ''' All of the table's structure comes from here. The order of the Columns.Add calls
            ''' fixes each column's ordinal, so qSettleID is 0, qSubSettleID is 1, SettleDate is 2,
            ''' and so on. Code that reads a row by index rather than by name depends on this order.
            ''' Constraints are applied only after every column has been added, because the unique
            ''' constraint refers to a column object that must already belong to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built with no expression and with MappingType.Element. It
                ' therefore stores data rather than computing it, and it is written as a child
                ' element, not an attribute, when the DataSet is serialized to XML. The name
                ' string is what lookups by name, XML and default adapter column mappings bind to,
                ' so renaming it changes how incoming data lands.
                Me.columnqSettleID = New Global.System.Data.DataColumn("qSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleID)
                Me.columnqSubSettleID = New Global.System.Data.DataColumn("qSubSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubSettleID)
                ' Date columns hold System.DateTime values. A value assigned to the row is
                ' converted to the column type, and a value that cannot be converted raises an
                ' exception instead of being stored.
                Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnRevDate = New Global.System.Data.DataColumn("RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqPaymentModeID = New Global.System.Data.DataColumn("qPaymentModeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentModeID)
                Me.columnSettleBankAcc = New Global.System.Data.DataColumn("SettleBankAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleBankAcc)
                ' Money amounts use Decimal, which stores base-10 digits exactly, so 0.10 plus
                ' 0.20 gives exactly 0.30. The price, yield and rate columns further down use
                ' Double instead. With Option Strict Off, a Double flowing into a Decimal amount
                ' is converted implicitly and can carry binary rounding error into the amount.
                Me.columnBankedAmt = New Global.System.Data.DataColumn("BankedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankedAmt)
                Me.columnBankGL = New Global.System.Data.DataColumn("BankGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                Me.columnSettleAmt = New Global.System.Data.DataColumn("SettleAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleAmt)
                Me.columnSettleGL = New Global.System.Data.DataColumn("SettleGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGL)
                Me.columnFXGainsAmt = New Global.System.Data.DataColumn("FXGainsAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGainsAmt)
                Me.columnFXGainsGL = New Global.System.Data.DataColumn("FXGainsGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGainsGL)
                Me.columnFCSettAmt = New Global.System.Data.DataColumn("FCSettAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettAmt)
                Me.columnFCSettGL = New Global.System.Data.DataColumn("FCSettGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettGL)
                Me.columnFCSettCostAmt = New Global.System.Data.DataColumn("FCSettCostAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettCostAmt)
                Me.columnFCSettCostGL = New Global.System.Data.DataColumn("FCSettCostGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettCostGL)
                Me.columnPaymentRef = New Global.System.Data.DataColumn("PaymentRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentRef)
                Me.columnVoucherNo = New Global.System.Data.DataColumn("VoucherNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVoucherNo)
                Me.columnTrialBalanceRef = New Global.System.Data.DataColumn("TrialBalanceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                ' ReversalFlag is a Short, not a Boolean, so it can hold any value from -32768 to
                ' 32767. Code that tests it must compare against the numbers it expects rather
                ' than treat it as true or false. The same holds for qTranMethod, SettFlag,
                ' CrossTrade and ContraTrade.
                Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnRoundAdj = New Global.System.Data.DataColumn("RoundAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundAdj)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnSettleID = New Global.System.Data.DataColumn("SettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                Me.columnqVoucherID = New Global.System.Data.DataColumn("qVoucherID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqVoucherID)
                Me.columnMasterBuyID = New Global.System.Data.DataColumn("MasterBuyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterBuyID)
                ' Unlike ReversalFlag, qTranMethod gets no AllowDBNull setting below, so it may
                ' hold DBNull and readers must allow for that before converting it to a number.
                Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                ' TranPrice and the other Double columns store binary floating-point values, so a
                ' price such as 0.1 is held only approximately. Testing two such values for
                ' equality can fail even when they print the same.
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnfTranRefPrice = New Global.System.Data.DataColumn("fTranRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                Me.columnWSPrice = New Global.System.Data.DataColumn("WSPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSPrice)
                Me.columnWSYTM = New Global.System.Data.DataColumn("WSYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSYTM)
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
                ' From here the columns mostly come in pairs: a Decimal amount followed by a
                ' string account column named Acc..., each account limited to 30 characters.
                ' SCGrossProceed has no such partner. The pairing exists only by name and order,
                ' and no constraint ties an amount to its account.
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
                ' The fee columns are Decimal and have no AllowDBNull setting, so a fee that was
                ' never set is DBNull rather than 0. Summing fees needs DBNull treated as 0 or
                ' skipped, or the conversion fails.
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
                ' SettFlag, CrossTrade and ContraTrade are nullable Short columns, so a flag may
                ' be DBNull as well as a number, and the three cases need separate handling.
                Me.columnSettFlag = New Global.System.Data.DataColumn("SettFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettFlag)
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
                ' CshRollOverFlag and ShortSellStatus are Integer, unlike the Short flag columns.
                ' Values beyond the Short range fit here, and copying such a value into a Short
                ' column or variable overflows.
                Me.columnCshRollOverFlag = New Global.System.Data.DataColumn("CshRollOverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshRollOverFlag)
                Me.columnShortSellStatus = New Global.System.Data.DataColumn("ShortSellStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortSellStatus)
                Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                ' The final True makes this unique constraint the table's primary key. qSettleID
                ' is therefore the key used by Rows.Find and by Merge to match incoming rows with
                ' existing ones. While constraints are enforced, adding a second row whose
                ' qSettleID is already present throws a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqSettleID}, true))
                ' Being the primary key already keeps qSettleID non-null and unique. These two
                ' lines state the same rules directly on the column.
                Me.columnqSettleID.AllowDBNull = false
                Me.columnqSettleID.Unique = true
                ' MaxLength applies only to string columns, and a longer value is rejected with an
                ' exception rather than cut. With a limit of 19, a 19-character ID is accepted and
                ' a 20-character one fails. qEventTrxID, SettleID, qCDSAcc and CustSettleID share
                ' the same limit, so an ID copied between these columns fits.
                Me.columnqSettleID.MaxLength = 19
                Me.columnqSubSettleID.AllowDBNull = false
                Me.columnqSubSettleID.MaxLength = 50
                ' AllowDBNull is set to false for each of the first 29 columns, qSettleID through
                ' KeyInBy. No DefaultValue is set, so a new row starts with DBNull in all of them.
                ' Adding the row to the table before every one is filled throws a
                ' NoNullAllowedException.
                Me.columnSettleDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnRevDate.AllowDBNull = false
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, the largest value MaxLength takes, so Remarks
                ' has in effect no length limit while still being required.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                ' qCurrencyCode, SettCurrency and CustCurrency share a limit of 3, so a value
                ' accepted in one of them fits in the others. A longer value is rejected, not
                ' shortened.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnqPaymentModeID.AllowDBNull = false
                Me.columnqPaymentModeID.MaxLength = 5
                Me.columnSettleBankAcc.AllowDBNull = false
                Me.columnSettleBankAcc.MaxLength = 20
                Me.columnBankedAmt.AllowDBNull = false
                ' BankGL, SettleGL, FXGainsGL, FCSettGL, FCSettCostGL, every Acc... string column,
                ' CustDebitGL and CustCreditGL all allow 30 characters. An account code valid in
                ' one of them can be copied into any other without hitting a length limit.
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
                ' ReversalFlag and RoundAdj are numeric but have no default, so they too start as
                ' DBNull. They must be set explicitly, for example to 0, before the row is added.
                Me.columnReversalFlag.AllowDBNull = false
                Me.columnRoundAdj.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' From qTrnCode on, only lengths are set, so this column and every later one
                ' accept DBNull, including the numeric and date columns that get no setting at
                ' all. Code reading them must check for DBNull, for example with DataRow.IsNull,
                ' before converting the value.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.MaxLength = 3
                Me.columnSettleID.MaxLength = 19
                Me.columnSettleGroup.MaxLength = 50
                ' qVoucherID allows 100 characters while VoucherNo allows only 20. A value moved
                ' from qVoucherID into VoucherNo can therefore be rejected.
                Me.columnqVoucherID.MaxLength = 100
                ' MasterBuyID and qMasterID share a limit of 26, while the settlement ID columns
                ' allow 19. A master ID longer than 19 characters will not fit into a settlement
                ' ID column.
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
                ' MarriedDeal is a string of at most 3 characters rather than a numeric flag like
                ' CrossTrade, so it is compared as text.
                Me.columnMarriedDeal.MaxLength = 3
                Me.columnCustodianCode.MaxLength = 20
                Me.columnCustDebitGL.MaxLength = 30
                Me.columnCustCreditGL.MaxLength = 30
                Me.columnCustSettleID.MaxLength = 19
                Me.columnCustCurrency.MaxLength = 3
                Me.columnqMasterID.MaxLength = 26
                Me.columnqEvtDeclareID.MaxLength = 20
                Me.columnParcelID.MaxLength = 50
                Me.columnDealerKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that has this table's columns but is not yet in Rows. Every
            ''' column starts as DBNull, so callers must fill at least the 29 required columns
            ''' before adding the row, or the add fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpLorvoVexSettTranRow() As pLorvoVexSettTranRow
                Return CType(Me.NewRow,pLorvoVexSettTranRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates comes through here, so every row is a
                ' pLorvoVexSettTranRow. The CType calls in the event overrides and in
                ' NewpLorvoVexSettTranRow depend on this and would throw an InvalidCastException if
                ' another row type were returned.
                Return New pLorvoVexSettTranRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which class its rows are. The base uses it when building
            ''' arrays of rows, such as the results of Select, so those arrays hold
            ''' pLorvoVexSettTranRow elements and can be cast to that type. It must agree with the
            ''' class created in NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexSettTranRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so RowChanged handlers attached to the plain DataTable
            ''' are notified before typed pLorvoVexSettTranRowChanged handlers. e.Action tells what
            ''' happened, for example Add, Change, Commit or Rollback.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' pLorvoVexSettTranRowChangedEvent is the delegate Visual Basic keeps behind the
                ' pLorvoVexSettTranRowChanged event. Testing it first avoids building the
                ' event-argument object when no handler is attached. The other three overrides
                ' follow the same pattern.
                If (Not (Me.pLorvoVexSettTranRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettTranRowChanged(Me, New pLorvoVexSettTranRowChangeEvent(CType(e.Row,pLorvoVexSettTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. An exception thrown by a handler propagates out of
            ''' the call that made the change, so typed handlers here can refuse a value before it
            ''' is stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexSettTranRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettTranRowChanging(Me, New pLorvoVexSettTranRowChangeEvent(CType(e.Row,pLorvoVexSettTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs, the row's RowState is Deleted. Handlers can read its values
            ''' only through DataRowVersion.Original, and reading the current version throws a
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexSettTranRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettTranRowDeleted(Me, New pLorvoVexSettTranRowChangeEvent(CType(e.Row,pLorvoVexSettTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs while the row still holds its current values, so a handler that needs them
            ''' should read them here rather than in the Deleted event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexSettTranRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettTranRowDeleting(Me, New pLorvoVexSettTranRowChangeEvent(CType(e.Row,pLorvoVexSettTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely and leaves it Detached. Calling
            ''' Delete on the row would instead only mark it Deleted. A removed row is no longer
            ''' seen by a later adapter update, so no delete is sent for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepLorvoVexSettTranRow(ByVal row As pLorvoVexSettTranRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
