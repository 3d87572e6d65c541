' Defines the in-memory shape of a typed transaction table nested inside a DataSet, along with how
' its rows are created, removed and reported. InitClass builds every column with its .NET type,
' makes qEventTrxID the primary key, marks each column as non-nullable and caps the length of
' string columns. Rows are made through NewRow, which calls back into NewRowFromBuilder, so every
' row object is the typed row class; GetRowType reports that same class to the base table. Each
' row-event override lets the base DataTable raise its untyped event first, then raises a typed
' event only when a handler is attached. Option Strict Off lets this file use implicit narrowing
' conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProDevBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pDEVLorvoVexPositionTrnSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pDEVLorvoVexPositionTrnSelectRow)
            
            ''' <summary>
            ''' Builds the schema for one table instance. Each column object is stored in its field
            ''' and added to Columns, and the key and per-column rules are applied only after every
            ''' column has been added. The order of the Add calls sets each column's ordinal, so
            ''' code that reads by index or fills ItemArray by position depends on it; inserting a
            ''' column partway down shifts every later index by one. No column gets a DefaultValue,
            ''' so a fresh row holds DBNull everywhere, and every value must be set before the row
            ''' is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The third argument is the column expression. Nothing makes this a stored column
                ' rather than a computed one. MappingType.Element writes the value as a child XML
                ' element when the DataSet is serialized.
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
                ' qTranMethod is a Short (Int16), so it holds -32768 to 32767. Assigning a value
                ' such as 40000 fails its conversion.
                Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                ' Date is System.DateTime. No date column gets a MaxLength below, because that
                ' rule applies only to string columns.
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
                ' Prices and yields use Double, while the amount columns further on use Decimal.
                ' Double arithmetic carries binary rounding: 0.1 + 0.2 gives 0.30000000000000004,
                ' whereas 0.1D + 0.2D in Decimal gives exactly 0.3.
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
                ' ExchgRateSF and TranYTM are Double like the price columns. Under Option Strict
                ' Off, multiplying one into a Decimal amount narrows Double to Decimal implicitly,
                ' and that throws OverflowException for NaN or values beyond Decimal's range.
                Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnTranYTM = New Global.System.Data.DataColumn("TranYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranYTM)
                ' UnitFaceValue through TranSCControl are Decimal, which holds 28 to 29
                ' significant digits exactly, with no binary rounding.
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
                Me.columnTranSCControl = New Global.System.Data.DataColumn("TranSCControl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranSCControl)
                ' From here the list pairs a Decimal amount column (Tran*, SC*) with a String Acc*
                ' column. Each of those Acc* strings is capped at 30 characters further down.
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
                ' SettFlag and ReversalFlag are Short, but CshRollOverFlag and ShortSellStatus
                ' below are Integer. A DirectCast from the untyped indexer must name the exact
                ' type: DirectCast(row("SettFlag"), Integer) throws InvalidCastException because
                ' the boxed value is Int16.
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
                ' CrossTrade and ContraTrade are Short as well. Nothing in this table limits them
                ' to 0 or 1; only the Int16 range applies.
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
                ' These two are Int32, so they take values beyond the 32767 limit of the Short
                ' flag columns.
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
                ' Passing True as the third argument makes this constraint the table's primary
                ' key. PrimaryKey becomes {qEventTrxID}, so Rows.Find can look a row up by that
                ' value. While constraints are enforced, adding a second row with the same
                ' qEventTrxID as an existing row raises ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' Primary-key columns reject DBNull in any case; this states the same rule on the
                ' column itself.
                Me.columnqEventTrxID.AllowDBNull = false
                ' Adding Constraint1 already marks this column unique, so this assignment leaves
                ' the constraint set as it is and adds no second constraint.
                Me.columnqEventTrxID.Unique = true
                ' MaxLength is checked when a string is assigned. A 20-character qEventTrxID
                ' throws ArgumentException; 19 characters or fewer is accepted.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode takes at most 2 characters, so "AB" is stored and "ABC" is refused with
                ' ArgumentException.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Int32.MaxValue, so Remarks has no practical length cap; only the
                ' null rule constrains it.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                Me.columnqVoucherID.AllowDBNull = false
                Me.columnqVoucherID.MaxLength = 100
                Me.columnMasterBuyID.AllowDBNull = false
                Me.columnMasterBuyID.MaxLength = 26
                ' qTranMethod is numeric, so it gets only the null rule and no MaxLength.
                Me.columnqTranMethod.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCDSAcc.AllowDBNull = false
                Me.columnqCDSAcc.MaxLength = 19
                ' A detached row may hold DBNull in any column while it is being filled. The null
                ' check fires when the row is added to Rows, so columns can be set in any order
                ' before the Add.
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
                ' A Double column accepts NaN and infinity, because neither is DBNull, so both
                ' pass this rule.
                Me.columnTranPrice.AllowDBNull = false
                Me.columnfTranRefPrice.AllowDBNull = false
                Me.columnWSPrice.AllowDBNull = false
                Me.columnWSYTM.AllowDBNull = false
                Me.columnWSProfit.AllowDBNull = false
                Me.columnWSSettledValue.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                ' SettCurrency, like CustCurrency below, takes at most 3 characters. A 4-character
                ' value throws ArgumentException when assigned.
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
                ' Every Acc* string column from here through AccFXGnL has this same 30-character
                ' cap, as do CustDebitGL and CustCreditGL below.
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
                ' MarriedDeal is a String limited to 3 characters, not a numeric column like
                ' SettFlag.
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
                ' TrialBalanceRef is capped at 6 characters. Only the 2- and 3-character code
                ' columns are tighter.
                Me.columnTrialBalanceRef.MaxLength = 6
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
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
                ' ParcelID shares the 50-character cap used by SettleGroup and qStockCode.
                Me.columnParcelID.MaxLength = 50
                Me.columnCshRollOverFlag.AllowDBNull = false
                Me.columnShortSellStatus.AllowDBNull = false
                Me.columnqInvType.AllowDBNull = false
                ' qInvType accepts up to 10 characters.
                Me.columnqInvType.MaxLength = 10
                Me.columnBCC.AllowDBNull = false
                ' BCC, like Remarks, uses Int32.MaxValue as its length, leaving it without a
                ' practical cap.
                Me.columnBCC.MaxLength = 2147483647
                Me.columnDealerKeyInDate.AllowDBNull = false
                Me.columnDealerKeyInBy.AllowDBNull = false
                Me.columnDealerKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' This is the last rule. Once InitClass returns, a row must meet every rule above
                ' at the moment it enters Rows.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. It has the table's schema but is not in Rows until it is
            ''' passed to Rows.Add, so the key, null and length rules are checked then, not here.
            ''' DebuggerNonUserCode makes Just My Code debugging step over this member and the
            ''' others marked the same way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpDEVLorvoVexPositionTrnSelectRow() As pDEVLorvoVexPositionTrnSelectRow
                ' NewRow goes through NewRowFromBuilder below, so the object is already the typed
                ' row and this CType does not fail.
                Return CType(Me.NewRow,pDEVLorvoVexPositionTrnSelectRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it creates a row, which is why each row object
            ''' belonging to this table is the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pDEVLorvoVexPositionTrnSelectRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it creates row arrays. Arrays returned by members
            ''' such as Select are therefore typed row arrays, and can be cast to
            ''' pDEVLorvoVexPositionTrnSelectRow() directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pDEVLorvoVexPositionTrnSelectRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been applied to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Calling the base first raises the untyped RowChanged event, so untyped handlers
                ' see the change before typed ones.
                MyBase.OnRowChanged(e)
                ' The event field is Nothing while no handler is attached. This check skips
                ' building the event-args object in that case.
                If (Not (Me.pDEVLorvoVexPositionTrnSelectRowChangedEvent) Is Nothing) Then
                    ' e.Action gives the kind of change, such as Add, Change, Commit or Rollback,
                    ' so one handler can tell a new row from an edit or an AcceptChanges. The cast
                    ' holds because every row here is created by NewRowFromBuilder.
                    RaiseEvent pDEVLorvoVexPositionTrnSelectRowChanged(Me, New pDEVLorvoVexPositionTrnSelectRowChangeEvent(CType(e.Row,pDEVLorvoVexPositionTrnSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. An exception thrown by an untyped or typed handler
            ''' propagates out of the Add or edit that started the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base goes first, so if an untyped RowChanging handler throws, the typed
                ' event is never raised.
                MyBase.OnRowChanging(e)
                If (Not (Me.pDEVLorvoVexPositionTrnSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent pDEVLorvoVexPositionTrnSelectRowChanging(Me, New pDEVLorvoVexPositionTrnSelectRowChangeEvent(CType(e.Row,pDEVLorvoVexPositionTrnSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a delete. By now the row may no longer be readable through its current
            ''' version, so a handler that needs its values should read DataRowVersion.Original when
            ''' the row has one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pDEVLorvoVexPositionTrnSelectRowDeletedEvent) Is Nothing) Then
                    ' The cast still holds for a deleted row, because it remains the typed object
                    ' that NewRowFromBuilder created.
                    RaiseEvent pDEVLorvoVexPositionTrnSelectRowDeleted(Me, New pDEVLorvoVexPositionTrnSelectRowChangeEvent(CType(e.Row,pDEVLorvoVexPositionTrnSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row's values are still readable in this event, so a handler that needs them
            ''' should take them here rather than in RowDeleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A handler that throws here stops the delete, and the row stays as it was. This
                ' also applies to deletes started by RemovepDEVLorvoVexPositionTrnSelectRow.
                MyBase.OnRowDeleting(e)
                ' As with the other events, no args object is created when nothing is subscribed
                ' to the typed Deleting event.
                If (Not (Me.pDEVLorvoVexPositionTrnSelectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pDEVLorvoVexPositionTrnSelectRowDeleting(Me, New pDEVLorvoVexPositionTrnSelectRowChangeEvent(CType(e.Row,pDEVLorvoVexPositionTrnSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the table outright instead of marking it Deleted. No pending
            ''' delete remains for GetChanges or a later update, so call Delete on the row instead
            ''' when the removal must be written back. A row that does not belong to this table
            ''' makes Rows.Remove throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepDEVLorvoVexPositionTrnSelectRow(ByVal row As pDEVLorvoVexPositionTrnSelectRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
