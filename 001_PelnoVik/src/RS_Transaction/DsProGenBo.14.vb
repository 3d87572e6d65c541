' Binds the private DataColumn fields of a typed DataTable, nested in the DsProGenBo DataSet and
' derived from TypedTableBase(Of pLorvoVexSettTranRow), to the columns already held in its base
' Columns collection. Once bound, code in the class can reach a column through a field instead of
' a string lookup each time. InitVars looks up every column by its name string and stores the
' result in the matching field. The fields are only valid after the columns exist in the table and
' InitVars has run. A name with no matching column leaves its field Nothing rather than raising an
' error.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Transaction
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexSettTranDataTable
            Inherits TypedTableBase(Of pLorvoVexSettTranRow)
            
            ''' <summary>
            ''' Each private field below caches one DataColumn of this table, and InitVars fills it
            ''' by looking up the field's own name without its "column" prefix. Renaming a column
            ''' therefore means changing both the field and its lookup string, or the field will
            ''' hold Nothing.
            ''' </summary>
            Private columnqSettleID As DataColumn
            
            ''' <summary>
            ''' qSubSettleID and qSettleID are separate columns. If both lookups named the same
            ''' column, nothing would fail, and the two fields would quietly reference one
            ''' DataColumn object.
            ''' </summary>
            Private columnqSubSettleID As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnRevDate As DataColumn
            
            Private columnqEventTrxID As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnqPaymentModeID As DataColumn
            
            Private columnSettleBankAcc As DataColumn
            
            Private columnBankedAmt As DataColumn
            
            Private columnBankGL As DataColumn
            
            Private columnSettleAmt As DataColumn
            
            Private columnSettleGL As DataColumn
            
            Private columnFXGainsAmt As DataColumn
            
            Private columnFXGainsGL As DataColumn
            
            Private columnFCSettAmt As DataColumn
            
            Private columnFCSettGL As DataColumn
            
            Private columnFCSettCostAmt As DataColumn
            
            Private columnFCSettCostGL As DataColumn
            
            Private columnPaymentRef As DataColumn
            
            Private columnVoucherNo As DataColumn
            
            Private columnTrialBalanceRef As DataColumn
            
            Private columnReversalFlag As DataColumn
            
            Private columnRoundAdj As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            ''' <summary>
            ''' SettleID is a different column from qSettleID, despite the shared stem, and each is
            ''' looked up under its own exact name.
            ''' </summary>
            Private columnSettleID As DataColumn
            
            Private columnSettleGroup As DataColumn
            
            Private columnqVoucherID As DataColumn
            
            Private columnMasterBuyID As DataColumn
            
            Private columnqTranMethod As DataColumn
            
            Private columnqCDSAcc As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            ''' <summary>
            ''' TranPrice and fTranRefPrice are two distinct columns. The lowercase f belongs to the
            ''' column name "fTranRefPrice" itself, so the lookup string must keep it.
            ''' </summary>
            Private columnTranPrice As DataColumn
            
            Private columnfTranRefPrice As DataColumn
            
            Private columnWSPrice As DataColumn
            
            Private columnWSYTM As DataColumn
            
            Private columnWSProfit As DataColumn
            
            Private columnWSSettledValue As DataColumn
            
            ''' <summary>
            ''' SettCurrency, qCurrencyCode and CustCurrency are three separate columns, each cached
            ''' in its own field, so a change to one currency column touches only its own field and
            ''' lookup.
            ''' </summary>
            Private columnSettCurrency As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnPaymentEntity As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnContractNote As DataColumn
            
            Private columnExchgRateSF As DataColumn
            
            Private columnTranYTM As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCummFV As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnCummCost As DataColumn
            
            Private columnSCGrossProceed As DataColumn
            
            Private columnTranSCControl As DataColumn
            
            Private columnAccSCControl As DataColumn
            
            Private columnSCNetProceed As DataColumn
            
            Private columnAccSCNetProceed As DataColumn
            
            Private columnTranProceed As DataColumn
            
            Private columnAccProceed As DataColumn
            
            ''' <summary>
            ''' From here most fields come in Tran and Acc pairs, such as TranProceed with
            ''' AccProceed, TranIncome with AccTI and TranGains with AccGain. The partners' suffixes
            ''' do not always match, so each lookup string must follow its own field rather than its
            ''' partner.
            ''' </summary>
            Private columnTranBuyCapital As DataColumn
            
            Private columnAccCapital As DataColumn
            
            Private columnTranIncome As DataColumn
            
            Private columnAccTI As DataColumn
            
            Private columnTranGains As DataColumn
            
            Private columnAccGain As DataColumn
            
            Private columnTranAmortAccre As DataColumn
            
            Private columnAccAmortAccre As DataColumn
            
            Private columnTranPreAcq As DataColumn
            
            Private columnAccPreAcq As DataColumn
            
            Private columnTranExpenses As DataColumn
            
            Private columnAccExpenses As DataColumn
            
            Private columnTranFXGnL As DataColumn
            
            Private columnAccFXGnL As DataColumn
            
            Private columnMarriedDeal As DataColumn
            
            Private columnBrokerageFee As DataColumn
            
            Private columnClearingFee As DataColumn
            
            Private columnStampDuty As DataColumn
            
            Private columnOtherFee As DataColumn
            
            Private columnVAT As DataColumn
            
            Private columnGSTRevCharge As DataColumn
            
            Private columnCustodianFeeCC As DataColumn
            
            Private columnCustodianFeeFC As DataColumn
            
            Private columnCustodianCode As DataColumn
            
            Private columnCustDebitGL As DataColumn
            
            Private columnCustCreditGL As DataColumn
            
            Private columnCustSettleID As DataColumn
            
            Private columnCustCurrency As DataColumn
            
            Private columnSettFlag As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqEvtDeclareID As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnCapProcDate As DataColumn
            
            Private columnProcessDate As DataColumn
            
            Private columnCrossTrade As DataColumn
            
            Private columnContraTrade As DataColumn
            
            ''' <summary>
            ''' LCD and NCD are taken as the exact column names "LCD" and "NCD" and are bound the
            ''' same way as every other field.
            ''' </summary>
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnCshRollOverFlag As DataColumn
            
            Private columnShortSellStatus As DataColumn
            
            Private columnDealerKeyInDate As DataColumn
            
            ''' <summary>
            ''' DealerKeyInBy is the last field, and InitVars ends with its lookup. A new column
            ''' needs both a field here and a matching assignment in InitVars, or the field stays
            ''' Nothing.
            ''' </summary>
            Private columnDealerKeyInBy As DataColumn
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over InitVars by default. To trace a
            ''' binding that came out as Nothing, set a breakpoint inside the method or turn off
            ''' Just My Code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Every line reads the base Columns collection by name, and DataColumnCollection
                ' returns Nothing instead of throwing when no column has that name. For example,
                ' if the table holds a column named "qSettleID", columnqSettleID now references
                ' that same DataColumn object; if it does not, the field becomes Nothing and the
                ' problem only shows where the field is later used. Calling this before the
                ' columns are added leaves every field Nothing. Calling it again after columns are
                ' replaced re-points the fields at the current objects. The assignments are
                ' independent, so their order carries no meaning.
                Me.columnqSettleID = MyBase.Columns("qSettleID")
                Me.columnqSubSettleID = MyBase.Columns("qSubSettleID")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqPaymentModeID = MyBase.Columns("qPaymentModeID")
                Me.columnSettleBankAcc = MyBase.Columns("SettleBankAcc")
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
                Me.columnVoucherNo = MyBase.Columns("VoucherNo")
                Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnRoundAdj = MyBase.Columns("RoundAdj")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                ' The string here is "SettleID" with no q prefix, matching columnSettleID. The
                ' qSettleID lookup at the top of the method is the one that uses the prefix.
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                ' The lookup keeps the f prefix exactly as the field name does. Dropping it would
                ' look for a column "TranRefPrice" that the field was never meant to hold.
                Me.columnfTranRefPrice = MyBase.Columns("fTranRefPrice")
                Me.columnWSPrice = MyBase.Columns("WSPrice")
                Me.columnWSYTM = MyBase.Columns("WSYTM")
                Me.columnWSProfit = MyBase.Columns("WSProfit")
                Me.columnWSSettledValue = MyBase.Columns("WSSettledValue")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnContractNote = MyBase.Columns("ContractNote")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnTranYTM = MyBase.Columns("TranYTM")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                ' CummFV and CummCost keep the spelling "Cumm" in both field and name. Correcting
                ' the spelling in only one place would leave the field Nothing.
                Me.columnCummFV = MyBase.Columns("CummFV")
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
                Me.columnTranBuyCapital = MyBase.Columns("TranBuyCapital")
                Me.columnAccCapital = MyBase.Columns("AccCapital")
                Me.columnTranIncome = MyBase.Columns("TranIncome")
                ' AccTI is the partner of TranIncome but shares no suffix with it. The lookup uses
                ' "AccTI" exactly, matching the field columnAccTI.
                Me.columnAccTI = MyBase.Columns("AccTI")
                Me.columnTranGains = MyBase.Columns("TranGains")
                Me.columnAccGain = MyBase.Columns("AccGain")
                Me.columnTranAmortAccre = MyBase.Columns("TranAmortAccre")
                Me.columnAccAmortAccre = MyBase.Columns("AccAmortAccre")
                Me.columnTranPreAcq = MyBase.Columns("TranPreAcq")
                Me.columnAccPreAcq = MyBase.Columns("AccPreAcq")
                Me.columnTranExpenses = MyBase.Columns("TranExpenses")
                Me.columnAccExpenses = MyBase.Columns("AccExpenses")
                ' TranFXGnL and AccFXGnL are separate from the FXGainsAmt and FXGainsGL columns
                ' bound earlier. Each of the four has its own field and lookup.
                Me.columnTranFXGnL = MyBase.Columns("TranFXGnL")
                Me.columnAccFXGnL = MyBase.Columns("AccFXGnL")
                Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnOtherFee = MyBase.Columns("OtherFee")
                Me.columnVAT = MyBase.Columns("VAT")
                Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
                ' CustodianFeeCC and CustodianFeeFC differ only in their last two letters. A slip
                ' between them would bind both fields to one column without any error.
                Me.columnCustodianFeeCC = MyBase.Columns("CustodianFeeCC")
                Me.columnCustodianFeeFC = MyBase.Columns("CustodianFeeFC")
                Me.columnCustodianCode = MyBase.Columns("CustodianCode")
                Me.columnCustDebitGL = MyBase.Columns("CustDebitGL")
                Me.columnCustCreditGL = MyBase.Columns("CustCreditGL")
                Me.columnCustSettleID = MyBase.Columns("CustSettleID")
                Me.columnCustCurrency = MyBase.Columns("CustCurrency")
                Me.columnSettFlag = MyBase.Columns("SettFlag")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnCapProcDate = MyBase.Columns("CapProcDate")
                Me.columnProcessDate = MyBase.Columns("ProcessDate")
                Me.columnCrossTrade = MyBase.Columns("CrossTrade")
                Me.columnContraTrade = MyBase.Columns("ContraTrade")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
                Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                ' After this last lookup, every field references either its matching column or
                ' Nothing. InitVars does not check which, so code that relies on a field must
                ' tolerate or avoid a Nothing left by a missing column name.
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            End Sub
        End Class
    End Class
End Namespace
