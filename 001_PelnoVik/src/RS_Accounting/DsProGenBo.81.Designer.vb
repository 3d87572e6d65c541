Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexSettTranDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettTranRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccSCNetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccSCNetProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranBuyCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranBuyCapital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccCapital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccTIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccTI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranPreAcq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccPreAcq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranExpenses
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccExpenses
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranFXGnLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranFXGnL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccFXGnLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccFXGnL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarriedDealColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarriedDeal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerageFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClearingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRevChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRevCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianFeeCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianFeeFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustDebitGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustDebitGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustCreditGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustCreditGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustSettleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustSettleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEvtDeclareIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEvtDeclareID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapProcDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapProcDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrossTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrossTrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContraTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContraTrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshRollOverFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCshRollOverFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShortSellStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortSellStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettTranRow
            Get
                Return CType(Me.Rows(index),pLorvoVexSettTranRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexSettTranRow(ByVal row As pLorvoVexSettTranRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexSettTranRow(ByVal qSettleID As String, ByVal qSubSettleID As String, ByVal SettleDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qEventTrxID As String, ByVal Remarks As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal qCPCode As String, ByVal qPaymentModeID As String, ByVal SettleBankAcc As String, ByVal BankedAmt As Decimal, ByVal BankGL As String, ByVal SettleAmt As Decimal, ByVal SettleGL As String, ByVal FXGainsAmt As Decimal, ByVal FXGainsGL As String, ByVal FCSettAmt As Decimal, ByVal FCSettGL As String, ByVal FCSettCostAmt As Decimal, ByVal FCSettCostGL As String, ByVal PaymentRef As String, ByVal VoucherNo As String, ByVal TrialBalanceRef As String, ByVal ReversalFlag As Short, ByVal RoundAdj As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal SettleID As String, ByVal SettleGroup As String, ByVal qVoucherID As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qCDSAcc As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal qAssetAccType As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal WSPrice As Double, ByVal WSYTM As Double, ByVal WSProfit As Decimal, ByVal WSSettledValue As Decimal, ByVal SettCurrency As String, ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SCGrossProceed As Decimal, ByVal TranSCControl As Decimal, ByVal AccSCControl As String, ByVal SCNetProceed As Decimal, ByVal AccSCNetProceed As String, ByVal TranProceed As Decimal, ByVal AccProceed As String, ByVal TranBuyCapital As Decimal, ByVal AccCapital As String, ByVal TranIncome As Decimal, ByVal AccTI As String, ByVal TranGains As Decimal, ByVal AccGain As String, ByVal TranAmortAccre As Decimal, ByVal AccAmortAccre As String, ByVal TranPreAcq As Decimal, ByVal AccPreAcq As String, ByVal TranExpenses As Decimal, ByVal AccExpenses As String, ByVal TranFXGnL As Decimal, ByVal AccFXGnL As String, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal GSTRevCharge As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustDebitGL As String, ByVal CustCreditGL As String, ByVal CustSettleID As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal qMasterID As String, ByVal qEvtDeclareID As String, ByVal PurchaseDate As Date, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal CrossTrade As Short, ByVal ContraTrade As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal ParcelID As String, ByVal CshRollOverFlag As Integer, ByVal ShortSellStatus As Integer, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String) As pLorvoVexSettTranRow
            Dim rowpLorvoVexSettTranRow As pLorvoVexSettTranRow = CType(Me.NewRow,pLorvoVexSettTranRow)
            Dim columnValuesArray() As Object = New Object() {qSettleID, qSubSettleID, SettleDate, AccDate, RevDate, qEventTrxID, Remarks, qFundCode, qCurrencyCode, qCPCode, qPaymentModeID, SettleBankAcc, BankedAmt, BankGL, SettleAmt, SettleGL, FXGainsAmt, FXGainsGL, FCSettAmt, FCSettGL, FCSettCostAmt, FCSettCostGL, PaymentRef, VoucherNo, TrialBalanceRef, ReversalFlag, RoundAdj, KeyInDate, KeyInBy, qTrnCode, qProductType, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, qAssetAccType, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, CshRollOverFlag, ShortSellStatus, DealerKeyInDate, DealerKeyInBy}
            rowpLorvoVexSettTranRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexSettTranRow)
            Return rowpLorvoVexSettTranRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqSettleID(ByVal qSettleID As String) As pLorvoVexSettTranRow
            Return CType(Me.Rows.Find(New Object() {qSettleID}),pLorvoVexSettTranRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pLorvoVexSettTranDataTable = CType(MyBase.Clone,pLorvoVexSettTranDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pLorvoVexSettTranDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
