Namespace RS_UnitPricing
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectFundUPListByDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectFundUPListByDateRow)
        
        Private columnGSTAUMCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTAUMCharges2 As Global.System.Data.DataColumn
        
        Private columnGSTFlagOthCharges3 As Global.System.Data.DataColumn
        
        Private columnGSTFlagAUMCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTFlagAUMCharges2 As Global.System.Data.DataColumn
        
        Private columnOthCharges3BF As Global.System.Data.DataColumn
        
        Private columnAUMCharges1BF As Global.System.Data.DataColumn
        
        Private columnAUMCharges2BF As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GSTAUMCharges1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAUMCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GSTAUMCharges2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAUMCharges2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GSTFlagOthCharges3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTFlagOthCharges3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GSTFlagAUMCharges1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTFlagAUMCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GSTFlagAUMCharges2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTFlagAUMCharges2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OthCharges3BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges3BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AUMCharges1BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUMCharges1BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AUMCharges2BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUMCharges2BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnSelectFundUPListByDateRow
            Get
                Return CType(Me.Rows(index),pBoAAAUPricingTrnSelectFundUPListByDateRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectFundUPListByDateRowChanging As pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectFundUPListByDateRowChanged As pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectFundUPListByDateRowDeleting As pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectFundUPListByDateRowDeleted As pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpBoAAAUPricingTrnSelectFundUPListByDateRow(ByVal row As pBoAAAUPricingTrnSelectFundUPListByDateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpBoAAAUPricingTrnSelectFundUPListByDateRow( _
                    ByVal ForeignFlag As Short,  _
                    ByVal qFundCode As String,  _
                    ByVal FundName As String,  _
                    ByVal UTFlag As Short,  _
                    ByVal FundCycle As Integer,  _
                    ByVal qValDate As Date,  _
                    ByVal Frequency As Integer,  _
                    ByVal LastValDate As Date,  _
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
                    ByVal NAV As Decimal,  _
                    ByVal EquityLoc As Decimal,  _
                    ByVal EquityFXN As Decimal,  _
                    ByVal BondLoc As Decimal,  _
                    ByVal BondFXN As Decimal,  _
                    ByVal Trusts As Decimal,  _
                    ByVal Repo As Decimal,  _
                    ByVal Cash As Decimal,  _
                    ByVal DevMV As Decimal,  _
                    ByVal OthersMV As Decimal,  _
                    ByVal CashFX As Decimal,  _
                    ByVal TradeCreditor As Decimal,  _
                    ByVal MngtDebtor As Decimal,  _
                    ByVal TradeDebtor As Decimal,  _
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
                    ByVal TrusteeFee As Decimal,  _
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
                    ByVal UnitCancellationSettLag As Integer,  _
                    ByVal CloseFlag As String,  _
                    ByVal PubPriceRnding As Integer,  _
                    ByVal OvrMngFee As Decimal,  _
                    ByVal OvrMngRebate As Decimal,  _
                    ByVal TrusteeFee1 As Decimal,  _
                    ByVal CustodianFee1 As Decimal,  _
                    ByVal OvrTaxIncToday As Decimal,  _
                    ByVal TaxDefToday1 As Decimal,  _
                    ByVal DistriStatus As String,  _
                    ByVal Remarks As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal OthCharges1 As Decimal,  _
                    ByVal OthCharges2 As Decimal,  _
                    ByVal LicensesFees As Decimal,  _
                    ByVal GSTRevCharge As Decimal,  _
                    ByVal OthCharges1Rate As String,  _
                    ByVal OthCharges2Rate As Decimal,  _
                    ByVal LicenseFeeRate As String,  _
                    ByVal GSTFeeRate As Decimal,  _
                    ByVal OvrAuditorFee As Decimal,  _
                    ByVal OvrOthCharges1 As Decimal,  _
                    ByVal OvrOthCharges2 As Decimal,  _
                    ByVal OvrLicenseFee As Decimal,  _
                    ByVal OvrGSTRevCharge As Decimal,  _
                    ByVal OthCharges1BF As Decimal,  _
                    ByVal OthCharges2BF As Decimal,  _
                    ByVal LicensesFeesBF As Decimal,  _
                    ByVal GSTRevChargeBF As Decimal,  _
                    ByVal OvrBrokerageFee As Decimal,  _
                    ByVal UPMultiClassType As Short,  _
                    ByVal OthCharges3 As Decimal,  _
                    ByVal AUMCharges1 As Decimal,  _
                    ByVal AUMCharges2 As Decimal,  _
                    ByVal OvrOthCharges3 As Decimal,  _
                    ByVal OvrAUMCharges1 As Decimal,  _
                    ByVal OvrAUMCharges2 As Decimal,  _
                    ByVal GSTOthCharges3 As Decimal,  _
                    ByVal GSTAUMCharges1 As Decimal,  _
                    ByVal GSTAUMCharges2 As Decimal,  _
                    ByVal GSTFlagOthCharges3 As Boolean,  _
                    ByVal GSTFlagAUMCharges1 As Boolean,  _
                    ByVal GSTFlagAUMCharges2 As Boolean,  _
                    ByVal OthCharges3BF As Decimal,  _
                    ByVal AUMCharges1BF As Decimal,  _
                    ByVal AUMCharges2BF As Decimal) As pBoAAAUPricingTrnSelectFundUPListByDateRow
            Dim pBoAAAUPricingTrnSelectFundUPListByDateRowRow As pBoAAAUPricingTrnSelectFundUPListByDateRow = CType(Me.NewRow,pBoAAAUPricingTrnSelectFundUPListByDateRow)
            Dim columnValuesArray() As Object = New Object() {ForeignFlag, qFundCode, FundName, UTFlag, FundCycle, qValDate, Frequency, LastValDate, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB4Dist, SecReturn, BenchReturn, PriceChange, PriceChangeChk, CshFXNGainBF, CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal, CheckZero, FaceValueBF, FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTran, CheckZeroAll, CheckTB, CheckBS, CheckBFTB, CheckVal, TotalUnits, TotalUnitsBF, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, GAV, NAV, EquityLoc, EquityFXN, BondLoc, BondFXN, Trusts, Repo, Cash, DevMV, OthersMV, CashFX, TradeCreditor, MngtDebtor, TradeDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDefTax, ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, TrusteeFeeBF, AuditorFeeBF, CustodianFeeBF, BrokerageFeeBF, MngFee, MngRebate, TrusteeFee, AuditorFee, CustodianFee, BrokerageFee, TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday, TaxDefToday, FXDivDebtors, FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeFeeRate, AuditorFeeAmt, CustodianFeeRate, BrokerageFeeRate, OtherFeeAmt, MinTrusteeFeeAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod, UnitCreationSettLag, UnitCancellationSettLag, CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, TrusteeFee1, CustodianFee1, OvrTaxIncToday, TaxDefToday1, DistriStatus, Remarks, KeyInDate, KeyInBy, OthCharges1, OthCharges2, LicensesFees, GSTRevCharge, OthCharges1Rate, OthCharges2Rate, LicenseFeeRate, GSTFeeRate, OvrAuditorFee, OvrOthCharges1, OvrOthCharges2, OvrLicenseFee, OvrGSTRevCharge, OthCharges1BF, OthCharges2BF, LicensesFeesBF, GSTRevChargeBF, OvrBrokerageFee, UPMultiClassType, OthCharges3, AUMCharges1, AUMCharges2, OvrOthCharges3, OvrAUMCharges1, OvrAUMCharges2, GSTOthCharges3, GSTAUMCharges1, GSTAUMCharges2, GSTFlagOthCharges3, GSTFlagAUMCharges1, GSTFlagAUMCharges2, OthCharges3BF, AUMCharges1BF, AUMCharges2BF}
            pBoAAAUPricingTrnSelectFundUPListByDateRowRow.ItemArray = columnValuesArray
            Me.Rows.Add(pBoAAAUPricingTrnSelectFundUPListByDateRowRow)
            Return pBoAAAUPricingTrnSelectFundUPListByDateRowRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoAAAUPricingTrnSelectFundUPListByDateDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnSelectFundUPListByDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoAAAUPricingTrnSelectFundUPListByDateDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
