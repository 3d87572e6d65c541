Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SumCF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SumCFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SumCFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebateBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngRebateBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngRebateBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TrusteeFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TrusteeFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges1BF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges1BFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges1BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges2BF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges2BFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges2BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AuditorFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AuditorFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CustodianFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CustodianFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BrokerageFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BrokerageFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges1BF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges1BFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges1BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges2BF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges2BFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges2BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges3BF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges3BFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges3BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicensesFeesBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.LicensesFeesBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.LicensesFeesBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PerfFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PerfFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevChargeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTRevChargeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTRevChargeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OneDayMngRebate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OneDayMngRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OneDayMngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Distribution() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AuditorFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OneDayCustodianFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OneDayCustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OneDayCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OneDayBrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OneDayBrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OneDayBrokerageFeeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
