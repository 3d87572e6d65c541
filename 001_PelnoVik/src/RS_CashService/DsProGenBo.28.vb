Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexSettTranDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexSettTranRow)
            
            ''' <summary>
            ''' Each of these fields stays Nothing until InitVars assigns it from Columns. Reading
            ''' one before that gives no column.
            ''' </summary>
            Private columnqSettleID As System.Data.DataColumn
            
            ''' <summary>
            ''' qSubSettleID is its own column beside qSettleID. This class neither checks a value
            ''' in one against the other nor copies between them, so any link between the two lives
            ''' outside this table.
            ''' </summary>
            Private columnqSubSettleID As System.Data.DataColumn
            
            ''' <summary>
            ''' SettleDate, AccDate and RevDate are three separate columns. Nothing in this class
            ''' compares them or enforces an order among their values.
            ''' </summary>
            Private columnSettleDate As System.Data.DataColumn
            
            Private columnAccDate As System.Data.DataColumn
            
            Private columnRevDate As System.Data.DataColumn
            
            ''' <summary>
            ''' qEventTrxID and qEvtDeclareID are spelled differently and bound to different
            ''' columns. A lookup has to use the exact string of the one it means, or it returns
            ''' Nothing.
            ''' </summary>
            Private columnqEventTrxID As System.Data.DataColumn
            
            Private columnRemarks As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqCurrencyCode As System.Data.DataColumn
            
            Private columnqCPCode As System.Data.DataColumn
            
            Private columnqPaymentModeID As System.Data.DataColumn
            
            Private columnSettleBankAcc As System.Data.DataColumn
            
            ''' <summary>
            ''' BankedAmt and BankGL pair up by name only. The table binds them as two unrelated
            ''' columns, so changing the binding of one leaves the other untouched.
            ''' </summary>
            Private columnBankedAmt As System.Data.DataColumn
            
            Private columnBankGL As System.Data.DataColumn
            
            Private columnSettleAmt As System.Data.DataColumn
            
            Private columnSettleGL As System.Data.DataColumn
            
            ''' <summary>
            ''' FXGainsAmt, FXGainsGL and the FCSett names that follow repeat the Amt and GL suffix
            ''' pattern. Each is still looked up on its own line in InitVars, so a new pair needs
            ''' two fields and two lookups.
            ''' </summary>
            Private columnFXGainsAmt As System.Data.DataColumn
            
            Private columnFXGainsGL As System.Data.DataColumn
            
            Private columnFCSettAmt As System.Data.DataColumn
            
            Private columnFCSettGL As System.Data.DataColumn
            
            Private columnFCSettCostAmt As System.Data.DataColumn
            
            Private columnFCSettCostGL As System.Data.DataColumn
            
            Private columnPaymentRef As System.Data.DataColumn
            
            Private columnVoucherNo As System.Data.DataColumn
            
            Private columnTrialBalanceRef As System.Data.DataColumn
            
            ''' <summary>
            ''' ReversalFlag and RevDate are separate columns. Nothing in this class sets one when
            ''' the other changes.
            ''' </summary>
            Private columnReversalFlag As System.Data.DataColumn
            
            Private columnRoundAdj As System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInDate and KeyInBy are a different pair from DealerKeyInDate and DealerKeyInBy at
            ''' the end of the field list. Each of the four has its own field and its own lookup.
            ''' </summary>
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            Private columnqTrnCode As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            ''' <summary>
            ''' SettleID is a column separate from qSettleID. Nothing here derives one from the
            ''' other.
            ''' </summary>
            Private columnSettleID As System.Data.DataColumn
            
            ''' <summary>
            ''' SettleGroup is a column of its own. This class derives nothing from it and groups no
            ''' rows by it.
            ''' </summary>
            Private columnSettleGroup As System.Data.DataColumn
            
            ''' <summary>
            ''' qVoucherID and VoucherNo are two columns bound under different names. This code does
            ''' not keep their values in step.
            ''' </summary>
            Private columnqVoucherID As System.Data.DataColumn
            
            ''' <summary>
            ''' MasterBuyID and qMasterID are bound to two different columns. Their similar names do
            ''' not make them share a value here.
            ''' </summary>
            Private columnMasterBuyID As System.Data.DataColumn
            
            Private columnqTranMethod As System.Data.DataColumn
            
            Private columnqCDSAcc As System.Data.DataColumn
            
            ''' <summary>
            ''' TradeDate, ValueDate, PayDate and MaturityDate are declared together but are
            ''' independent columns. This class imposes no order among their values.
            ''' </summary>
            Private columnTradeDate As System.Data.DataColumn
            
            Private columnValueDate As System.Data.DataColumn
            
            Private columnPayDate As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnqAssetAccType As System.Data.DataColumn
            
            ''' <summary>
            ''' TranPrice, fTranRefPrice and WSPrice are three separate price columns. Only
            ''' fTranRefPrice carries the lowercase prefix, so the lookup string differs in form
            ''' from its neighbours.
            ''' </summary>
            Private columnTranPrice As System.Data.DataColumn
            
            Private columnfTranRefPrice As System.Data.DataColumn
            
            Private columnWSPrice As System.Data.DataColumn
            
            Private columnWSYTM As System.Data.DataColumn
            
            Private columnWSProfit As System.Data.DataColumn
            
            Private columnWSSettledValue As System.Data.DataColumn
            
            ''' <summary>
            ''' SettCurrency is declared apart from qCurrencyCode and CustCurrency. Its place in the
            ''' field list has no effect on which column it binds to.
            ''' </summary>
            Private columnSettCurrency As System.Data.DataColumn
            
            Private columnqBankAccNo As System.Data.DataColumn
            
            Private columnPaymentEntity As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnContractNote As System.Data.DataColumn
            
            Private columnExchgRateSF As System.Data.DataColumn
            
            Private columnTranYTM As System.Data.DataColumn
            
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnCummFV As System.Data.DataColumn
            
            ''' <summary>
            ''' CostSC and CostFC use SC and FC suffixes, while CustodianFeeCC and CustodianFeeFC
            ''' further down use CC and FC. Copying one suffix onto another name gives a string the
            ''' indexer cannot find, and the field is left Nothing.
            ''' </summary>
            Private columnCostSC As System.Data.DataColumn
            
            Private columnCostFC As System.Data.DataColumn
            
            Private columnCummCost As System.Data.DataColumn
            
            Private columnSCGrossProceed As System.Data.DataColumn
            
            Private columnTranSCControl As System.Data.DataColumn
            
            Private columnAccSCControl As System.Data.DataColumn
            
            Private columnSCNetProceed As System.Data.DataColumn
            
            Private columnAccSCNetProceed As System.Data.DataColumn
            
            Private columnTranProceed As System.Data.DataColumn
            
            Private columnAccProceed As System.Data.DataColumn
            
            ''' <summary>
            ''' The Tran and Acc names in this run are not all mirror images. TranBuyCapital pairs
            ''' with AccCapital, TranIncome with AccTI, and TranGains with AccGain. Building an Acc
            ''' name by copying its Tran neighbour would give a lookup that returns Nothing.
            ''' </summary>
            Private columnTranBuyCapital As System.Data.DataColumn
            
            Private columnAccCapital As System.Data.DataColumn
            
            Private columnTranIncome As System.Data.DataColumn
            
            Private columnAccTI As System.Data.DataColumn
            
            Private columnTranGains As System.Data.DataColumn
            
            Private columnAccGain As System.Data.DataColumn
            
            Private columnTranAmortAccre As System.Data.DataColumn
            
            Private columnAccAmortAccre As System.Data.DataColumn
            
            Private columnTranPreAcq As System.Data.DataColumn
            
            Private columnAccPreAcq As System.Data.DataColumn
            
            Private columnTranExpenses As System.Data.DataColumn
            
            Private columnAccExpenses As System.Data.DataColumn
            
            Private columnTranFXGnL As System.Data.DataColumn
            
            Private columnAccFXGnL As System.Data.DataColumn
            
            ''' <summary>
            ''' MarriedDeal sits between the Tran/Acc pairs and the fee columns but belongs to
            ''' neither group. It is bound on its own line like the rest.
            ''' </summary>
            Private columnMarriedDeal As System.Data.DataColumn
            
            ''' <summary>
            ''' BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT and GSTRevCharge are separate
            ''' columns. Nothing in this class sums them or checks them against any proceeds column.
            ''' </summary>
            Private columnBrokerageFee As System.Data.DataColumn
            
            Private columnClearingFee As System.Data.DataColumn
            
            Private columnStampDuty As System.Data.DataColumn
            
            Private columnOtherFee As System.Data.DataColumn
            
            Private columnVAT As System.Data.DataColumn
            
            Private columnGSTRevCharge As System.Data.DataColumn
            
            Private columnCustodianFeeCC As System.Data.DataColumn
            
            Private columnCustodianFeeFC As System.Data.DataColumn
            
            ''' <summary>
            ''' The Cust-prefixed columns, from CustodianCode through CustCurrency, form their own
            ''' group. CustSettleID is a third settle-ID column, distinct from both qSettleID and
            ''' SettleID.
            ''' </summary>
            Private columnCustodianCode As System.Data.DataColumn
            
            Private columnCustDebitGL As System.Data.DataColumn
            
            Private columnCustCreditGL As System.Data.DataColumn
            
            Private columnCustSettleID As System.Data.DataColumn
            
            Private columnCustCurrency As System.Data.DataColumn
            
            ''' <summary>
            ''' SettFlag, ReversalFlag and CshRollOverFlag are three independent flag columns.
            ''' Setting one has no effect on the others through this class.
            ''' </summary>
            Private columnSettFlag As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqEvtDeclareID As System.Data.DataColumn
            
            Private columnPurchaseDate As System.Data.DataColumn
            
            Private columnCapProcDate As System.Data.DataColumn
            
            Private columnProcessDate As System.Data.DataColumn
            
            Private columnCrossTrade As System.Data.DataColumn
            
            Private columnContraTrade As System.Data.DataColumn
            
            ''' <summary>
            ''' LCD and NCD are bound by these exact strings. They are used as they stand.
            ''' </summary>
            Private columnLCD As System.Data.DataColumn
            
            Private columnNCD As System.Data.DataColumn
            
            Private columnParcelID As System.Data.DataColumn
            
            Private columnCshRollOverFlag As System.Data.DataColumn
            
            Private columnShortSellStatus As System.Data.DataColumn
            
            Private columnDealerKeyInDate As System.Data.DataColumn
            
            ''' <summary>
            ''' DealerKeyInBy is the last field declared and is bound by the last line of InitVars.
            ''' </summary>
            Private columnDealerKeyInBy As System.Data.DataColumn
            
            ''' <summary>
            ''' Binds each cached column field to the column of the same name in this table's
            ''' Columns collection. Each lookup stands alone, so the order of the lines carries no
            ''' meaning. The debugger attribute marks the method as non-user code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The string indexer returns Nothing when the table has no column of that name
                ' instead of throwing. So a column dropped or renamed in the schema leaves its
                ' field Nothing here, and the failure only shows where that field is later read.
                Me.columnqSettleID = MyBase.Columns("qSettleID")
                ' These fields hold references to column objects, not names. If this table's
                ' columns are replaced, the fields keep pointing at the old columns until InitVars
                ' runs again.
                Me.columnqSubSettleID = MyBase.Columns("qSubSettleID")
                ' Each call to InitVars overwrites the fields with fresh lookups. Running it again
                ' after the columns change rebinds them, and it holds no other state. The lookups
                ' go through MyBase.Columns, this table's own collection, so they cannot pick up a
                ' same-named column from another table in the DsProGenBo set.
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnRemarks = MyBase.Columns("Remarks")
                ' qFundCode, qCurrencyCode and qCPCode are three different code columns. Binding
                ' one name into the wrong field would pass silently, because each string still
                ' matches a real column.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqPaymentModeID = MyBase.Columns("qPaymentModeID")
                Me.columnSettleBankAcc = MyBase.Columns("SettleBankAcc")
                ' A worked case: if the schema holds BankedAmt but this string were misspelt, the
                ' indexer would return Nothing. This assignment would then succeed, and reads
                ' through columnBankedAmt would fail instead.
                Me.columnBankedAmt = MyBase.Columns("BankedAmt")
                Me.columnBankGL = MyBase.Columns("BankGL")
                Me.columnSettleAmt = MyBase.Columns("SettleAmt")
                Me.columnSettleGL = MyBase.Columns("SettleGL")
                Me.columnFXGainsAmt = MyBase.Columns("FXGainsAmt")
                Me.columnFXGainsGL = MyBase.Columns("FXGainsGL")
                Me.columnFCSettAmt = MyBase.Columns("FCSettAmt")
                Me.columnFCSettGL = MyBase.Columns("FCSettGL")
                Me.columnFCSettCostAmt = MyBase.Columns("FCSettCostAmt")
                Me.columnFCSettCostGL = MyBase.Columns("FCSettCostGL")
                Me.columnPaymentRef = MyBase.Columns("PaymentRef")
                ' VoucherNo is bound here and qVoucherID much later. Because the two lines are far
                ' apart, renaming one column means finding and editing its line separately.
                Me.columnVoucherNo = MyBase.Columns("VoucherNo")
                Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnRoundAdj = MyBase.Columns("RoundAdj")
                ' KeyInDate and KeyInBy are bound here. The dealer versions are bound on the last
                ' two lines, and swapping either pair's strings would go unnoticed here.
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                ' This binds SettleID, not qSettleID. Swapping the two strings would raise no
                ' error, since neither lookup fails, but each field would then read the other
                ' column's data.
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                ' qVoucherID binds independently of the VoucherNo line above. Neither lookup
                ' depends on the other having run first.
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
                ' TradeDate through MaturityDate are looked up one by one. A table missing any one
                ' of them leaves only that field Nothing, and the remaining lookups still run.
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                ' The lowercase f is part of the column name as written. The string must name the
                ' column as the table holds it.
                Me.columnfTranRefPrice = MyBase.Columns("fTranRefPrice")
                Me.columnWSPrice = MyBase.Columns("WSPrice")
                Me.columnWSYTM = MyBase.Columns("WSYTM")
                Me.columnWSProfit = MyBase.Columns("WSProfit")
                Me.columnWSSettledValue = MyBase.Columns("WSSettledValue")
                ' SettCurrency, qCurrencyCode and CustCurrency are three separate columns. Binding
                ' a name to the wrong one of these fields would raise no error here.
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                ' qBankAccNo and SettleBankAcc are separate columns. A mix-up between them passes
                ' here without error.
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnContractNote = MyBase.Columns("ContractNote")
                ' ExchgRateSF binds a single column. InitVars does no conversion or scaling and
                ' only records which column object holds the rate.
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnTranYTM = MyBase.Columns("TranYTM")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCummFV = MyBase.Columns("CummFV")
                ' CostSC and CostFC are bound one after the other. Swapping their strings would
                ' bind each field to the other's data without error.
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCummCost = MyBase.Columns("CummCost")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                Me.columnTranSCControl = MyBase.Columns("TranSCControl")
                Me.columnAccSCControl = MyBase.Columns("AccSCControl")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnAccSCNetProceed = MyBase.Columns("AccSCNetProceed")
                Me.columnTranProceed = MyBase.Columns("TranProceed")
                Me.columnAccProceed = MyBase.Columns("AccProceed")
                ' TranBuyCapital is the one Tran name here with "Buy" in it. Its Acc counterpart,
                ' bound next, is AccCapital without it.
                Me.columnTranBuyCapital = MyBase.Columns("TranBuyCapital")
                Me.columnAccCapital = MyBase.Columns("AccCapital")
                Me.columnTranIncome = MyBase.Columns("TranIncome")
                ' AccTI is the Acc column paired with TranIncome above. The lookup uses the short
                ' form exactly as the table names it.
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
                Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
                ' The fee columns bind in a contiguous block. Adding a fee column means adding
                ' both a field and a line, since nothing here scans Columns for extra names.
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnOtherFee = MyBase.Columns("OtherFee")
                Me.columnVAT = MyBase.Columns("VAT")
                Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
                ' CustodianFeeCC and CustodianFeeFC end in CC and FC, not SC and FC like CostSC
                ' and CostFC. The string must match this suffix.
                Me.columnCustodianFeeCC = MyBase.Columns("CustodianFeeCC")
                Me.columnCustodianFeeFC = MyBase.Columns("CustodianFeeFC")
                Me.columnCustodianCode = MyBase.Columns("CustodianCode")
                Me.columnCustDebitGL = MyBase.Columns("CustDebitGL")
                Me.columnCustCreditGL = MyBase.Columns("CustCreditGL")
                ' CustSettleID is bound apart from qSettleID and SettleID. This gives three
                ' distinct settle-ID fields that this method never cross-checks.
                Me.columnCustSettleID = MyBase.Columns("CustSettleID")
                Me.columnCustCurrency = MyBase.Columns("CustCurrency")
                ' SettFlag binds separately from ReversalFlag above and CshRollOverFlag below, and
                ' each lookup stands alone.
                Me.columnSettFlag = MyBase.Columns("SettFlag")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnCapProcDate = MyBase.Columns("CapProcDate")
                Me.columnProcessDate = MyBase.Columns("ProcessDate")
                Me.columnCrossTrade = MyBase.Columns("CrossTrade")
                Me.columnContraTrade = MyBase.Columns("ContraTrade")
                ' LCD and NCD are looked up by their exact short names. A longer or differently
                ' cased spelling would not be the string written here.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
                Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
                ' DealerKeyInDate and the DealerKeyInBy line after it bind the dealer pair. They
                ' are separate from KeyInDate and KeyInBy bound earlier.
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                ' This is the last binding. A column added to the table needs its own field and a
                ' line here, or it can only be reached through Columns by name.
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
