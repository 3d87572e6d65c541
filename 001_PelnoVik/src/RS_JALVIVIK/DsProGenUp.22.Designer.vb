Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spRptPriceStandeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of spRptPriceStandeeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngRebateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngRebate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFee1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFee1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuditorFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditorFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerageFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAllowExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAllowExp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxGrossIncomeChrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxGrossIncomeChrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAggregrateGrossIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAggregrateGrossInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxIncTodayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxIncToday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxDefTodayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDefToday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXDivDebtorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXDivDebtors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXDebtorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXDebtors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXCreditorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXCreditors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuditorFeeAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditorFeeAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerageFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFeeAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinTrusteeFeeAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinTrusteeFeeAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BenchmarkIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenchmarkIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuySellDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuySellDiff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FeeCalcMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeeCalcMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxCalcMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxCalcMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebateMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitCreationMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitCreationMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitCreationSettLagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitCreationSettLag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PubPriceRndingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPubPriceRnding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrMngFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvrMngFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrMngRebateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvrMngRebate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrTrusteeFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvrTrusteeFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrCustodianFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvrCustodianFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrTaxIncTodayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvrTaxIncToday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrTaxDefTodayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvrTaxDefToday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistriStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistriStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cycle2DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCycle2Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundServiceChg1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundServiceChg1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeRateCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngFeeRateC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spRptPriceStandeeRow
            Get
                Return CType(Me.Rows(index),spRptPriceStandeeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspRptPriceStandeeRow(ByVal row As spRptPriceStandeeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspRptPriceStandeeRow( _
                    ByVal qFundCode As String,  _
                    ByVal FundPrefix As String,  _
                    ByVal FundPrefixMap As String,  _
                    ByVal FundName As String,  _
                    ByVal FundDesc As String,  _
                    ByVal BNDSource As Short,  _
                    ByVal EQTSource As Short,  _
                    ByVal FXSource As Short,  _
                    ByVal FundCurrency As String,  _
                    ByVal PaymentEntityLoc As String,  _
                    ByVal PaymentEntityFor As String,  _
                    ByVal ForeignLiquidityCurr As String,  _
                    ByVal qManagerCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal ADI As String,  _
                    ByVal ADINo As String,  _
                    ByVal EqtMonitorFlag As Short,  _
                    ByVal BndMonitorFlag As Short,  _
                    ByVal FundPaidUpCapital As Double,  _
                    ByVal MgsFlag As Short,  _
                    ByVal qCDSAcc As String,  _
                    ByVal FinanceYrStart As Date,  _
                    ByVal FinanceYrEnd As Date,  _
                    ByVal NomFinanceYrEnd As Date,  _
                    ByVal PlaceFlag As Short,  _
                    ByVal qCshCPGroup As String,  _
                    ByVal MaxTenor As Integer,  _
                    ByVal SMFIslamic As Short,  _
                    ByVal LimitGrp As Short,  _
                    ByVal PrintPageFlag As Short,  _
                    ByVal _7DLimit As Double,  _
                    ByVal _31DLimit As Double,  _
                    ByVal CreditLimit As Short,  _
                    ByVal qFundType As Short,  _
                    ByVal BndInLimit As Double,  _
                    ByVal Inactive As Short,  _
                    ByVal qCompanyID As String,  _
                    ByVal FundSortIndex As Integer,  _
                    ByVal SpecialValuation As Short,  _
                    ByVal ManagementFee As String,  _
                    ByVal TrusteeFee As String,  _
                    ByVal ForeignFlag As Short,  _
                    ByVal UTFlag As Short,  _
                    ByVal FG1 As String,  _
                    ByVal FG2 As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal Address As String,  _
                    ByVal qCity As String,  _
                    ByVal PostCode As String,  _
                    ByVal qState As String,  _
                    ByVal qCountry As String,  _
                    ByVal Email As String,  _
                    ByVal Website As String,  _
                    ByVal Tel As String,  _
                    ByVal Fax As String,  _
                    ByVal IC As String,  _
                    ByVal KWSPCode As String,  _
                    ByVal qIndexBenchmark As String,  _
                    ByVal qIndexBenchmarkPlus As Double,  _
                    ByVal StampDutyFlag As Integer,  _
                    ByVal Islamic As Integer,  _
                    ByVal ValuationMethod As Integer,  _
                    ByVal FundCycle As Integer,  _
                    ByVal qModalCode As String,  _
                    ByVal BondProcess As Integer,  _
                    ByVal ExtBnkAcc As String,  _
                    ByVal PayMgtFeeFlag As Integer,  _
                    ByVal PayOthFeeFlag As Integer,  _
                    ByVal HiddenName1 As String,  _
                    ByVal HiddenName2 As String,  _
                    ByVal HiddenAdd1 As String,  _
                    ByVal HiddenAdd2 As String,  _
                    ByVal HiddenAdd3 As String,  _
                    ByVal UPCapSettLeg As Integer,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal ExpFlag As Boolean,  _
                    ByVal MonitorFlag As Short,  _
                    ByVal RollEOYFlag As Short,  _
                    ByVal UPMultiClassType As Short,  _
                    ByVal qFundCode1 As String,  _
                    ByVal FundCategory As String,  _
                    ByVal IcssGroup As String,  _
                    ByVal Internal As String,  _
                    ByVal LipperCode As String,  _
                    ByVal Purpose As String,  _
                    ByVal ValuationFundGrp As String,  _
                    ByVal ClientType As String,  _
                    ByVal ClientRegion As String,  _
                    ByVal FundServiceChg As String,  _
                    ByVal SkipAmortAccre As Integer,  _
                    ByVal qValDate As Date,  _
                    ByVal qFundCode2 As String,  _
                    ByVal LastValDate As Date,  _
                    ByVal Frequency As Integer,  _
                    ByVal BuyPrice As Decimal,  _
                    ByVal SellPrice As Decimal,  _
                    ByVal ValPrice As Decimal,  _
                    ByVal ValPriceBF As Decimal,  _
                    ByVal ValPriceB4Dist As Decimal,  _
                    ByVal SecReturn As Decimal,  _
                    ByVal BenchReturn As Decimal,  _
                    ByVal PriceChange As Decimal,  _
                    ByVal PriceChangeChk As Decimal,  _
                    ByVal CshFXNGainBF As Decimal,  _
                    ByVal CshFXNGain As Decimal,  _
                    ByVal TranPnL As Decimal,  _
                    ByVal UnrealisedGains As Decimal,  _
                    ByVal NAVBF As Decimal,  _
                    ByVal ManJournal As Decimal,  _
                    ByVal CheckZero As Decimal,  _
                    ByVal FaceValueBF As Decimal,  _
                    ByVal FaceValue As Decimal,  _
                    ByVal FaceValueTran As Decimal,  _
                    ByVal SecCostBF As Decimal,  _
                    ByVal SecCost As Decimal,  _
                    ByVal SecCostTran As Decimal,  _
                    ByVal CheckZeroAll As Decimal,  _
                    ByVal CheckTB As Decimal,  _
                    ByVal CheckBS As Decimal,  _
                    ByVal CheckBFTB As Decimal,  _
                    ByVal TotalUnits As Decimal,  _
                    ByVal TotalUnitsBF As Decimal,  _
                    ByVal UnitsCreated As Decimal,  _
                    ByVal UnitsReInvest As Decimal,  _
                    ByVal UnitsRedeem As Decimal,  _
                    ByVal UnitsBonus As Decimal,  _
                    ByVal DollarCreated As Decimal,  _
                    ByVal DollarReinvest As Decimal,  _
                    ByVal DollarRedeem As Decimal,  _
                    ByVal DollarBonus As Decimal,  _
                    ByVal GAV As Decimal,  _
                    ByVal NAV As Decimal,  _
                    ByVal EquityLoc As Decimal,  _
                    ByVal EquityFXN As Decimal,  _
                    ByVal BondLoc As Decimal,  _
                    ByVal BondFXN As Decimal,  _
                    ByVal Trusts As Decimal,  _
                    ByVal Repo As Decimal,  _
                    ByVal DevMV As Decimal,  _
                    ByVal OthersMV As Decimal,  _
                    ByVal Cash As Decimal,  _
                    ByVal CashFX As Decimal,  _
                    ByVal TradeDebtor As Decimal,  _
                    ByVal TradeCreditor As Decimal,  _
                    ByVal MngtDebtor As Decimal,  _
                    ByVal MngtCreditor As Decimal,  _
                    ByVal DivAccrual As Decimal,  _
                    ByVal DivTaxRec As Decimal,  _
                    ByVal OthDebtor As Decimal,  _
                    ByVal OthCreditor As Decimal,  _
                    ByVal ProTax As Decimal,  _
                    ByVal ProDefTax As Decimal,  _
                    ByVal ProDistri As Decimal,  _
                    ByVal Others As Decimal,  _
                    ByVal SumCF As Decimal,  _
                    ByVal MngFeeBF As Decimal,  _
                    ByVal MngRebateBF As Decimal,  _
                    ByVal TrusteeFeeBF As Decimal,  _
                    ByVal AuditorFeeBF As Decimal,  _
                    ByVal CustodianFeeBF As Decimal,  _
                    ByVal BrokerageFeeBF As Decimal,  _
                    ByVal MngFee As Decimal,  _
                    ByVal MngRebate As Decimal,  _
                    ByVal TrusteeFee1 As Decimal,  _
                    ByVal AuditorFee As Decimal,  _
                    ByVal CustodianFee As Decimal,  _
                    ByVal BrokerageFee As Decimal,  _
                    ByVal TaxAllowExp As Decimal,  _
                    ByVal TaxGrossIncomeChrg As Decimal,  _
                    ByVal TaxAggregrateGrossInc As Decimal,  _
                    ByVal TaxInc As Decimal,  _
                    ByVal TaxIncToday As Decimal,  _
                    ByVal TaxDefToday As Decimal,  _
                    ByVal FXDivDebtors As Decimal,  _
                    ByVal FXDebtors As Decimal,  _
                    ByVal FXCreditors As Decimal,  _
                    ByVal TaxRate As Decimal,  _
                    ByVal MngFeeRate As String,  _
                    ByVal TrusteeFeeRate As String,  _
                    ByVal AuditorFeeAmt As Decimal,  _
                    ByVal CustodianFeeRate As String,  _
                    ByVal BrokerageFeeRate As String,  _
                    ByVal OtherFeeAmt As Decimal,  _
                    ByVal MinTrusteeFeeAmt As Decimal,  _
                    ByVal BenchmarkIndex As String,  _
                    ByVal BuySellDiff As Decimal,  _
                    ByVal FeeCalcMethod As String,  _
                    ByVal TaxCalcMethod As String,  _
                    ByVal RebateMethod As String,  _
                    ByVal UnitCreationMethod As String,  _
                    ByVal UnitCreationSettLag As Integer,  _
                    ByVal CloseFlag As String,  _
                    ByVal PubPriceRnding As Integer,  _
                    ByVal OvrMngFee As Decimal,  _
                    ByVal OvrMngRebate As Decimal,  _
                    ByVal OvrTrusteeFee As Decimal,  _
                    ByVal OvrCustodianFee As Decimal,  _
                    ByVal OvrTaxIncToday As Decimal,  _
                    ByVal OvrTaxDefToday As Decimal,  _
                    ByVal DistriStatus As String,  _
                    ByVal Cycle2Date As Date,  _
                    ByVal FundServiceChg1 As String,  _
                    ByVal MngFeeRateC As String) As spRptPriceStandeeRow
            Dim rowspRptPriceStandeeRow As spRptPriceStandeeRow = CType(Me.NewRow,spRptPriceStandeeRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundPrefix, FundPrefixMap, FundName, FundDesc, BNDSource, EQTSource, FXSource, FundCurrency, PaymentEntityLoc, PaymentEntityFor, ForeignLiquidityCurr, qManagerCode, qCPCode, ADI, ADINo, EqtMonitorFlag, BndMonitorFlag, FundPaidUpCapital, MgsFlag, qCDSAcc, FinanceYrStart, FinanceYrEnd, NomFinanceYrEnd, PlaceFlag, qCshCPGroup, MaxTenor, SMFIslamic, LimitGrp, PrintPageFlag, _7DLimit, _31DLimit, CreditLimit, qFundType, BndInLimit, Inactive, qCompanyID, FundSortIndex, SpecialValuation, ManagementFee, TrusteeFee, ForeignFlag, UTFlag, FG1, FG2, ContactPerson, Address, qCity, PostCode, qState, qCountry, Email, Website, Tel, Fax, IC, KWSPCode, qIndexBenchmark, qIndexBenchmarkPlus, StampDutyFlag, Islamic, ValuationMethod, FundCycle, qModalCode, BondProcess, ExtBnkAcc, PayMgtFeeFlag, PayOthFeeFlag, HiddenName1, HiddenName2, HiddenAdd1, HiddenAdd2, HiddenAdd3, UPCapSettLeg, KeyInDate, KeyInBy, ExpFlag, MonitorFlag, RollEOYFlag, UPMultiClassType, qFundCode1, FundCategory, IcssGroup, Internal, LipperCode, Purpose, ValuationFundGrp, ClientType, ClientRegion, FundServiceChg, SkipAmortAccre, qValDate, qFundCode2, LastValDate, Frequency, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB4Dist, SecReturn, BenchReturn, PriceChange, PriceChangeChk, CshFXNGainBF, CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal, CheckZero, FaceValueBF, FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTran, CheckZeroAll, CheckTB, CheckBS, CheckBFTB, TotalUnits, TotalUnitsBF, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, GAV, NAV, EquityLoc, EquityFXN, BondLoc, BondFXN, Trusts, Repo, DevMV, OthersMV, Cash, CashFX, TradeDebtor, TradeCreditor, MngtDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDefTax, ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, TrusteeFeeBF, AuditorFeeBF, CustodianFeeBF, BrokerageFeeBF, MngFee, MngRebate, TrusteeFee1, AuditorFee, CustodianFee, BrokerageFee, TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday, TaxDefToday, FXDivDebtors, FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeFeeRate, AuditorFeeAmt, CustodianFeeRate, BrokerageFeeRate, OtherFeeAmt, MinTrusteeFeeAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod, UnitCreationSettLag, CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, OvrTrusteeFee, OvrCustodianFee, OvrTaxIncToday, OvrTaxDefToday, DistriStatus, Cycle2Date, FundServiceChg1, MngFeeRateC}
            rowspRptPriceStandeeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspRptPriceStandeeRow)
            Return rowspRptPriceStandeeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spRptPriceStandeeDataTable = CType(MyBase.Clone,spRptPriceStandeeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spRptPriceStandeeDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
