Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqProductType = New DataColumn("qProductType", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnRemarks = New DataColumn("Remarks", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnSettleID = New DataColumn("SettleID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleID)
            Me.columnSettleGroup = New DataColumn("SettleGroup", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGroup)
            Me.columnqVoucherID = New DataColumn("qVoucherID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqVoucherID)
            Me.columnMasterBuyID = New DataColumn("MasterBuyID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterBuyID)
            Me.columnqTranMethod = New DataColumn("qTranMethod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranMethod)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCDSAcc = New DataColumn("qCDSAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCDSAcc)
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnPayDate = New DataColumn("PayDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnAccDate = New DataColumn("AccDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnRevDate = New DataColumn("RevDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevDate)
            Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnTranPrice = New DataColumn("TranPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnfTranRefPrice = New DataColumn("fTranRefPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfTranRefPrice)
            Me.columnWSPrice = New DataColumn("WSPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSPrice)
            Me.columnWSYTM = New DataColumn("WSYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSYTM)
            Me.columnWSProfit = New DataColumn("WSProfit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSProfit)
            Me.columnWSSettledValue = New DataColumn("WSSettledValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSSettledValue)
            Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnPaymentEntity = New DataColumn("PaymentEntity", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntity)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnContractNote = New DataColumn("ContractNote", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractNote)
            Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnTranYTM = New DataColumn("TranYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranYTM)
            Me.columnSellYTM = New DataColumn("SellYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellYTM)
            Me.columnAmortYTM = New DataColumn("AmortYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortYTM)
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCummFV = New DataColumn("CummFV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummFV)
            Me.columnBaseMasterUnits = New DataColumn("BaseMasterUnits", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseMasterUnits)
            Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExFaceValue)
            Me.columnCostSC = New DataColumn("CostSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New DataColumn("CostFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnCummCost = New DataColumn("CummCost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummCost)
            Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCGrossProceed)
            Me.columnTranSCControl = New DataColumn("TranSCControl", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranSCControl)
            Me.columnAccSCControl = New DataColumn("AccSCControl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccSCControl)
            Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCNetProceed)
            Me.columnAccSCNetProceed = New DataColumn("AccSCNetProceed", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccSCNetProceed)
            Me.columnTranProceed = New DataColumn("TranProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranProceed)
            Me.columnAccProceed = New DataColumn("AccProceed", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccProceed)
            Me.columnTranBuyCapital = New DataColumn("TranBuyCapital", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranBuyCapital)
            Me.columnAccCapital = New DataColumn("AccCapital", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccCapital)
            Me.columnTranIncome = New DataColumn("TranIncome", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranIncome)
            Me.columnAccTI = New DataColumn("AccTI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccTI)
            Me.columnTranGains = New DataColumn("TranGains", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranGains)
            Me.columnAccGain = New DataColumn("AccGain", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccGain)
            Me.columnTranAmortAccre = New DataColumn("TranAmortAccre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranAmortAccre)
            Me.columnAccAmortAccre = New DataColumn("AccAmortAccre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccAmortAccre)
            Me.columnTranPreAcq = New DataColumn("TranPreAcq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPreAcq)
            Me.columnAccPreAcq = New DataColumn("AccPreAcq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccPreAcq)
            Me.columnTranExpenses = New DataColumn("TranExpenses", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranExpenses)
            Me.columnAccExpenses = New DataColumn("AccExpenses", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccExpenses)
            Me.columnTranFXGnL = New DataColumn("TranFXGnL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranFXGnL)
            Me.columnAccFXGnL = New DataColumn("AccFXGnL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccFXGnL)
            Me.columnMarriedDeal = New DataColumn("MarriedDeal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarriedDeal)
            Me.columnBrokerageFee = New DataColumn("BrokerageFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFee)
            Me.columnClearingFee = New DataColumn("ClearingFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearingFee)
            Me.columnStampDuty = New DataColumn("StampDuty", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDuty)
            Me.columnOtherFee = New DataColumn("OtherFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFee)
            Me.columnVAT = New DataColumn("VAT", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT)
            Me.columnVATF = New DataColumn("VATF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATF)
            Me.columnSalesTax = New DataColumn("SalesTax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTax)
            Me.columnTransactionLevy = New DataColumn("TransactionLevy", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionLevy)
            Me.columnGSTRevCharge = New DataColumn("GSTRevCharge", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevCharge)
            Me.columnCustodianFeeCC = New DataColumn("CustodianFeeCC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeCC)
            Me.columnCustodianFeeFC = New DataColumn("CustodianFeeFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeFC)
            Me.columnCustodianCode = New DataColumn("CustodianCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnCustDebitGL = New DataColumn("CustDebitGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustDebitGL)
            Me.columnCustCreditGL = New DataColumn("CustCreditGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustCreditGL)
            Me.columnCustSettleID = New DataColumn("CustSettleID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustSettleID)
            Me.columnCustCurrency = New DataColumn("CustCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustCurrency)
            Me.columnSettFlag = New DataColumn("SettFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettFlag)
            Me.columnReversalFlag = New DataColumn("ReversalFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalFlag)
            Me.columnTrialBalanceRef = New DataColumn("TrialBalanceRef", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrialBalanceRef)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqEvtDeclareID = New DataColumn("qEvtDeclareID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEvtDeclareID)
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnCapProcDate = New DataColumn("CapProcDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapProcDate)
            Me.columnProcessDate = New DataColumn("ProcessDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDate)
            Me.columnCrossTrade = New DataColumn("CrossTrade", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrossTrade)
            Me.columnContraTrade = New DataColumn("ContraTrade", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContraTrade)
            Me.columnLCD = New DataColumn("LCD", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New DataColumn("NCD", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnParcelID = New DataColumn("ParcelID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnSellParcelID = New DataColumn("SellParcelID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellParcelID)
            Me.columnCshRollOverFlag = New DataColumn("CshRollOverFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshRollOverFlag)
            Me.columnShortSellStatus = New DataColumn("ShortSellStatus", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortSellStatus)
            Me.columnqInvType = New DataColumn("qInvType", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnBCC = New DataColumn("BCC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            Me.columnCshTrnAccruedValuation = New DataColumn("CshTrnAccruedValuation", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshTrnAccruedValuation)
            Me.columnParcelAveFlag = New DataColumn("ParcelAveFlag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelAveFlag)
            Me.columnZeroRatePriceOK = New DataColumn("ZeroRatePriceOK", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroRatePriceOK)
            Me.columnValMethod = New DataColumn("ValMethod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValMethod)
            Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnMstTrnID = New DataColumn("MstTrnID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMstTrnID)
            Me.columnCoupon = New DataColumn("Coupon", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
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
            Me.columnMstTrnID.ReadOnly = true
            Me.columnMstTrnID.MaxLength = 26
            Me.columnCoupon.AllowDBNull = false
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow() As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            Return CType(Me.NewRow,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow(builder)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChanged(Me, New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow), e.Action))
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChanging(Me, New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
