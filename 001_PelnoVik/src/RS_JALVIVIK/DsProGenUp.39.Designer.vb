Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_RptUPricingTrnSelectByDateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.NAVBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.NAVBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManJournal() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.ManJournalColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.ManJournalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckZero() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckZeroColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValueBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.FaceValueBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.FaceValueBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.FaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.FaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValueTran() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.FaceValueTranColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.FaceValueTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCostBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.SecCostBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.SecCostBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCost() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.SecCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.SecCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCostTran() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.SecCostTranColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.SecCostTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckZeroAll() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckZeroAllColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckZeroAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckTB() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckTBColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBS() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckBSColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBFTB() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckBFTBColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckBFTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnits() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TotalUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.TotalUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnitsBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TotalUnitsBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.TotalUnitsBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitsCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReInvest() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitsReInvestColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitsReInvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitsRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitsRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitsBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitsBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.DollarCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.DollarCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarReinvest() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.DollarReinvestColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.DollarReinvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarRedeem() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.DollarRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.DollarRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarBonus() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.DollarBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.DollarBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GAV() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GAVColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.NAVColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquityLoc() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.EquityLocColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.EquityLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquityFXN() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.EquityFXNColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.EquityFXNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondLoc() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.BondLocColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.BondLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondFXN() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.BondFXNColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.BondFXNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trusts() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TrustsColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.TrustsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Repo() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.RepoColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.RepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevMV() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.DevMVColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.DevMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthersMV() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OthersMVColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OthersMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cash() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CashColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashFX() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CashFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CashFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDebtor() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TradeDebtorColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.TradeDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeCreditor() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TradeCreditorColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.TradeCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngtDebtor() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.MngtDebtorColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.MngtDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngtCreditor() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.MngtCreditorColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.MngtCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivAccrual() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.DivAccrualColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.DivAccrualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivTaxRec() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.DivTaxRecColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.DivTaxRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthDebtor() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OthDebtorColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OthDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCreditor() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCreditorColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProTax() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.ProTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.ProTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProDefTax() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.ProDefTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.ProDefTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProDistri() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.ProDistriColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.ProDistriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Others() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OthersColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SumCF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.SumCFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.SumCFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.MngFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.MngFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebateBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.MngRebateBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.MngRebateBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TrusteeFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.TrusteeFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFeeBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.AuditorFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.AuditorFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CustodianFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CustodianFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFeeBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.BrokerageFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.BrokerageFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.MngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebate() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.MngRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.MngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.AuditorFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.AuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CustodianFeeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
