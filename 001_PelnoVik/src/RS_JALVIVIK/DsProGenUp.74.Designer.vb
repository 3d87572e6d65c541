Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrMngFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrMngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrMngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrMngRebate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrMngRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrMngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrTrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrTrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrTrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrCustodianFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrCustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrTaxIncToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrTaxIncTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrTaxIncTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrTaxDefToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrTaxDefTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrTaxDefTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrDistribution() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrAuditorFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrAuditorFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrAuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrOthCharges1() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrOthCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrOthCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrOthCharges2() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrOthCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrOthCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrOthCharges3() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrOthCharges3Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrOthCharges3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrLicenseFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrLicenseFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrLicenseFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrGSTRevCharge() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrGSTRevChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrGSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrBrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrBrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrBrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrPerfFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrPerfFeeC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeCColumn) = value
            End Set
        End Property
        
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
    Partial Public Class BoAAAUPricingTrnMCRExtRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingTrnMCRExt As BoAAAUPricingTrnMCRExtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUPricingTrnMCRExt = CType(Me.Table,BoAAAUPricingTrnMCRExtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GAVBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.GAVBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.GAVBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.NAVBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.NAVBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVBFBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.NAVBFBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.NAVBFBCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
