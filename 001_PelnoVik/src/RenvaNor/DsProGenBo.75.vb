Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetFWDTrnListRow)
            
            ''' <summary>
            ''' Points each cached column field at the column of the same name already present in
            ''' the table's Columns collection. It creates no columns, so it must run after the
            ''' schema is in place. Any field whose name is not found is set to Nothing, and no
            ''' error is raised here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The order of these lookups does not matter, because each one reads a single
                ' column by name and none depends on another. The string must match the column
                ' name in the schema. If a column is renamed there but not here, its field is
                ' quietly left as Nothing, and the failure only shows up later wherever that field
                ' is used.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                ' Each column is read by name, so its position in the collection does not matter.
                ' Reordering columns in the schema needs no change here, but renaming one does.
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnRemarks = MyBase.Columns("Remarks")
                ' SettleID and SettleGroup are separate strings bound to separate fields. If both
                ' strings named the same column, both fields would hold one DataColumn object and
                ' the other column would have no field.
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
                ' Several names ending in Date follow in a row. A mistyped string that still names
                ' another existing column binds the wrong column silently instead of leaving
                ' Nothing, which is harder to spot than a miss.
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                ' These names differ only by prefix, such as TranPrice against WSPrice or
                ' fTranRefPrice. The prefix is part of the column name and must be copied exactly.
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnfTranRefPrice = MyBase.Columns("fTranRefPrice")
                Me.columnWSPrice = MyBase.Columns("WSPrice")
                Me.columnWSYTM = MyBase.Columns("WSYTM")
                Me.columnWSProfit = MyBase.Columns("WSProfit")
                Me.columnWSSettledValue = MyBase.Columns("WSSettledValue")
                ' The string indexer of DataColumnCollection can also match a name that differs
                ' only in letter case when just one column has that name, so a case slip here may
                ' still bind the intended column.
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnContractNote = MyBase.Columns("ContractNote")
                ' The field only caches a reference to the column, so nothing about the column's
                ' data type or contents is checked at this point.
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnTranYTM = MyBase.Columns("TranYTM")
                Me.columnSellYTM = MyBase.Columns("SellYTM")
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCummFV = MyBase.Columns("CummFV")
                Me.columnBaseMasterUnits = MyBase.Columns("BaseMasterUnits")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                ' CostSC and CostFC differ only in their suffix, as do several later pairs. Each
                ' string must keep its own suffix, because both names exist and swapping them
                ' raises no error.
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCummCost = MyBase.Columns("CummCost")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                Me.columnTranSCControl = MyBase.Columns("TranSCControl")
                Me.columnAccSCControl = MyBase.Columns("AccSCControl")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnAccSCNetProceed = MyBase.Columns("AccSCNetProceed")
                ' From here on most names come in Tran and Acc pairs, for example TranProceed with
                ' AccProceed. Matching each field with the string of its own prefix is what keeps
                ' the pair from being crossed.
                Me.columnTranProceed = MyBase.Columns("TranProceed")
                Me.columnAccProceed = MyBase.Columns("AccProceed")
                Me.columnTranBuyCapital = MyBase.Columns("TranBuyCapital")
                Me.columnAccCapital = MyBase.Columns("AccCapital")
                Me.columnTranIncome = MyBase.Columns("TranIncome")
                Me.columnAccTI = MyBase.Columns("AccTI")
                Me.columnTranGains = MyBase.Columns("TranGains")
                Me.columnAccGain = MyBase.Columns("AccGain")
                Me.columnTranAmortAccre = MyBase.Columns("TranAmortAccre")
                Me.columnAccAmortAccre = MyBase.Columns("AccAmortAccre")
                Me.columnTranPreAcq = MyBase.Columns("TranPreAcq")
                Me.columnAccPreAcq = MyBase.Columns("AccPreAcq")
                Me.columnTranExpenses = MyBase.Columns("TranExpenses")
                Me.columnAccExpenses = MyBase.Columns("AccExpenses")
                Me.columnTranFXGnL = MyBase.Columns("TranFXGnL")
                Me.columnAccFXGnL = MyBase.Columns("AccFXGnL")
                ' Names such as MarriedDeal, BrokerageFee and StampDuty are each looked up once. A
                ' column added to the schema gets no field until a line is added here.
                Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnOtherFee = MyBase.Columns("OtherFee")
                ' VAT is a prefix of VATF, so shortening or extending one string by a letter would
                ' quietly land on the other column instead of yielding Nothing.
                Me.columnVAT = MyBase.Columns("VAT")
                Me.columnVATF = MyBase.Columns("VATF")
                Me.columnSalesTax = MyBase.Columns("SalesTax")
                Me.columnTransactionLevy = MyBase.Columns("TransactionLevy")
                Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
                ' These names share the Cust prefix but have different endings. CustodianFeeCC and
                ' CustodianFeeFC differ by one letter, so a slip there crosses the two fields
                ' without error.
                Me.columnCustodianFeeCC = MyBase.Columns("CustodianFeeCC")
                Me.columnCustodianFeeFC = MyBase.Columns("CustodianFeeFC")
                Me.columnCustodianCode = MyBase.Columns("CustodianCode")
                Me.columnCustDebitGL = MyBase.Columns("CustDebitGL")
                Me.columnCustCreditGL = MyBase.Columns("CustCreditGL")
                Me.columnCustSettleID = MyBase.Columns("CustSettleID")
                Me.columnCustCurrency = MyBase.Columns("CustCurrency")
                ' SettFlag and ReversalFlag are bound exactly like the other columns, and nothing
                ' here treats them differently from any other.
                Me.columnSettFlag = MyBase.Columns("SettFlag")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                ' PurchaseDate, CapProcDate and ProcessDate are bound separately from the Date
                ' names above. Each field still refers to its own column even though all are read
                ' from the same collection.
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnCapProcDate = MyBase.Columns("CapProcDate")
                Me.columnProcessDate = MyBase.Columns("ProcessDate")
                Me.columnCrossTrade = MyBase.Columns("CrossTrade")
                Me.columnContraTrade = MyBase.Columns("ContraTrade")
                ' LCD and NCD differ in a single letter, so the same one-letter risk applies to
                ' them as to the VAT pair.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnSellParcelID = MyBase.Columns("SellParcelID")
                Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
                Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
                ' qInvType keeps the lowercase q prefix, like the names near the top. Leaving the
                ' prefix off gives Nothing instead of the column.
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnCshTrnAccruedValuation = MyBase.Columns("CshTrnAccruedValuation")
                Me.columnParcelAveFlag = MyBase.Columns("ParcelAveFlag")
                Me.columnZeroRatePriceOK = MyBase.Columns("ZeroRatePriceOK")
                Me.columnValMethod = MyBase.Columns("ValMethod")
                ' KeyInDate is a suffix of DealerKeyInDate, and KeyInBy of DealerKeyInBy. Dropping
                ' or adding the Dealer part binds the other column rather than failing.
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' This is the last binding. Running the whole method again is harmless and simply
                ' re-reads every column. It is needed after columns are removed or replaced,
                ' because otherwise the fields keep pointing at DataColumn objects that no longer
                ' belong to this table.
                Me.columnValCode = MyBase.Columns("ValCode")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
