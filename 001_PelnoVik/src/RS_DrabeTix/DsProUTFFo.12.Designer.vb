Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAUPricingTrnRow(ByVal row As BoAAAUPricingTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAUPricingTrnRow( _
                    ByVal qValDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal LastValDate As Date,  _
                    ByVal Frequency As Integer,  _
                    ByVal BuyPrice As Decimal,  _
                    ByVal SellPrice As Decimal,  _
                    ByVal ValPrice As Decimal,  _
                    ByVal ValPriceBF As Decimal,  _
                    ByVal ValPriceB4Dist As Decimal,  _
                    ByVal GrossPerfFeePrice As Decimal,  _
                    ByVal HWM As Decimal,  _
                    ByVal HWMDate As Date,  _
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
                    ByVal CheckVal As Integer,  _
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
                    ByVal GAVx As Decimal,  _
                    ByVal NAV As Decimal,  _
                    ByVal NAVx As Decimal,  _
                    ByVal NAVAdj As Decimal,  _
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
                    ByVal AUMCharges1BF As Decimal,  _
                    ByVal AUMCharges2BF As Decimal,  _
                    ByVal AuditorFeeBF As Decimal,  _
                    ByVal CustodianFeeBF As Decimal,  _
                    ByVal BrokerageFeeBF As Decimal,  _
                    ByVal OthCharges1BF As Decimal,  _
                    ByVal OthCharges2BF As Decimal,  _
                    ByVal OthCharges3BF As Decimal,  _
                    ByVal LicensesFeesBF As Decimal,  _
                    ByVal PerfFeeBF As Decimal,  _
                    ByVal GSTRevChargeBF As Decimal,  _
                    ByVal MngFee As Decimal,  _
                    ByVal MngRebate As Decimal,  _
                    ByVal OneDayMngRebate As Decimal,  _
                    ByVal Distribution As Decimal,  _
                    ByVal TrusteeFee As Decimal,  _
                    ByVal AuditorFee As Decimal,  _
                    ByVal CustodianFee As Decimal,  _
                    ByVal OneDayCustodianFee As Decimal,  _
                    ByVal BrokerageFee As Decimal,  _
                    ByVal OneDayBrokerageFee As Decimal,  _
                    ByVal OthCharges1 As Decimal,  _
                    ByVal OthCharges2 As Decimal,  _
                    ByVal OthCharges3 As Decimal,  _
                    ByVal LicensesFees As Decimal,  _
                    ByVal PerfFee As Decimal,  _
                    ByVal PerfFeeC As Decimal,  _
                    ByVal AUMCharges1 As Decimal,  _
                    ByVal AUMCharges2 As Decimal,  _
                    ByVal GSTRevCharge As Decimal,  _
                    ByVal GSTMngFee As Decimal,  _
                    ByVal GSTTrusteeFee As Decimal,  _
                    ByVal GSTAuditorFee As Decimal,  _
                    ByVal GSTCustodianFee As Decimal,  _
                    ByVal GSTBrokerageFee As Decimal,  _
                    ByVal GSTOthCharges1 As Decimal,  _
                    ByVal GSTOthCharges2 As Decimal,  _
                    ByVal GSTOthCharges3 As Decimal,  _
                    ByVal GSTLicensesFees As Decimal,  _
                    ByVal GSTPerfFee As Decimal,  _
                    ByVal GSTPerfFeeC As Decimal,  _
                    ByVal GSTAUMCharges1 As Decimal,  _
                    ByVal GSTAUMCharges2 As Decimal,  _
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
                    ByVal CustodianFeeAmt As Decimal,  _
                    ByVal BrokerageFeeRate As String,  _
                    ByVal OthCharges1Rate As String,  _
                    ByVal OthCharges2Rate As Decimal,  _
                    ByVal OthCharges3Rate As Decimal,  _
                    ByVal LicenseFeeRate As String,  _
                    ByVal PerfFeeRate As Decimal,  _
                    ByVal HurdleRate As Decimal,  _
                    ByVal AUMCharges1Rate As String,  _
                    ByVal AUMCharges2Rate As String,  _
                    ByVal GSTFeeRate As Decimal,  _
                    ByVal OtherFeeAmt As Decimal,  _
                    ByVal MinTrusteeFeeAmt As Decimal,  _
                    ByVal BenchmarkIndex As String,  _
                    ByVal BuySellDiff As Decimal,  _
                    ByVal FeeCalcMethod As String,  _
                    ByVal TaxCalcMethod As String,  _
                    ByVal RebateMethod As String,  _
                    ByVal UnitCreationMethod As String,  _
                    ByVal PerfFeeCalcMethod As String,  _
                    ByVal UnitCreationSettLag As Integer,  _
                    ByVal UnitCancellationSettLag As Integer,  _
                    ByVal CloseFlag As String,  _
                    ByVal PubPriceRnding As Integer,  _
                    ByVal OvrMngFee As Decimal,  _
                    ByVal OvrMngRebate As Decimal,  _
                    ByVal OvrTrusteeFee As Decimal,  _
                    ByVal OvrCustodianFee As Decimal,  _
                    ByVal OvrTaxIncToday As Decimal,  _
                    ByVal OvrTaxDefToday As Decimal,  _
                    ByVal OvrDistribution As Decimal,  _
                    ByVal OvrAuditorFee As Decimal,  _
                    ByVal OvrOthCharges1 As Decimal,  _
                    ByVal OvrOthCharges2 As Decimal,  _
                    ByVal OvrOthCharges3 As Decimal,  _
                    ByVal OvrLicenseFee As Decimal,  _
                    ByVal OvrGSTRevCharge As Decimal,  _
                    ByVal OvrBrokerageFee As Decimal,  _
                    ByVal OvrPerfFee As Decimal,  _
                    ByVal OvrPerfFeeC As Decimal,  _
                    ByVal OvrBuyPrice As Decimal,  _
                    ByVal OvrMCR As Double,  _
                    ByVal OvrAUMCharges1 As Decimal,  _
                    ByVal OvrAUMCharges2 As Decimal,  _
                    ByVal GSTFlagMngFee As Boolean,  _
                    ByVal GSTFlagTrusteeFee As Boolean,  _
                    ByVal GSTFlagCustodianFee As Boolean,  _
                    ByVal GSTFlagAuditorFee As Boolean,  _
                    ByVal GSTFlagOthCharges1 As Boolean,  _
                    ByVal GSTFlagOthCharges2 As Boolean,  _
                    ByVal GSTFlagOthCharges3 As Boolean,  _
                    ByVal GSTFlagLicenseFee As Boolean,  _
                    ByVal GSTFlagBrokerageFee As Boolean,  _
                    ByVal GSTFlagPerfFee As Boolean,  _
                    ByVal GSTFlagPerfFeeC As Boolean,  _
                    ByVal GSTFlagAUMCharges1 As Boolean,  _
                    ByVal GSTFlagAUMCharges2 As Boolean,  _
                    ByVal DistriStatus As String,  _
                    ByVal ExtFlag As Short,  _
                    ByVal CalcFlag As Boolean,  _
                    ByVal RefFundCode As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal UnitRatio As Double,  _
                    ByVal ExchgRate As Double,  _
                    ByVal UPMethod As Short,  _
                    ByVal LastCalculation As Date,  _
                    ByVal Remarks As String,  _
                    ByVal PublishPriceRoundOption As String,  _
                    ByVal BCC As String,  _
                    ByVal OvrHWM As Decimal,  _
                    ByVal OvrHWMDate As Date,  _
                    ByVal CrCnFXGainInClass As String,  _
                    ByVal EqualCreditAmt As Decimal,  _
                    ByVal EqualCreditUnit As Decimal,  _
                    ByVal ContRedeemAmt As Decimal,  _
                    ByVal ContRedeemUnit As Decimal,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As BoAAAUPricingTrnRow
            Dim rowBoAAAUPricingTrnRow As BoAAAUPricingTrnRow = CType(Me.NewRow,BoAAAUPricingTrnRow)
            Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, LastValDate, Frequency, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB4Dist, GrossPerfFeePrice, HWM, HWMDate, SecReturn, BenchReturn, PriceChange, PriceChangeChk, CshFXNGainBF, CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal, CheckZero, FaceValueBF, FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTran, CheckZeroAll, CheckTB, CheckBS, CheckBFTB, CheckVal, TotalUnits, TotalUnitsBF, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, GAV, GAVx, NAV, NAVx, NAVAdj, EquityLoc, EquityFXN, BondLoc, BondFXN, Trusts, Repo, DevMV, OthersMV, Cash, CashFX, TradeDebtor, TradeCreditor, MngtDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDefTax, ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, TrusteeFeeBF, AUMCharges1BF, AUMCharges2BF, AuditorFeeBF, CustodianFeeBF, BrokerageFeeBF, OthCharges1BF, OthCharges2BF, OthCharges3BF, LicensesFeesBF, PerfFeeBF, GSTRevChargeBF, MngFee, MngRebate, OneDayMngRebate, Distribution, TrusteeFee, AuditorFee, CustodianFee, OneDayCustodianFee, BrokerageFee, OneDayBrokerageFee, OthCharges1, OthCharges2, OthCharges3, LicensesFees, PerfFee, PerfFeeC, AUMCharges1, AUMCharges2, GSTRevCharge, GSTMngFee, GSTTrusteeFee, GSTAuditorFee, GSTCustodianFee, GSTBrokerageFee, GSTOthCharges1, GSTOthCharges2, GSTOthCharges3, GSTLicensesFees, GSTPerfFee, GSTPerfFeeC, GSTAUMCharges1, GSTAUMCharges2, TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday, TaxDefToday, FXDivDebtors, FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeFeeRate, AuditorFeeAmt, CustodianFeeRate, CustodianFeeAmt, BrokerageFeeRate, OthCharges1Rate, OthCharges2Rate, OthCharges3Rate, LicenseFeeRate, PerfFeeRate, HurdleRate, AUMCharges1Rate, AUMCharges2Rate, GSTFeeRate, OtherFeeAmt, MinTrusteeFeeAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod, PerfFeeCalcMethod, UnitCreationSettLag, UnitCancellationSettLag, CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, OvrTrusteeFee, OvrCustodianFee, OvrTaxIncToday, OvrTaxDefToday, OvrDistribution, OvrAuditorFee, OvrOthCharges1, OvrOthCharges2, OvrOthCharges3, OvrLicenseFee, OvrGSTRevCharge, OvrBrokerageFee, OvrPerfFee, OvrPerfFeeC, OvrBuyPrice, OvrMCR, OvrAUMCharges1, OvrAUMCharges2, GSTFlagMngFee, GSTFlagTrusteeFee, GSTFlagCustodianFee, GSTFlagAuditorFee, GSTFlagOthCharges1, GSTFlagOthCharges2, GSTFlagOthCharges3, GSTFlagLicenseFee, GSTFlagBrokerageFee, GSTFlagPerfFee, GSTFlagPerfFeeC, GSTFlagAUMCharges1, GSTFlagAUMCharges2, DistriStatus, ExtFlag, CalcFlag, RefFundCode, qCurrencyCode, UnitRatio, ExchgRate, UPMethod, LastCalculation, Remarks, PublishPriceRoundOption, BCC, OvrHWM, OvrHWMDate, CrCnFXGainInClass, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit, KeyInDate, KeyInBy}
            rowBoAAAUPricingTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAUPricingTrnRow)
            Return rowBoAAAUPricingTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqValDateqFundCode(ByVal qValDate As Date, ByVal qFundCode As String) As BoAAAUPricingTrnRow
            Return CType(Me.Rows.Find(New Object() {qValDate, qFundCode}),BoAAAUPricingTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAAUPricingTrnDataTable = CType(MyBase.Clone,BoAAAUPricingTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAAUPricingTrnDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
