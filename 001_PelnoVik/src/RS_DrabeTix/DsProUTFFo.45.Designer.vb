Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalcFlag() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CalcFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CalcFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.RefFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.RefFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitRatio() As Double
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitRatioColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ExchgRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPMethod() As Short
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UPMethodColumn),Short)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UPMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastCalculation() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.LastCalculationColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.LastCalculationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PublishPriceRoundOption() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PublishPriceRoundOptionColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PublishPriceRoundOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BCCColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrHWM() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrHWMColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrHWMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrHWMDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrHWMDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrHWMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrCnFXGainInClass() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CrCnFXGainInClassColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CrCnFXGainInClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.EqualCreditAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.EqualCreditAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.EqualCreditUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.EqualCreditUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ContRedeemAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ContRedeemAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ContRedeemUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ContRedeemUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAUPricingInputTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingInputTrn As BoAAAUPricingInputTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUPricingInputTrn = CType(Me.Table,BoAAAUPricingInputTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.UnitsCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReInvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.UnitsReInvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.UnitsReInvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.UnitsRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.UnitsRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.UnitsBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.UnitsBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagUnitBonus() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.FlagUnitBonusColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.FlagUnitBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagUnitOnly() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.FlagUnitOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.FlagUnitOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagRedeemUnitOnly() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.FlagRedeemUnitOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.FlagRedeemUnitOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.DollarCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.DollarCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarReinvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.DollarReinvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.DollarReinvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.DollarRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.DollarRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.DollarBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.DollarBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.EqualCreditAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.EqualCreditAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.EqualCreditUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.EqualCreditUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.ContRedeemAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.ContRedeemAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.ContRedeemUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.ContRedeemUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoAAAUPricingInputTrnSettleDateRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingInputTrnSettleDate As BoAAAUPricingInputTrnSettleDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUPricingInputTrnSettleDate = CType(Me.Table,BoAAAUPricingInputTrnSettleDateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.UnitsCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReInvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.UnitsReInvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.UnitsReInvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.UnitsRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.UnitsRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.UnitsBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.UnitsBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagUnitBonus() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.FlagUnitBonusColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.FlagUnitBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagUnitOnly() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.FlagUnitOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.FlagUnitOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagRedeemUnitOnly() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.FlagRedeemUnitOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.FlagRedeemUnitOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.DollarCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.DollarCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarReinvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.DollarReinvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.DollarReinvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.DollarRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.DollarRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.DollarBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.DollarBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.EqualCreditAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.EqualCreditAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.EqualCreditUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.EqualCreditUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.ContRedeemAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.ContRedeemAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.ContRedeemUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.ContRedeemUnitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
