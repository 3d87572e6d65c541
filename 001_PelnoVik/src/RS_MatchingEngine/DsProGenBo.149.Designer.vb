Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.FrequencyColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Coupon() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CouponColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CouponColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecMaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecMaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecMaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcelBasis() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExcelBasisColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExcelBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HolBasis() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.HolBasisColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.HolBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Spread() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SpreadColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SpreadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCDAdj() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LCDAdjColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LCDAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCDAdj() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.NCDAdjColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.NCDAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecLCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecLCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecLCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecNCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecNCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecNCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate4NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MaturityDate4NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MaturityDate4NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBondType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBondTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBondTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecialValuation() As Boolean
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SpecialValuationColumn),Boolean)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SpecialValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditScore() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CreditScoreColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CreditScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCustodian() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndCustodianColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndCustodianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecuredFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SecuredFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SecuredFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignStock() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ForeignStockColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ForeignStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CallableDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CallableDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CallableDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndTypeDesc() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndTypeDescColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Term() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.TermColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.TermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Class() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ClassColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayCoupon() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PayCouponColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PayCouponColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexSettTranRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexSettTran As pLorvoVexSettTranDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexSettTran = CType(Me.Table,pLorvoVexSettTranDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qSettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubSettleID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qSubSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qSubSettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RevDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.RevDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.RevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPaymentModeID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qPaymentModeIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qPaymentModeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleBankAcc() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.SettleBankAccColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleBankAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankedAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.BankedAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.BankedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.BankGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.BankGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.SettleAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.SettleGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXGainsAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FXGainsAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FXGainsAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXGainsGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FXGainsGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FXGainsGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FCSettAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FCSettGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettCostAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettCostAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FCSettCostAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettCostGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettCostGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FCSettCostGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentRef() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.PaymentRefColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.PaymentRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherNo() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.VoucherNoColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.VoucherNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundAdj() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.RoundAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.RoundAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qTrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qProductTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettleGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleGroup' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVoucherID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qVoucherID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
