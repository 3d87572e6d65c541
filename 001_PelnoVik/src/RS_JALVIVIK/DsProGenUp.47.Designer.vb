Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVoucherID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qVoucherIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qVoucherIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.MasterBuyIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.MasterBuyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qTranMethodColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qTranMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qCDSAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RevDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.RevDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.RevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fTranRefPrice() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.fTranRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.fTranRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSPrice() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.WSPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.WSPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.WSYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.WSYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSProfit() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.WSProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.WSProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSSettledValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.WSSettledValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.WSSettledValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.PaymentEntityColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.PaymentEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractNote() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ContractNoteColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ContractNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummFV() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CummFVColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CummFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CummCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CummCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCGrossProceed() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SCGrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SCGrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranSCControl() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranSCControlColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCControl() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccSCControlColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCNetProceed() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccSCNetProceedColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccSCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranProceed() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccProceed() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccProceedColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranBuyCapital() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranBuyCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranBuyCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccCapital() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccCapitalColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccTI() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccTIColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccGain() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccGainColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranAmortAccreColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccPreAcq() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccPreAcqColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranExpensesColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccExpenses() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccExpensesColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranFXGnLColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccFXGnL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccFXGnLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.AccFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarriedDeal() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.MarriedDealColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.MarriedDealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.BrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.BrokerageFeeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
