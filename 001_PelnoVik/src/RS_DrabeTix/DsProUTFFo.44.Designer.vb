Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossPerfFeePrice() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GrossPerfFeePriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GrossPerfFeePriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HWM() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.HWMColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.HWMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HWMDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.HWMDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.HWMDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecReturn() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecReturnColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecReturnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenchReturn() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BenchReturnColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BenchReturnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceChange() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PriceChangeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PriceChangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceChangeChk() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PriceChangeChkColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PriceChangeChkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshFXNGainBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CshFXNGainBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CshFXNGainBFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshFXNGain() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CshFXNGainColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CshFXNGainColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPnL() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TranPnLColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TranPnLColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGains() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnrealisedGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnrealisedGainsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.NAVBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.NAVBFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManJournal() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ManJournalColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ManJournalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckZero() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckZeroColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckZeroColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValueBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FaceValueBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FaceValueBFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FaceValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValueTran() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FaceValueTranColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FaceValueTranColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCostBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecCostBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecCostBFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCost() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCostTran() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecCostTranColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecCostTranColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckZeroAll() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckZeroAllColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckZeroAllColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckTB() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckTBColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckTBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBS() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckBSColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckBSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBFTB() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckBFTBColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckBFTBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckVal() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckValColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckValColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnits() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TotalUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TotalUnitsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnitsBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TotalUnitsBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TotalUnitsBFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitsCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitsCreatedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReInvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitsReInvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitsReInvestColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitsRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitsRedeemColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitsBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitsBonusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DollarCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DollarCreatedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarReinvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DollarReinvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DollarReinvestColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DollarRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DollarRedeemColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DollarBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DollarBonusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GAV() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GAVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GAVx() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GAVxColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GAVxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.NAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.NAVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVx() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.NAVxColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.NAVxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVAdj() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.NAVAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.NAVAdjColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquityLoc() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.EquityLocColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.EquityLocColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquityFXN() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.EquityFXNColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.EquityFXNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondLoc() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BondLocColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BondLocColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondFXN() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BondFXNColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BondFXNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trusts() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TrustsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TrustsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Repo() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.RepoColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.RepoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevMV() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DevMVColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DevMVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthersMV() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthersMVColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthersMVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cash() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CashColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CashColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashFX() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CashFXColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CashFXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDebtor() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TradeDebtorColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TradeDebtorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeCreditor() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TradeCreditorColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TradeCreditorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngtDebtor() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngtDebtorColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngtDebtorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngtCreditor() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngtCreditorColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngtCreditorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivAccrual() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DivAccrualColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DivAccrualColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivTaxRec() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DivTaxRecColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DivTaxRecColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthDebtor() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthDebtorColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthDebtorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCreditor() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCreditorColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCreditorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProTax() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ProTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ProTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProDefTax() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ProDefTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ProDefTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProDistri() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ProDistriColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ProDistriColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Others() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthersColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthersColumn) = value
            End Set
        End Property

    End Class
    
End Class
End Namespace
