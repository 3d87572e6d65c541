Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrBuyPrice() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrBuyPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrBuyPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrMCR() As Double
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrMCRColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrMCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrAUMCharges1() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrAUMCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrAUMCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrAUMCharges2() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrAUMCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrAUMCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagMngFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagMngFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagMngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagTrusteeFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagTrusteeFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagTrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagCustodianFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagCustodianFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagAuditorFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagAuditorFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagAuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagOthCharges1() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges1Column),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagOthCharges2() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges2Column),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagOthCharges3() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges3Column),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagLicenseFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagLicenseFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagLicenseFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagBrokerageFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagBrokerageFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagBrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagPerfFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagPerfFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagPerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagPerfFeeC() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagPerfFeeCColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagPerfFeeCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagAUMCharges1() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagAUMCharges1Column),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagAUMCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagAUMCharges2() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagAUMCharges2Column),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagAUMCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistriStatus() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DistriStatusColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DistriStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtFlag() As Short
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ExtFlagColumn),Short)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ExtFlagColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
End Namespace
