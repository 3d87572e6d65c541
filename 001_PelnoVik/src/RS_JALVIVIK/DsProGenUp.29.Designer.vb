Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectByCompanyByStateRow)
        
        Private columnOthCharges1BF As Global.System.Data.DataColumn
        
        Private columnOthCharges2BF As Global.System.Data.DataColumn
        
        Private columnLicensesFeesBF As Global.System.Data.DataColumn
        
        Private columnGSTRevChargeBF As Global.System.Data.DataColumn
        
        Private columnOvrBrokerageFee As Global.System.Data.DataColumn
        
        Private columnUPMultiClassType As Global.System.Data.DataColumn
        
        Private columnOthCharges3 As Global.System.Data.DataColumn
        
        Private columnAUMCharges1 As Global.System.Data.DataColumn
        
        Private columnAUMCharges2 As Global.System.Data.DataColumn
        
        Private columnOvrOthCharges3 As Global.System.Data.DataColumn
        
        Private columnOvrAUMCharges1 As Global.System.Data.DataColumn
        
        Private columnOvrAUMCharges2 As Global.System.Data.DataColumn
        
        Private columnGSTOthCharges3 As Global.System.Data.DataColumn
        
        Private columnGSTAUMCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTAUMCharges2 As Global.System.Data.DataColumn
        
        Private columnGSTFlagOthCharges3 As Global.System.Data.DataColumn
        
        Private columnGSTFlagAUMCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTFlagAUMCharges2 As Global.System.Data.DataColumn
        
        Private columnOthCharges3BF As Global.System.Data.DataColumn
        
        Private columnAUMCharges1BF As Global.System.Data.DataColumn
        
        Private columnAUMCharges2BF As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectByCompanyByStateRowChanging As pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectByCompanyByStateRowChanged As pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectByCompanyByStateRowDeleting As pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectByCompanyByStateRowDeleted As pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges1BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges1BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges2BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges2BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicensesFeesBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensesFeesBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRevChargeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRevChargeBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrBrokerageFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvrBrokerageFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPMultiClassTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPMultiClassType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUMCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUMCharges2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrOthCharges3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvrOthCharges3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrAUMCharges1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvrAUMCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrAUMCharges2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvrAUMCharges2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTOthCharges3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTOthCharges3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAUMCharges1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAUMCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAUMCharges2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAUMCharges2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagOthCharges3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTFlagOthCharges3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagAUMCharges1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTFlagAUMCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagAUMCharges2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTFlagAUMCharges2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges3BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges3BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges1BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUMCharges1BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges2BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUMCharges2BF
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnSelectByCompanyByStateRow
            Get
                Return CType(Me.Rows(index),pBoAAAUPricingTrnSelectByCompanyByStateRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpBoAAAUPricingTrnSelectByCompanyByStateRow(ByVal row As pBoAAAUPricingTrnSelectByCompanyByStateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpBoAAAUPricingTrnSelectByCompanyByStateRow(ByVal qFundCode As String, ByVal FundName As String, ByVal UTFlag As Short, ByVal FundCycle As Integer, ByVal qValDate As Date, ByVal Frequency As Integer, ByVal LastValDate As Date, ByVal BuyPrice As Decimal, ByVal SellPrice As Decimal, ByVal ValPrice As Decimal, ByVal ValPriceBF As Decimal, ByVal ValPriceB4Dist As Decimal, ByVal SecReturn As Decimal, ByVal BenchReturn As Decimal, ByVal PriceChange As Decimal, ByVal PriceChangeChk As Decimal, ByVal CshFXNGainBF As Decimal, ByVal CshFXNGain As Decimal, ByVal TranPnL As Decimal, ByVal UnrealisedGains As Decimal, ByVal NAVBF As Decimal, ByVal ManJournal As Decimal, ByVal CheckZero As Decimal, ByVal FaceValueBF As Decimal, ByVal FaceValue As Decimal, ByVal FaceValueTran As Decimal, ByVal SecCostBF As Decimal, ByVal SecCost As Decimal, ByVal SecCostTran As Decimal, ByVal CheckZeroAll As Decimal, ByVal CheckTB As Decimal, ByVal CheckBS As Decimal, ByVal CheckBFTB As Decimal, ByVal CheckVal As Integer, ByVal TotalUnits As Decimal, ByVal TotalUnitsBF As Decimal, ByVal UnitsCreated As Decimal, ByVal UnitsReInvest As Decimal, ByVal UnitsRedeem As Decimal, ByVal UnitsBonus As Decimal, ByVal DollarCreated As Decimal, ByVal DollarReinvest As Decimal, ByVal DollarRedeem As Decimal, ByVal DollarBonus As Decimal, ByVal GAV As Decimal, ByVal GAVx As Decimal, ByVal NAV As Decimal, ByVal NAVx As Decimal, ByVal EquityLoc As Decimal, ByVal EquityFXN As Decimal, ByVal BondLoc As Decimal, ByVal BondFXN As Decimal, ByVal Trusts As Decimal, ByVal Repo As Decimal, ByVal Cash As Decimal, ByVal DevMV As Decimal, ByVal OthersMV As Decimal, ByVal CashFX As Decimal, ByVal TradeCreditor As Decimal, ByVal MngtDebtor As Decimal, ByVal TradeDebtor As Decimal, ByVal MngtCreditor As Decimal, ByVal DivAccrual As Decimal, ByVal DivTaxRec As Decimal, ByVal OthDebtor As Decimal, ByVal OthCreditor As Decimal, ByVal ProTax As Decimal, ByVal ProDefTax As Decimal, ByVal ProDistri As Decimal, ByVal Others As Decimal, ByVal SumCF As Decimal, ByVal MngFeeBF As Decimal, ByVal MngRebateBF As Decimal, ByVal TrusteeFeeBF As Decimal, ByVal AuditorFeeBF As Decimal, ByVal CustodianFeeBF As Decimal, ByVal BrokerageFeeBF As Decimal, ByVal MngFee As Decimal, ByVal MngRebate As Decimal, ByVal OneDayMngRebate As Decimal, ByVal Distribution As Decimal, ByVal TrusteeFee As Decimal, ByVal AuditorFee As Decimal, ByVal CustodianFee As Decimal, ByVal OneDayCustodianFee As Decimal, ByVal BrokerageFee As Decimal, ByVal OneDayBrokerageFee As Decimal, ByVal TaxAllowExp As Decimal, ByVal TaxGrossIncomeChrg As Decimal, ByVal TaxAggregrateGrossInc As Decimal, ByVal TaxInc As Decimal, ByVal TaxIncToday As Decimal, ByVal TaxDefToday As Decimal, ByVal FXDivDebtors As Decimal, ByVal FXDebtors As Decimal, ByVal FXCreditors As Decimal, ByVal TaxRate As Decimal, ByVal MngFeeRate As String, ByVal TrusteeFeeRate As String, ByVal AuditorFeeAmt As Decimal, ByVal CustodianFeeRate As String, ByVal BrokerageFeeRate As String, ByVal OtherFeeAmt As Decimal, ByVal MinTrusteeFeeAmt As Decimal, ByVal BenchmarkIndex As String, ByVal BuySellDiff As Decimal, ByVal FeeCalcMethod As String, ByVal TaxCalcMethod As String, ByVal RebateMethod As String, ByVal UnitCreationMethod As String, ByVal UnitCreationSettLag As Integer, ByVal UnitCancellationSettLag As Integer, ByVal CloseFlag As String, ByVal PubPriceRnding As Integer, ByVal OvrMngFee As Decimal, ByVal OvrMngRebate As Decimal, ByVal OvrTrusteeFee As Decimal, ByVal OvrCustodianFee As Decimal, ByVal OvrTaxIncToday As Decimal, ByVal OvrTaxDefToday As Decimal, ByVal OvrDistribution As Decimal, ByVal DistriStatus As String, ByVal LastCalculation As Date, ByVal Remarks As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal OthCharges1 As Decimal, ByVal OthCharges2 As Decimal, ByVal LicensesFees As Decimal, ByVal GSTRevCharge As Decimal, ByVal OthCharges1Rate As String, ByVal OthCharges2Rate As Decimal, ByVal LicenseFeeRate As String, ByVal GSTFeeRate As Decimal, ByVal OvrAuditorFee As Decimal, ByVal OvrOthCharges1 As Decimal, ByVal OvrOthCharges2 As Decimal, ByVal OvrLicenseFee As Decimal, ByVal OvrGSTRevCharge As Decimal, ByVal OthCharges1BF As Decimal, ByVal OthCharges2BF As Decimal, ByVal LicensesFeesBF As Decimal, ByVal GSTRevChargeBF As Decimal, ByVal OvrBrokerageFee As Decimal, ByVal UPMultiClassType As Short, ByVal OthCharges3 As Decimal, ByVal AUMCharges1 As Decimal, ByVal AUMCharges2 As Decimal, ByVal OvrOthCharges3 As Decimal, ByVal OvrAUMCharges1 As Decimal, ByVal OvrAUMCharges2 As Decimal, ByVal GSTOthCharges3 As Decimal, ByVal GSTAUMCharges1 As Decimal, ByVal GSTAUMCharges2 As Decimal, ByVal GSTFlagOthCharges3 As Boolean, ByVal GSTFlagAUMCharges1 As Boolean, ByVal GSTFlagAUMCharges2 As Boolean, ByVal OthCharges3BF As Decimal, ByVal AUMCharges1BF As Decimal, ByVal AUMCharges2BF As Decimal) As pBoAAAUPricingTrnSelectByCompanyByStateRow
            Dim row0 As pBoAAAUPricingTrnSelectByCompanyByStateRow = CType(Me.NewRow,pBoAAAUPricingTrnSelectByCompanyByStateRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, UTFlag, FundCycle, qValDate, Frequency, LastValDate, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB4Dist, SecReturn, BenchReturn, PriceChange, PriceChangeChk, CshFXNGainBF, CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal, CheckZero, FaceValueBF, FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTran, CheckZeroAll, CheckTB, CheckBS, CheckBFTB, CheckVal, TotalUnits, TotalUnitsBF, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, GAV, GAVx, NAV, NAVx, EquityLoc, EquityFXN, BondLoc, BondFXN, Trusts, Repo, Cash, DevMV, OthersMV, CashFX, TradeCreditor, MngtDebtor, TradeDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDefTax, ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, TrusteeFeeBF, AuditorFeeBF, CustodianFeeBF, BrokerageFeeBF, MngFee, MngRebate, OneDayMngRebate, Distribution, TrusteeFee, AuditorFee, CustodianFee, OneDayCustodianFee, BrokerageFee, OneDayBrokerageFee, TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday, TaxDefToday, FXDivDebtors, FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeFeeRate, AuditorFeeAmt, CustodianFeeRate, BrokerageFeeRate, OtherFeeAmt, MinTrusteeFeeAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod, UnitCreationSettLag, UnitCancellationSettLag, CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, OvrTrusteeFee, OvrCustodianFee, OvrTaxIncToday, OvrTaxDefToday, OvrDistribution, DistriStatus, LastCalculation, Remarks, KeyInDate, KeyInBy, OthCharges1, OthCharges2, LicensesFees, GSTRevCharge, OthCharges1Rate, OthCharges2Rate, LicenseFeeRate, GSTFeeRate, OvrAuditorFee, OvrOthCharges1, OvrOthCharges2, OvrLicenseFee, OvrGSTRevCharge, OthCharges1BF, OthCharges2BF, LicensesFeesBF, GSTRevChargeBF, OvrBrokerageFee, UPMultiClassType, OthCharges3, AUMCharges1, AUMCharges2, OvrOthCharges3, OvrAUMCharges1, OvrAUMCharges2, GSTOthCharges3, GSTAUMCharges1, GSTAUMCharges2, GSTFlagOthCharges3, GSTFlagAUMCharges1, GSTFlagAUMCharges2, OthCharges3BF, AUMCharges1BF, AUMCharges2BF}
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoAAAUPricingTrnSelectByCompanyByStateDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnSelectByCompanyByStateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoAAAUPricingTrnSelectByCompanyByStateDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
