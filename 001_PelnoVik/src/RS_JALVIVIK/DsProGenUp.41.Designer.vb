Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexUnitPricingTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TWRRPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.TWRRPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.TWRRPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecReturn() As Double
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.SecReturnColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.SecReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPnL() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.TranPnLColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.TranPnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGains() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.UnrealisedGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.UnrealisedGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnits() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.TotalUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.TotalUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.UnitsCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReInvest() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.UnitsReInvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.UnitsReInvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.UnitsBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.UnitsBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetCapital() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.NetCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.NetCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetDistriEqual() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.NetDistriEqualColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.NetDistriEqualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexUnitPricingTrn.GAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GAV' in table 'LorvoVexUnitPricingTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.GAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.NAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquityLoc() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.EquityLocColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.EquityLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquityFor() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.EquityForColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.EquityForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bond() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.BondColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.BondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Repo() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.RepoColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.RepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cash() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.CashColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.CashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvestDebtor() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.InvestDebtorColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.InvestDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvestCreditor() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.InvestCreditorColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.InvestCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngtDebtor() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.MngtDebtorColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.MngtDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngtCreditor() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.MngtCreditorColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.MngtCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivAccrual() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.DivAccrualColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.DivAccrualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivTaxRec() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.DivTaxRecColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.DivTaxRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthDebtor() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.OthDebtorColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.OthDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCreditor() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.OthCreditorColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.OthCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProTax() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.ProTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.ProTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProDistri() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.ProDistriColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.ProDistriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.MngFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.MngFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.TrusteeFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.TrusteeFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.AuditorFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.AuditorFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAgentFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.TaxAgentFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.TaxAgentFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.CustodianFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.CustodianFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.BrokerageFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.BrokerageFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebateBF() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.MngRebateBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.MngRebateBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.MngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebate() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.MngRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.MngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.TrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonusRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.UnitsBonusRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.UnitsBonusRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistributionRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.DistributionRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.DistributionRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeDistributed() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.IncomeDistributedColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.IncomeDistributedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivEqualisation() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.DivEqualisationColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.DivEqualisationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AISFee() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.AISFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.AISFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AIMFee() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.AIMFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.AIMFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherCost() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.OtherCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.OtherCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxableIncome() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.TaxableIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.TaxableIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAllowExpenses() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.TaxAllowExpensesColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.TaxAllowExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxPaid() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.TaxPaidColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.TaxPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRefund() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.TaxRefundColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.TaxRefundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsDistributed() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.UnitsDistributedColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.UnitsDistributedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TWRR() As Double
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.TWRRColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.TWRRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MER() As Double
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.MERColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.MERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeFundReturn() As Double
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.IncomeFundReturnColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.IncomeFundReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitHolderAsset() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.UnitHolderAssetColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.UnitHolderAssetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Reserve() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.ReserveColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.ReserveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CIS() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.CISColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.CISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForBank() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.ForBankColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.ForBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Auditor() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.AuditorColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.AuditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Custodian() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.CustodianColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.CustodianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Brokerage() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.BrokerageColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.BrokerageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.KeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
