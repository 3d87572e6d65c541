Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccProceed() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccProceedColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranBuyCapital() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranBuyCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranBuyCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccCapital() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccCapitalColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccTI() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccTIColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccGain() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccGainColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranAmortAccreColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccPreAcq() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccPreAcqColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranExpensesColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccExpenses() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccExpensesColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranFXGnLColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccFXGnL() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccFXGnLColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarriedDeal() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MarriedDealColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MarriedDealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.StampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.OtherFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.OtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VAT() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.VATColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.VATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VATF() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.VATFColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.VATFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SalesTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionLevy() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TransactionLevyColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TransactionLevyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.GSTRevChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.GSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustodianFeeCCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustodianFeeFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustodianFeeFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustodianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustDebitGL() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustDebitGLColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustDebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCreditGL() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustCreditGLColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustCreditGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustSettleID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustSettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CustCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEvtDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapProcDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapProcDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CrossTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CrossTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContraTrade() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContraTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContraTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshRollOverFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshRollOverFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshRollOverFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortSellStatus() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ShortSellStatusColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ShortSellStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BCCColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixedRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FixedRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FixedRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloatRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloatIndex() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatIndexColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FrequencyColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FrequencyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
