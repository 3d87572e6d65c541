Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTOthCharges3() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTOthCharges3Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTOthCharges3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTLicensesFees() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTLicensesFeesColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTLicensesFeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPerfFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPerfFeeC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAUMCharges1() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAUMCharges2() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAllowExp() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxAllowExpColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxAllowExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxGrossIncomeChrg() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxGrossIncomeChrgColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxGrossIncomeChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAggregrateGrossInc() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxAggregrateGrossIncColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxAggregrateGrossIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxInc() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxIncColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxIncToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxIncTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxIncTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxDefToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxDefTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxDefTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXDivDebtors() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FXDivDebtorsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FXDivDebtorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXDebtors() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FXDebtorsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FXDebtorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXCreditors() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FXCreditorsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FXCreditorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TrusteeFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TrusteeFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AuditorFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AuditorFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CustodianFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CustodianFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CustodianFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CustodianFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BrokerageFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BrokerageFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges1Rate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges1RateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges1RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges2Rate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges2RateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges2RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges3Rate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges3RateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges3RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicenseFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.LicenseFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.LicenseFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeRate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PerfFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PerfFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HurdleRate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.HurdleRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.HurdleRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges1Rate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges1RateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges1RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges2Rate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges2RateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges2RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFeeRate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OtherFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OtherFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinTrusteeFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MinTrusteeFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MinTrusteeFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenchmarkIndex() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BenchmarkIndexColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BenchmarkIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuySellDiff() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BuySellDiffColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BuySellDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeCalcMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FeeCalcMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FeeCalcMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxCalcMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxCalcMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxCalcMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebateMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.RebateMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.RebateMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCreationMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitCreationMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitCreationMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeCalcMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PerfFeeCalcMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PerfFeeCalcMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCreationSettLag() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitCreationSettLagColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitCreationSettLagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCancellationSettLag() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitCancellationSettLagColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitCancellationSettLagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseFlag() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CloseFlagColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CloseFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PubPriceRnding() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PubPriceRndingColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PubPriceRndingColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
End Namespace
