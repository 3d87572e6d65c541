' Option Strict Off permits implicit narrowing conversions and late binding in this file, while
' Option Explicit On still requires every variable to be declared. The code binds the typed column
' fields of the settlement transaction table to the DataColumn objects that the table's column
' collection currently holds, matching each one by its column name. The column fields are members
' of the table class and are only re-pointed here. No column is created, renamed or typed by this
' code. Typed accessors that read these fields see the columns bound by the latest run of this
' method.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexSettTranDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexSettTranRow)
            
            ''' <summary>
            ''' Looks each column up by name in the base DataColumnCollection and stores the
            ''' reference in its field, so that later access through a field needs no repeated name
            ''' lookup. The collection's string indexer returns Nothing when no column has the given
            ''' name. A schema that lacks SettleAmt, for example, leaves columnSettleAmt as Nothing
            ''' without raising an error here, and the failure shows up only when that field is
            ''' later used. The attributes make the debugger step over this method and mark it as
            ''' tool-generated.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' No assignment reads another field, so their order does not matter. Each one
                ' overwrites the reference the field held before, so running the method again
                ' after the collection's columns are replaced re-points every field listed here to
                ' the new objects.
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
                ' Monetary columns such as BankedAmt, and the GL code columns next to them, are
                ' bound like the rest. Nothing here checks a column's DataType, so a column with
                ' an unexpected type is still accepted into its field.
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
                ' ReversalFlag is bound like any other column. This method reads no value from it
                ' and sets no default for it.
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnRoundAdj = MyBase.Columns("RoundAdj")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                ' Names are passed exactly as written, so SettleID and qSettleID are separate
                ' lookups. Each field binds only to the column carrying its own name, and neither
                ' field stands in for the other when one of the columns is absent.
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
                Me.columnCummFV = MyBase.Columns("CummFV")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCummCost = MyBase.Columns("CummCost")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                Me.columnTranSCControl = MyBase.Columns("TranSCControl")
                Me.columnAccSCControl = MyBase.Columns("AccSCControl")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnAccSCNetProceed = MyBase.Columns("AccSCNetProceed")
                ' Paired Tran and Acc columns, such as TranProceed and AccProceed, get separate
                ' fields. Writing a row value through one of them leaves the other column's value
                ' unchanged.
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
                ' TranFXGnL and AccFXGnL follow the same pairing: two distinct columns, each with
                ' its own field.
                Me.columnTranFXGnL = MyBase.Columns("TranFXGnL")
                Me.columnAccFXGnL = MyBase.Columns("AccFXGnL")
                Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnOtherFee = MyBase.Columns("OtherFee")
                Me.columnVAT = MyBase.Columns("VAT")
                Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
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
                ' Short names such as LCD and NCD are looked up literally, like every other name
                ' in this method.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
                Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                ' This is the last binding. A column that sits in the collection but is not named
                ' in this method gets no field from it and stays reachable only through
                ' MyBase.Columns, by name or by index.
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
