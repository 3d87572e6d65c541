Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class [pvLorvoVexPositionTrnGetTrnMstExtRow]
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCPCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fTranRefPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fTranRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fTranRefPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSYTMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSProfitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSSettledValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSSettledValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSSettledValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettCurrencyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qBankAccNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PaymentEntityColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PaymentEntityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qStockCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractNote() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContractNoteColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContractNoteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExchgRateSFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranYTMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnitFaceValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummFV() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummFVColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummFVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostSCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostFCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCGrossProceed() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCGrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCGrossProceedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranSCControl() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranSCControlColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranSCControlColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCControl() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCControlColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCControlColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetProceedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCNetProceed() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCNetProceedColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCNetProceedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranProceed() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranProceedColumn) = value
            End Set
        End Property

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

    End Class

End Class
End Namespace
