Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettTranDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettTranRow)
            
            ''' <summary>
            ''' Each field caches one column of this table so callers don't repeat the name lookup.
            ''' In the code shown, only InitVars writes these fields. Each stays Nothing until that
            ''' method runs, and afterwards points at whichever column held the matching name at
            ''' that moment.
            ''' </summary>
            Private columnqSettleID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Fields are Private, so only code inside pLorvoVexSettTranDataTable can read them,
            ''' across all of its partial files. Each holds a reference to a column object, not a
            ''' value. A row's data is still read through the row, using the column as the key.
            ''' </summary>
            Private columnqSubSettleID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SettleDate, AccDate and RevDate are typed only as DataColumn, like every other field
            ''' here. The declaration says nothing about the column's DataType, so the date meaning
            ''' rests on the schema alone.
            ''' </summary>
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnRevDate As Global.System.Data.DataColumn
            
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqPaymentModeID As Global.System.Data.DataColumn
            
            Private columnSettleBankAcc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BankedAmt and BankGL are declared next to each other, but nothing ties the two
            ''' fields together. Code that needs both must check each one for Nothing on its own.
            ''' </summary>
            Private columnBankedAmt As Global.System.Data.DataColumn
            
            Private columnBankGL As Global.System.Data.DataColumn
            
            Private columnSettleAmt As Global.System.Data.DataColumn
            
            Private columnSettleGL As Global.System.Data.DataColumn
            
            Private columnFXGainsAmt As Global.System.Data.DataColumn
            
            Private columnFXGainsGL As Global.System.Data.DataColumn
            
            Private columnFCSettAmt As Global.System.Data.DataColumn
            
            Private columnFCSettGL As Global.System.Data.DataColumn
            
            Private columnFCSettCostAmt As Global.System.Data.DataColumn
            
            Private columnFCSettCostGL As Global.System.Data.DataColumn
            
            Private columnPaymentRef As Global.System.Data.DataColumn
            
            Private columnVoucherNo As Global.System.Data.DataColumn
            
            Private columnTrialBalanceRef As Global.System.Data.DataColumn
            
            Private columnReversalFlag As Global.System.Data.DataColumn
            
            Private columnRoundAdj As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' columnSettleID and columnqSettleID differ only by the q and share the same type.
            ''' Using one in place of the other compiles without complaint and quietly reads the
            ''' wrong column.
            ''' </summary>
            Private columnSettleID As Global.System.Data.DataColumn
            
            Private columnSettleGroup As Global.System.Data.DataColumn
            
            Private columnqVoucherID As Global.System.Data.DataColumn
            
            Private columnMasterBuyID As Global.System.Data.DataColumn
            
            Private columnqTranMethod As Global.System.Data.DataColumn
            
            Private columnqCDSAcc As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The field keeps the leading f of its column name. Renaming the field alone is
            ''' harmless because it is private, but the quoted name in InitVars must stay as it is.
            ''' </summary>
            Private columnfTranRefPrice As Global.System.Data.DataColumn
            
            Private columnWSPrice As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' WSYTM sits beside TranYTM further down. They are two independent columns, and
            ''' neither field is derived from the other.
            ''' </summary>
            Private columnWSYTM As Global.System.Data.DataColumn
            
            Private columnWSProfit As Global.System.Data.DataColumn
            
            Private columnWSSettledValue As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnPaymentEntity As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnContractNote As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            Private columnTranYTM As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCummFV As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnCummCost As Global.System.Data.DataColumn
            
            Private columnSCGrossProceed As Global.System.Data.DataColumn
            
            Private columnTranSCControl As Global.System.Data.DataColumn
            
            Private columnAccSCControl As Global.System.Data.DataColumn
            
            Private columnSCNetProceed As Global.System.Data.DataColumn
            
            Private columnAccSCNetProceed As Global.System.Data.DataColumn
            
            Private columnTranProceed As Global.System.Data.DataColumn
            
            Private columnAccProceed As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Field names copy the column names exactly. The irregular Tran and Acc pairing
            ''' therefore carries over to the fields, so columnAccCapital, not columnAccBuyCapital,
            ''' is the partner of columnTranBuyCapital.
            ''' </summary>
            Private columnTranBuyCapital As Global.System.Data.DataColumn
            
            Private columnAccCapital As Global.System.Data.DataColumn
            
            Private columnTranIncome As Global.System.Data.DataColumn
            
            Private columnAccTI As Global.System.Data.DataColumn
            
            Private columnTranGains As Global.System.Data.DataColumn
            
            Private columnAccGain As Global.System.Data.DataColumn
            
            Private columnTranAmortAccre As Global.System.Data.DataColumn
            
            Private columnAccAmortAccre As Global.System.Data.DataColumn
            
            Private columnTranPreAcq As Global.System.Data.DataColumn
            
            Private columnAccPreAcq As Global.System.Data.DataColumn
            
            Private columnTranExpenses As Global.System.Data.DataColumn
            
            Private columnAccExpenses As Global.System.Data.DataColumn
            
            Private columnTranFXGnL As Global.System.Data.DataColumn
            
            Private columnAccFXGnL As Global.System.Data.DataColumn
            
            Private columnMarriedDeal As Global.System.Data.DataColumn
            
            Private columnBrokerageFee As Global.System.Data.DataColumn
            
            Private columnClearingFee As Global.System.Data.DataColumn
            
            Private columnStampDuty As Global.System.Data.DataColumn
            
            Private columnOtherFee As Global.System.Data.DataColumn
            
            Private columnVAT As Global.System.Data.DataColumn
            
            Private columnGSTRevCharge As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' columnCustodianFeeCC and columnCustodianFeeFC differ only in their last two letters.
            ''' Each maps to its own column, so swapping them compiles but reads the other amount.
            ''' </summary>
            Private columnCustodianFeeCC As Global.System.Data.DataColumn
            
            Private columnCustodianFeeFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CustodianCode, CustDebitGL, CustCreditGL, CustSettleID and CustCurrency are five
            ''' unrelated fields. They share a prefix, but no grouping object holds them together.
            ''' </summary>
            Private columnCustodianCode As Global.System.Data.DataColumn
            
            Private columnCustDebitGL As Global.System.Data.DataColumn
            
            Private columnCustCreditGL As Global.System.Data.DataColumn
            
            Private columnCustSettleID As Global.System.Data.DataColumn
            
            Private columnCustCurrency As Global.System.Data.DataColumn
            
            Private columnSettFlag As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqEvtDeclareID As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnCapProcDate As Global.System.Data.DataColumn
            
            Private columnProcessDate As Global.System.Data.DataColumn
            
            Private columnCrossTrade As Global.System.Data.DataColumn
            
            Private columnContraTrade As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' LCD and NCD are kept exactly as their column names. The fields are plain column
            ''' references, like all the others.
            ''' </summary>
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnCshRollOverFlag As Global.System.Data.DataColumn
            
            Private columnShortSellStatus As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' These are the last fields declared. Each one has a matching assignment at the end of
            ''' InitVars, so adding a field means adding a lookup there too, or the new field stays
            ''' Nothing.
            ''' </summary>
            Private columnDealerKeyInDate As Global.System.Data.DataColumn
            
            Private columnDealerKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Overloads Sub InitVars()
                ' Every assignment looks its column up by name in the base collection. That lookup
                ' returns Nothing rather than raising when no column has the name. A column
                ' renamed or dropped in the schema therefore leaves its field Nothing here, and
                ' the error appears only where the field is later read. The quoted names must stay
                ' in step with the column names of the table the service fills. The lookups are
                ' independent and only read the collection, so their order does not matter.
                ' Running the method again against an unchanged collection yields the same
                ' references.
                Me.columnqSettleID = MyBase.Columns("qSettleID")
                ' A lookup that finds nothing does not stop the method. For example, if the table
                ' lacked "RevDate", columnRevDate would be left Nothing while columnqEventTrxID,
                ' right after it, would still be bound.
                Me.columnqSubSettleID = MyBase.Columns("qSubSettleID")
                ' The fields hold the column objects found at this moment. If a column is later
                ' removed and a new one is added under the same name, the field keeps the old
                ' object until this method runs again.
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                ' qCPCode is looked up only by name. Its DataType is not checked, so a same-named
                ' column of any type would be bound here just the same.
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqPaymentModeID = MyBase.Columns("qPaymentModeID")
                Me.columnSettleBankAcc = MyBase.Columns("SettleBankAcc")
                ' Each amount column and its general-ledger column, such as BankedAmt and BankGL,
                ' is found by a separate lookup. Finding one does not show that the other exists.
                Me.columnBankedAmt = MyBase.Columns("BankedAmt")
                Me.columnBankGL = MyBase.Columns("BankGL")
                ' SettleAmt and SettleGL are a second amount and GL pair, separate from BankedAmt
                ' and BankGL above. The two pairs do not share columns.
                Me.columnSettleAmt = MyBase.Columns("SettleAmt")
                Me.columnSettleGL = MyBase.Columns("SettleGL")
                Me.columnFXGainsAmt = MyBase.Columns("FXGainsAmt")
                Me.columnFXGainsGL = MyBase.Columns("FXGainsGL")
                ' These four lookups make two amount and GL pairs: FCSettAmt with FCSettGL, and
                ' FCSettCostAmt with FCSettCostGL. The second pair's names add "Cost" in the
                ' middle, not at either end.
                Me.columnFCSettAmt = MyBase.Columns("FCSettAmt")
                Me.columnFCSettGL = MyBase.Columns("FCSettGL")
                Me.columnFCSettCostAmt = MyBase.Columns("FCSettCostAmt")
                Me.columnFCSettCostGL = MyBase.Columns("FCSettCostGL")
                Me.columnPaymentRef = MyBase.Columns("PaymentRef")
                Me.columnVoucherNo = MyBase.Columns("VoucherNo")
                Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
                ' ReversalFlag is a separate column from RevDate above. Binding one says nothing
                ' about whether the other exists.
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnRoundAdj = MyBase.Columns("RoundAdj")
                ' KeyInDate and KeyInBy are bound here, and the Dealer-prefixed columns of the
                ' same shape are bound at the end of the method.
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                ' SettleID and qSettleID are two separate columns, and the prefix is part of the
                ' matched name, so neither lookup can stand in for the other. The same holds for
                ' qSubSettleID and CustSettleID.
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                ' qVoucherID and VoucherNo, bound earlier, are distinct names, so each field
                ' points at a different column.
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
                ' TradeDate, ValueDate, PayDate and MaturityDate are four separate columns. This
                ' method sets no order or relation between their values.
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                ' This name is matched as written, leading lowercase letter included. Keep it
                ' identical to the column's name rather than making it match the neighbouring
                ' names.
                Me.columnfTranRefPrice = MyBase.Columns("fTranRefPrice")
                Me.columnWSPrice = MyBase.Columns("WSPrice")
                Me.columnWSYTM = MyBase.Columns("WSYTM")
                Me.columnWSProfit = MyBase.Columns("WSProfit")
                Me.columnWSSettledValue = MyBase.Columns("WSSettledValue")
                ' SettCurrency is one of three currency-named columns, along with qCurrencyCode
                ' and CustCurrency. All three are bound independently, and a missing one leaves
                ' only its own field Nothing.
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnContractNote = MyBase.Columns("ContractNote")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnTranYTM = MyBase.Columns("TranYTM")
                ' UnitFaceValue and CummFV are separate columns. Nothing here computes one from
                ' the other; both come straight from the table.
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCummFV = MyBase.Columns("CummFV")
                ' CostSC, CostFC and CummCost each get their own lookup. The SC and FC suffixes
                ' are part of the matched names.
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCummCost = MyBase.Columns("CummCost")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                ' The Tran and Acc columns from here through AccFXGnL come in pairs, but their
                ' names do not mirror each other. TranBuyCapital pairs with AccCapital, TranIncome
                ' with AccTI, and TranGains with AccGain. A pair's second name cannot be derived
                ' from the first by swapping the prefix.
                Me.columnTranSCControl = MyBase.Columns("TranSCControl")
                Me.columnAccSCControl = MyBase.Columns("AccSCControl")
                ' SCNetProceed has no Tran prefix, yet it sits in the paired run next to
                ' AccSCNetProceed. Like TranSCControl and AccSCControl, the pair is still two
                ' independent lookups.
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnAccSCNetProceed = MyBase.Columns("AccSCNetProceed")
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
                Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
                ' The fee columns, from BrokerageFee through GSTRevCharge, are each bound alone.
                ' No total or combined fee column is looked up in this method.
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnOtherFee = MyBase.Columns("OtherFee")
                Me.columnVAT = MyBase.Columns("VAT")
                Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
                ' CustodianFeeCC and CustodianFeeFC must both match exactly, and a missing one
                ' does not affect the other's field.
                Me.columnCustodianFeeCC = MyBase.Columns("CustodianFeeCC")
                Me.columnCustodianFeeFC = MyBase.Columns("CustodianFeeFC")
                Me.columnCustodianCode = MyBase.Columns("CustodianCode")
                ' CustDebitGL and CustCreditGL are separate from the BankGL, SettleGL and other GL
                ' columns bound above. Each GL field points at its own column.
                Me.columnCustDebitGL = MyBase.Columns("CustDebitGL")
                Me.columnCustCreditGL = MyBase.Columns("CustCreditGL")
                Me.columnCustSettleID = MyBase.Columns("CustSettleID")
                Me.columnCustCurrency = MyBase.Columns("CustCurrency")
                Me.columnSettFlag = MyBase.Columns("SettFlag")
                ' qMasterID and MasterBuyID, bound earlier, are separate columns even though both
                ' names contain "Master".
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                ' PurchaseDate, CapProcDate and ProcessDate are three more date-named columns.
                ' Together with the earlier ones, that makes well over a dozen independent date
                ' lookups.
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnCapProcDate = MyBase.Columns("CapProcDate")
                Me.columnProcessDate = MyBase.Columns("ProcessDate")
                ' CrossTrade and ContraTrade differ in their middle letters. Each lookup needs its
                ' exact name.
                Me.columnCrossTrade = MyBase.Columns("CrossTrade")
                Me.columnContraTrade = MyBase.Columns("ContraTrade")
                ' LCD and NCD are each matched by their own three-letter name.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                ' ParcelID is looked up by name like every other column. Nothing here treats it as
                ' a key or checks that it is unique.
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
                Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
                ' DealerKeyInDate and DealerKeyInBy are separate from KeyInDate and KeyInBy bound
                ' earlier, and each is found only by its own name.
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                ' After this last assignment the method returns without checking any field. A
                ' column missing by name shows up only when code later reads the field that was
                ' left Nothing.
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
