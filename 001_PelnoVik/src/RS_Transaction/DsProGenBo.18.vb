Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_Transaction
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetFWDTrnListRow)
            
            ''' <summary>
            ''' Each field caches one DataColumn of this table, so typed accessors can skip a
            ''' by-name lookup on every read. The fields are Nothing until InitVars runs. A field
            ''' added here without a matching assignment in InitVars stays Nothing.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            ''' <summary>
            ''' Every field below is typed as plain DataColumn, whatever values its column holds.
            ''' The value type is kept on the DataColumn object's own DataType property, so nothing
            ''' in these declarations constrains what a row may store in that column.
            ''' </summary>
            Private columnqTrnCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            ''' <summary>
            ''' Only the lookup string in InitVars decides which column a field receives; the
            ''' field's own name is never used for binding. Renaming a field alone changes nothing
            ''' at run time, but editing its string in InitVars changes or breaks the binding.
            ''' </summary>
            Private columnRemarks As DataColumn
            
            Private columnSettleID As DataColumn
            
            Private columnSettleGroup As DataColumn
            
            Private columnqVoucherID As DataColumn
            
            Private columnMasterBuyID As DataColumn
            
            Private columnqTranMethod As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCDSAcc As DataColumn
            
            ''' <summary>
            ''' The six fields from TradeDate to RevDate are separate columns. Nothing in this class
            ''' relates them to each other or checks their values, so no ordering between these
            ''' dates is enforced here.
            ''' </summary>
            Private columnTradeDate As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnRevDate As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            ''' <summary>
            ''' The 106 lookup strings in InitVars are all different, even ignoring case. No two
            ''' fields are therefore bound by name to the same column, and TranPrice, fTranRefPrice
            ''' and the WS fields each end up on a distinct column or on Nothing.
            ''' </summary>
            Private columnTranPrice As DataColumn
            
            Private columnfTranRefPrice As DataColumn
            
            Private columnWSPrice As DataColumn
            
            Private columnWSYTM As DataColumn
            
            Private columnWSProfit As DataColumn
            
            Private columnWSSettledValue As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnPaymentEntity As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnContractNote As DataColumn
            
            Private columnExchgRateSF As DataColumn
            
            Private columnTranYTM As DataColumn
            
            Private columnSellYTM As DataColumn
            
            Private columnAmortYTM As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCummFV As DataColumn
            
            Private columnBaseMasterUnits As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            ''' <summary>
            ''' CostSC and CostFC are two independent columns, as are the Tran and Acc pairs that
            ''' follow. This class does no arithmetic between them, so a value written to one never
            ''' updates its partner.
            ''' </summary>
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnCummCost As DataColumn
            
            Private columnSCGrossProceed As DataColumn
            
            Private columnTranSCControl As DataColumn
            
            Private columnAccSCControl As DataColumn
            
            Private columnSCNetProceed As DataColumn
            
            Private columnAccSCNetProceed As DataColumn
            
            Private columnTranProceed As DataColumn
            
            ''' <summary>
            ''' From TranProceed to AccFXGnL the fields alternate Tran then Acc in matching pairs.
            ''' Keeping that same pattern in InitVars makes a dropped or swapped member visible when
            ''' the two lists are compared line by line.
            ''' </summary>
            Private columnAccProceed As DataColumn
            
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
            
            ''' <summary>
            ''' DataColumn is a reference type, so each field and the table's Columns collection
            ''' hold the same column object. Setting a property such as ReadOnly or DefaultValue
            ''' through the field changes the table's column itself.
            ''' </summary>
            Private columnBrokerageFee As DataColumn
            
            Private columnClearingFee As DataColumn
            
            Private columnStampDuty As DataColumn
            
            Private columnOtherFee As DataColumn
            
            Private columnVAT As DataColumn
            
            Private columnVATF As DataColumn
            
            Private columnSalesTax As DataColumn
            
            Private columnTransactionLevy As DataColumn
            
            Private columnGSTRevCharge As DataColumn
            
            Private columnCustodianFeeCC As DataColumn
            
            Private columnCustodianFeeFC As DataColumn
            
            ''' <summary>
            ''' The fields from CustodianCode to CustCurrency are bound by their own names.
            ''' CustSettleID and SettleID are distinct columns, and nothing here keeps their values
            ''' equal.
            ''' </summary>
            Private columnCustodianCode As DataColumn
            
            Private columnCustDebitGL As DataColumn
            
            Private columnCustCreditGL As DataColumn
            
            Private columnCustSettleID As DataColumn
            
            Private columnCustCurrency As DataColumn
            
            ''' <summary>
            ''' SettFlag and ReversalFlag hold references to columns, not flag values. A row's value
            ''' is read through the DataRow, and the field only selects which column to read.
            ''' </summary>
            Private columnSettFlag As DataColumn
            
            Private columnReversalFlag As DataColumn
            
            Private columnTrialBalanceRef As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqEvtDeclareID As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnCapProcDate As DataColumn
            
            Private columnProcessDate As DataColumn
            
            Private columnCrossTrade As DataColumn
            
            Private columnContraTrade As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnSellParcelID As DataColumn
            
            Private columnCshRollOverFlag As DataColumn
            
            Private columnShortSellStatus As DataColumn
            
            Private columnqInvType As DataColumn
            
            Private columnBCC As DataColumn
            
            Private columnCshTrnAccruedValuation As DataColumn
            
            Private columnParcelAveFlag As DataColumn
            
            Private columnZeroRatePriceOK As DataColumn
            
            Private columnValMethod As DataColumn
            
            Private columnDealerKeyInDate As DataColumn
            
            Private columnDealerKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' The order of these declarations is not the table's column order. The Columns
            ''' collection keeps its own ordinals, so a field's place in this list says nothing
            ''' about that column's Ordinal.
            ''' </summary>
            Private columnValCode As DataColumn
            
            ''' <summary>
            ''' Points every cached column field at the column of the same name in this table's
            ''' Columns collection. It must run again whenever that collection holds new DataColumn
            ''' objects, or the fields keep referring to the old column objects. The debugger
            ''' attribute makes Just My Code stepping pass over this method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Binding is by name, not by position, so reordering columns does not change it.
                ' The string indexer of DataColumnCollection returns Nothing when no column has
                ' that name. A renamed or absent column therefore leaves its field Nothing with no
                ' error here, and the failure only appears later when that field is used.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                ' InitVars reads nothing but MyBase.Columns, so its result depends entirely on
                ' which columns the table holds when it is called. Calling it before the columns
                ' are added leaves every field Nothing. On an unchanged collection a second call
                ' stores the same references again, and Friend lets any code in the assembly make
                ' that call.
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
                ' Worked example: if the schema named this column "TradeDt", this line would store
                ' Nothing in columnTradeDate without raising an error. Later, passing that field
                ' to a DataRow indexer would throw ArgumentNullException at that point instead.
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                ' Each assignment reads a different name and writes a different field, so their
                ' order has no effect on the outcome. They follow the declaration order, which
                ' makes a side-by-side check against the field list straightforward.
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                ' The lookup string keeps the lowercase leading f; each string must match the
                ' column name exactly as it is spelled in the schema.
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
                Me.columnSellYTM = MyBase.Columns("SellYTM")
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCummFV = MyBase.Columns("CummFV")
                Me.columnBaseMasterUnits = MyBase.Columns("BaseMasterUnits")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCummCost = MyBase.Columns("CummCost")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                Me.columnTranSCControl = MyBase.Columns("TranSCControl")
                Me.columnAccSCControl = MyBase.Columns("AccSCControl")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnAccSCNetProceed = MyBase.Columns("AccSCNetProceed")
                ' Swapping two strings, say "TranProceed" and "AccProceed", would still compile
                ' and run. Each field would then point at the other's column, so every read and
                ' write through them would silently exchange the two values.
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
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnOtherFee = MyBase.Columns("OtherFee")
                Me.columnVAT = MyBase.Columns("VAT")
                ' "VAT" does not bind the "VATF" column, nor the reverse, because the indexer
                ' compares whole column names and never matches by prefix.
                Me.columnVATF = MyBase.Columns("VATF")
                Me.columnSalesTax = MyBase.Columns("SalesTax")
                Me.columnTransactionLevy = MyBase.Columns("TransactionLevy")
                Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
                Me.columnCustodianFeeCC = MyBase.Columns("CustodianFeeCC")
                Me.columnCustodianFeeFC = MyBase.Columns("CustodianFeeFC")
                Me.columnCustodianCode = MyBase.Columns("CustodianCode")
                Me.columnCustDebitGL = MyBase.Columns("CustDebitGL")
                Me.columnCustCreditGL = MyBase.Columns("CustCreditGL")
                ' CustSettleID is found by its own full name, independently of SettleID bound
                ' earlier. Either field can be Nothing while the other is set.
                Me.columnCustSettleID = MyBase.Columns("CustSettleID")
                Me.columnCustCurrency = MyBase.Columns("CustCurrency")
                Me.columnSettFlag = MyBase.Columns("SettFlag")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnCapProcDate = MyBase.Columns("CapProcDate")
                Me.columnProcessDate = MyBase.Columns("ProcessDate")
                Me.columnCrossTrade = MyBase.Columns("CrossTrade")
                Me.columnContraTrade = MyBase.Columns("ContraTrade")
                ' LCD and NCD are looked up exactly as written. A schema column under any other
                ' spelling leaves the matching field Nothing.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnSellParcelID = MyBase.Columns("SellParcelID")
                Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
                Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnCshTrnAccruedValuation = MyBase.Columns("CshTrnAccruedValuation")
                Me.columnParcelAveFlag = MyBase.Columns("ParcelAveFlag")
                Me.columnZeroRatePriceOK = MyBase.Columns("ZeroRatePriceOK")
                Me.columnValMethod = MyBase.Columns("ValMethod")
                ' DealerKeyInDate and KeyInDate, like DealerKeyInBy and KeyInBy, are bound
                ' separately. The shorter name is not found inside the longer one, so removing the
                ' Dealer column leaves only its own field Nothing.
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                ' InitVars returns without checking whether any field is still Nothing. After a
                ' schema change, comparing each string here with the table's column names is the
                ' direct way to confirm every binding before the fields are used.
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' This is the last of 106 assignments, one for each of the 106 fields declared
                ' above; the two counts must stay equal.
                Me.columnValCode = MyBase.Columns("ValCode")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
