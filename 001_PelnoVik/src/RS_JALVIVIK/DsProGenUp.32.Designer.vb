Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingTrnRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingTrnRowDeleting As BoAAAUPricingTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingTrnRowDeleted As BoAAAUPricingTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAUPricingTrnRow(ByVal row As BoAAAUPricingTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAUPricingTrnRow( _
                    Byval qValDate As Date,  _
                    Byval qFundCode As String,  _
                    Byval LastValDate As Date,  _
                    Byval Frequency As Integer,  _
                    Byval BuyPrice As Decimal,  _
                    Byval SellPrice As Decimal,  _
                    Byval ValPrice As Decimal,  _
                    Byval ValPriceBF As Decimal,  _
                    Byval ValPriceB4Dist As Decimal,  _
                    Byval GrossPerfFeePrice As Decimal,  _
                    Byval HWM As Decimal,  _
                    Byval HWMDate As Date,  _
                    Byval SecReturn As Decimal,  _
                    Byval BenchReturn As Decimal,  _
                    Byval PriceChange As Decimal,  _
                    Byval PriceChangeChk As Decimal,  _
                    Byval CshFXNGainBF As Decimal,  _
                    Byval CshFXNGain As Decimal,  _
                    Byval TranPnL As Decimal,  _
                    Byval UnrealisedGains As Decimal,  _
                    Byval NAVBF As Decimal,  _
                    Byval ManJournal As Decimal,  _
                    Byval CheckZero As Decimal,  _
                    Byval FaceValueBF As Decimal,  _
                    Byval FaceValue As Decimal,  _
                    Byval FaceValueTran As Decimal,  _
                    Byval SecCostBF As Decimal,  _
                    Byval SecCost As Decimal,  _
                    Byval SecCostTran As Decimal,  _
                    Byval CheckZeroAll As Decimal,  _
                    Byval CheckTB As Decimal,  _
                    Byval CheckBS As Decimal,  _
                    Byval CheckBFTB As Decimal,  _
                    Byval CheckVal As Integer,  _
                    Byval TotalUnits As Decimal,  _
                    Byval TotalUnitsBF As Decimal,  _
                    Byval UnitsCreated As Decimal,  _
                    Byval UnitsReInvest As Decimal,  _
                    Byval UnitsRedeem As Decimal,  _
                    Byval UnitsBonus As Decimal,  _
                    Byval DollarCreated As Decimal,  _
                    Byval DollarReinvest As Decimal,  _
                    Byval DollarRedeem As Decimal,  _
                    Byval DollarBonus As Decimal,  _
                    Byval GAV As Decimal,  _
                    Byval GAVx As Decimal,  _
                    Byval NAV As Decimal,  _
                    Byval NAVx As Decimal,  _
                    Byval NAVAdj As Decimal,  _
                    Byval EquityLoc As Decimal,  _
                    Byval EquityFXN As Decimal,  _
                    Byval BondLoc As Decimal,  _
                    Byval BondFXN As Decimal,  _
                    Byval Trusts As Decimal,  _
                    Byval Repo As Decimal,  _
                    Byval DevMV As Decimal,  _
                    Byval OthersMV As Decimal,  _
                    Byval Cash As Decimal,  _
                    Byval CashFX As Decimal,  _
                    Byval TradeDebtor As Decimal,  _
                    Byval TradeCreditor As Decimal,  _
                    Byval MngtDebtor As Decimal,  _
                    Byval MngtCreditor As Decimal,  _
                    Byval DivAccrual As Decimal,  _
                    Byval DivTaxRec As Decimal,  _
                    Byval OthDebtor As Decimal,  _
                    Byval OthCreditor As Decimal,  _
                    Byval ProTax As Decimal,  _
                    Byval ProDefTax As Decimal,  _
                    Byval ProDistri As Decimal,  _
                    Byval Others As Decimal,  _
                    Byval SumCF As Decimal,  _
                    Byval MngFeeBF As Decimal,  _
                    Byval MngRebateBF As Decimal,  _
                    Byval TrusteeFeeBF As Decimal,  _
                    Byval AUMCharges1BF As Decimal,  _
                    Byval AUMCharges2BF As Decimal,  _
                    Byval AuditorFeeBF As Decimal,  _
                    Byval CustodianFeeBF As Decimal,  _
                    Byval BrokerageFeeBF As Decimal,  _
                    Byval OthCharges1BF As Decimal,  _
                    Byval OthCharges2BF As Decimal,  _
                    Byval OthCharges3BF As Decimal,  _
                    Byval LicensesFeesBF As Decimal,  _
                    Byval PerfFeeBF As Decimal,  _
                    Byval GSTRevChargeBF As Decimal,  _
                    Byval MngFee As Decimal,  _
                    Byval MngRebate As Decimal,  _
                    Byval OneDayMngRebate As Decimal,  _
                    Byval Distribution As Decimal,  _
                    Byval TrusteeFee As Decimal,  _
                    Byval AuditorFee As Decimal,  _
                    Byval CustodianFee As Decimal,  _
                    Byval OneDayCustodianFee As Decimal,  _
                    Byval BrokerageFee As Decimal,  _
                    Byval OneDayBrokerageFee As Decimal,  _
                    Byval OthCharges1 As Decimal,  _
                    Byval OthCharges2 As Decimal,  _
                    Byval OthCharges3 As Decimal,  _
                    Byval LicensesFees As Decimal,  _
                    Byval PerfFee As Decimal,  _
                    Byval PerfFeeC As Decimal,  _
                    Byval AUMCharges1 As Decimal,  _
                    Byval AUMCharges2 As Decimal,  _
                    Byval GSTRevCharge As Decimal,  _
                    Byval GSTMngFee As Decimal,  _
                    Byval GSTTrusteeFee As Decimal,  _
                    Byval GSTAuditorFee As Decimal,  _
                    Byval GSTCustodianFee As Decimal,  _
                    Byval GSTBrokerageFee As Decimal,  _
                    Byval GSTOthCharges1 As Decimal,  _
                    Byval GSTOthCharges2 As Decimal,  _
                    Byval GSTOthCharges3 As Decimal,  _
                    Byval GSTLicensesFees As Decimal,  _
                    Byval GSTPerfFee As Decimal,  _
                    Byval GSTPerfFeeC As Decimal,  _
                    Byval GSTAUMCharges1 As Decimal,  _
                    Byval GSTAUMCharges2 As Decimal,  _
                    Byval TaxAllowExp As Decimal,  _
                    Byval TaxGrossIncomeChrg As Decimal,  _
                    Byval TaxAggregrateGrossInc As Decimal,  _
                    Byval TaxInc As Decimal,  _
                    Byval TaxIncToday As Decimal,  _
                    Byval TaxDefToday As Decimal,  _
                    Byval FXDivDebtors As Decimal,  _
                    Byval FXDebtors As Decimal,  _
                    Byval FXCreditors As Decimal,  _
                    Byval TaxRate As Decimal,  _
                    Byval MngFeeRate As String,  _
                    Byval TrusteeFeeRate As String,  _
                    Byval AuditorFeeAmt As Decimal,  _
                    Byval CustodianFeeRate As String,  _
                    Byval CustodianFeeAmt As Decimal,  _
                    Byval BrokerageFeeRate As String,  _
                    Byval OthCharges1Rate As String,  _
                    Byval OthCharges2Rate As Decimal,  _
                    Byval OthCharges3Rate As Decimal,  _
                    Byval LicenseFeeRate As String,  _
                    Byval PerfFeeRate As Decimal,  _
                    Byval HurdleRate As Decimal,  _
                    Byval AUMCharges1Rate As String,  _
                    Byval AUMCharges2Rate As String,  _
                    Byval GSTFeeRate As Decimal,  _
                    Byval OtherFeeAmt As Decimal,  _
                    Byval MinTrusteeFeeAmt As Decimal,  _
                    Byval BenchmarkIndex As String,  _
                    Byval BuySellDiff As Decimal,  _
                    Byval FeeCalcMethod As String,  _
                    Byval TaxCalcMethod As String,  _
                    Byval RebateMethod As String,  _
                    Byval UnitCreationMethod As String,  _
                    Byval PerfFeeCalcMethod As String,  _
                    Byval UnitCreationSettLag As Integer,  _
                    Byval UnitCancellationSettLag As Integer,  _
                    Byval CloseFlag As String,  _
                    Byval PubPriceRnding As Integer,  _
                    Byval OvrMngFee As Decimal,  _
                    Byval OvrMngRebate As Decimal,  _
                    Byval OvrTrusteeFee As Decimal,  _
                    Byval OvrCustodianFee As Decimal,  _
                    Byval OvrTaxIncToday As Decimal,  _
                    Byval OvrTaxDefToday As Decimal,  _
                    Byval OvrDistribution As Decimal,  _
                    Byval OvrAuditorFee As Decimal,  _
                    Byval OvrOthCharges1 As Decimal,  _
                    Byval OvrOthCharges2 As Decimal,  _
                    Byval OvrOthCharges3 As Decimal,  _
                    Byval OvrLicenseFee As Decimal,  _
                    Byval OvrGSTRevCharge As Decimal,  _
                    Byval OvrBrokerageFee As Decimal,  _
                    Byval OvrPerfFee As Decimal,  _
                    Byval OvrPerfFeeC As Decimal,  _
                    Byval OvrBuyPrice As Decimal,  _
                    Byval OvrMCR As Double,  _
                    Byval OvrAUMCharges1 As Decimal,  _
                    Byval OvrAUMCharges2 As Decimal,  _
                    Byval GSTFlagMngFee As Boolean,  _
                    Byval GSTFlagTrusteeFee As Boolean,  _
                    Byval GSTFlagCustodianFee As Boolean,  _
                    Byval GSTFlagAuditorFee As Boolean,  _
                    Byval GSTFlagOthCharges1 As Boolean,  _
                    Byval GSTFlagOthCharges2 As Boolean,  _
                    Byval GSTFlagOthCharges3 As Boolean,  _
                    Byval GSTFlagLicenseFee As Boolean,  _
                    Byval GSTFlagBrokerageFee As Boolean,  _
                    Byval GSTFlagPerfFee As Boolean,  _
                    Byval GSTFlagPerfFeeC As Boolean,  _
                    Byval GSTFlagAUMCharges1 As Boolean,  _
                    Byval GSTFlagAUMCharges2 As Boolean,  _
                    Byval DistriStatus As String,  _
                    Byval ExtFlag As Short,  _
                    Byval CalcFlag As Boolean,  _
                    Byval RefFundCode As String,  _
                    Byval qCurrencyCode As String,  _
                    Byval UnitRatio As Double,  _
                    Byval ExchgRate As Double,  _
                    Byval UPMethod As Short,  _
                    Byval LastCalculation As Date,  _
                    Byval Remarks As String,  _
                    Byval PublishPriceRoundOption As String,  _
                    Byval BCC As String,  _
                    Byval OvrHWM As Decimal,  _
                    Byval OvrHWMDate As Date,  _
                    Byval CrCnFXGainInClass As String,  _
                    Byval EqualCreditAmt As Decimal,  _
                    Byval EqualCreditUnit As Decimal,  _
                    Byval ContRedeemAmt As Decimal,  _
                    Byval ContRedeemUnit As Decimal,  _
                    Byval KeyInDate As Date,  _
                    Byval KeyInBy As String) As BoAAAUPricingTrnRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqValDate = MyBase.Columns("qValDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnLastValDate = MyBase.Columns("LastValDate")
            Me.columnFrequency = MyBase.Columns("Frequency")
            Me.columnBuyPrice = MyBase.Columns("BuyPrice")
            Me.columnSellPrice = MyBase.Columns("SellPrice")
            Me.columnValPrice = MyBase.Columns("ValPrice")
            Me.columnValPriceBF = MyBase.Columns("ValPriceBF")
            Me.columnValPriceB4Dist = MyBase.Columns("ValPriceB4Dist")
            Me.columnGrossPerfFeePrice = MyBase.Columns("GrossPerfFeePrice")
            Me.columnHWM = MyBase.Columns("HWM")
            Me.columnHWMDate = MyBase.Columns("HWMDate")
            Me.columnSecReturn = MyBase.Columns("SecReturn")
            Me.columnBenchReturn = MyBase.Columns("BenchReturn")
            Me.columnPriceChange = MyBase.Columns("PriceChange")
            Me.columnPriceChangeChk = MyBase.Columns("PriceChangeChk")
            Me.columnCshFXNGainBF = MyBase.Columns("CshFXNGainBF")
            Me.columnCshFXNGain = MyBase.Columns("CshFXNGain")
            Me.columnTranPnL = MyBase.Columns("TranPnL")
            Me.columnUnrealisedGains = MyBase.Columns("UnrealisedGains")
            Me.columnNAVBF = MyBase.Columns("NAVBF")
            Me.columnManJournal = MyBase.Columns("ManJournal")
            Me.columnCheckZero = MyBase.Columns("CheckZero")
            Me.columnFaceValueBF = MyBase.Columns("FaceValueBF")
            Me.columnFaceValue = MyBase.Columns("FaceValue")
            Me.columnFaceValueTran = MyBase.Columns("FaceValueTran")
            Me.columnSecCostBF = MyBase.Columns("SecCostBF")
            Me.columnSecCost = MyBase.Columns("SecCost")
            Me.columnSecCostTran = MyBase.Columns("SecCostTran")
            Me.columnCheckZeroAll = MyBase.Columns("CheckZeroAll")
            Me.columnCheckTB = MyBase.Columns("CheckTB")
            Me.columnCheckBS = MyBase.Columns("CheckBS")
            Me.columnCheckBFTB = MyBase.Columns("CheckBFTB")
            Me.columnCheckVal = MyBase.Columns("CheckVal")
            Me.columnTotalUnits = MyBase.Columns("TotalUnits")
            Me.columnTotalUnitsBF = MyBase.Columns("TotalUnitsBF")
            Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
            Me.columnUnitsReInvest = MyBase.Columns("UnitsReInvest")
            Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
            Me.columnUnitsBonus = MyBase.Columns("UnitsBonus")
            Me.columnDollarCreated = MyBase.Columns("DollarCreated")
            Me.columnDollarReinvest = MyBase.Columns("DollarReinvest")
            Me.columnDollarRedeem = MyBase.Columns("DollarRedeem")
            Me.columnDollarBonus = MyBase.Columns("DollarBonus")
            Me.columnGAV = MyBase.Columns("GAV")
            Me.columnGAVx = MyBase.Columns("GAVx")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnNAVx = MyBase.Columns("NAVx")
            Me.columnNAVAdj = MyBase.Columns("NAVAdj")
            Me.columnEquityLoc = MyBase.Columns("EquityLoc")
            Me.columnEquityFXN = MyBase.Columns("EquityFXN")
            Me.columnBondLoc = MyBase.Columns("BondLoc")
            Me.columnBondFXN = MyBase.Columns("BondFXN")
            Me.columnTrusts = MyBase.Columns("Trusts")
            Me.columnRepo = MyBase.Columns("Repo")
            Me.columnDevMV = MyBase.Columns("DevMV")
            Me.columnOthersMV = MyBase.Columns("OthersMV")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnCashFX = MyBase.Columns("CashFX")
            Me.columnTradeDebtor = MyBase.Columns("TradeDebtor")
            Me.columnTradeCreditor = MyBase.Columns("TradeCreditor")
            Me.columnMngtDebtor = MyBase.Columns("MngtDebtor")
            Me.columnMngtCreditor = MyBase.Columns("MngtCreditor")
            Me.columnDivAccrual = MyBase.Columns("DivAccrual")
            Me.columnDivTaxRec = MyBase.Columns("DivTaxRec")
            Me.columnOthDebtor = MyBase.Columns("OthDebtor")
            Me.columnOthCreditor = MyBase.Columns("OthCreditor")
            Me.columnProTax = MyBase.Columns("ProTax")
            Me.columnProDefTax = MyBase.Columns("ProDefTax")
            Me.columnProDistri = MyBase.Columns("ProDistri")
            Me.columnOthers = MyBase.Columns("Others")
            Me.columnSumCF = MyBase.Columns("SumCF")
            Me.columnMngFeeBF = MyBase.Columns("MngFeeBF")
            Me.columnMngRebateBF = MyBase.Columns("MngRebateBF")
            Me.columnTrusteeFeeBF = MyBase.Columns("TrusteeFeeBF")
            Me.columnAUMCharges1BF = MyBase.Columns("AUMCharges1BF")
            Me.columnAUMCharges2BF = MyBase.Columns("AUMCharges2BF")
            Me.columnAuditorFeeBF = MyBase.Columns("AuditorFeeBF")
            Me.columnCustodianFeeBF = MyBase.Columns("CustodianFeeBF")
            Me.columnBrokerageFeeBF = MyBase.Columns("BrokerageFeeBF")
            Me.columnOthCharges1BF = MyBase.Columns("OthCharges1BF")
            Me.columnOthCharges2BF = MyBase.Columns("OthCharges2BF")
            Me.columnOthCharges3BF = MyBase.Columns("OthCharges3BF")
            Me.columnLicensesFeesBF = MyBase.Columns("LicensesFeesBF")
            Me.columnPerfFeeBF = MyBase.Columns("PerfFeeBF")
            Me.columnGSTRevChargeBF = MyBase.Columns("GSTRevChargeBF")
            Me.columnMngFee = MyBase.Columns("MngFee")
            Me.columnMngRebate = MyBase.Columns("MngRebate")
            Me.columnOneDayMngRebate = MyBase.Columns("OneDayMngRebate")
            Me.columnDistribution = MyBase.Columns("Distribution")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnAuditorFee = MyBase.Columns("AuditorFee")
            Me.columnCustodianFee = MyBase.Columns("CustodianFee")
            Me.columnOneDayCustodianFee = MyBase.Columns("OneDayCustodianFee")
            Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
            Me.columnOneDayBrokerageFee = MyBase.Columns("OneDayBrokerageFee")
            Me.columnOthCharges1 = MyBase.Columns("OthCharges1")
            Me.columnOthCharges2 = MyBase.Columns("OthCharges2")
            Me.columnOthCharges3 = MyBase.Columns("OthCharges3")
            Me.columnLicensesFees = MyBase.Columns("LicensesFees")
            Me.columnPerfFee = MyBase.Columns("PerfFee")
            Me.columnPerfFeeC = MyBase.Columns("PerfFeeC")
            Me.columnAUMCharges1 = MyBase.Columns("AUMCharges1")
            Me.columnAUMCharges2 = MyBase.Columns("AUMCharges2")
            Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
            Me.columnGSTMngFee = MyBase.Columns("GSTMngFee")
            Me.columnGSTTrusteeFee = MyBase.Columns("GSTTrusteeFee")
            Me.columnGSTAuditorFee = MyBase.Columns("GSTAuditorFee")
            Me.columnGSTCustodianFee = MyBase.Columns("GSTCustodianFee")
            Me.columnGSTBrokerageFee = MyBase.Columns("GSTBrokerageFee")
            Me.columnGSTOthCharges1 = MyBase.Columns("GSTOthCharges1")
            Me.columnGSTOthCharges2 = MyBase.Columns("GSTOthCharges2")
            Me.columnGSTOthCharges3 = MyBase.Columns("GSTOthCharges3")
            Me.columnGSTLicensesFees = MyBase.Columns("GSTLicensesFees")
            Me.columnGSTPerfFee = MyBase.Columns("GSTPerfFee")
            Me.columnGSTPerfFeeC = MyBase.Columns("GSTPerfFeeC")
            Me.columnGSTAUMCharges1 = MyBase.Columns("GSTAUMCharges1")
            Me.columnGSTAUMCharges2 = MyBase.Columns("GSTAUMCharges2")
            Me.columnTaxAllowExp = MyBase.Columns("TaxAllowExp")
            Me.columnTaxGrossIncomeChrg = MyBase.Columns("TaxGrossIncomeChrg")
            Me.columnTaxAggregrateGrossInc = MyBase.Columns("TaxAggregrateGrossInc")
            Me.columnTaxInc = MyBase.Columns("TaxInc")
            Me.columnTaxIncToday = MyBase.Columns("TaxIncToday")
            Me.columnTaxDefToday = MyBase.Columns("TaxDefToday")
            Me.columnFXDivDebtors = MyBase.Columns("FXDivDebtors")
            Me.columnFXDebtors = MyBase.Columns("FXDebtors")
            Me.columnFXCreditors = MyBase.Columns("FXCreditors")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnMngFeeRate = MyBase.Columns("MngFeeRate")
            Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
            Me.columnAuditorFeeAmt = MyBase.Columns("AuditorFeeAmt")
            Me.columnCustodianFeeRate = MyBase.Columns("CustodianFeeRate")
            Me.columnCustodianFeeAmt = MyBase.Columns("CustodianFeeAmt")
            Me.columnBrokerageFeeRate = MyBase.Columns("BrokerageFeeRate")
            Me.columnOthCharges1Rate = MyBase.Columns("OthCharges1Rate")
            Me.columnOthCharges2Rate = MyBase.Columns("OthCharges2Rate")
            Me.columnOthCharges3Rate = MyBase.Columns("OthCharges3Rate")
            Me.columnLicenseFeeRate = MyBase.Columns("LicenseFeeRate")
            Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
            Me.columnHurdleRate = MyBase.Columns("HurdleRate")
            Me.columnAUMCharges1Rate = MyBase.Columns("AUMCharges1Rate")
            Me.columnAUMCharges2Rate = MyBase.Columns("AUMCharges2Rate")
            Me.columnGSTFeeRate = MyBase.Columns("GSTFeeRate")
            Me.columnOtherFeeAmt = MyBase.Columns("OtherFeeAmt")
            Me.columnMinTrusteeFeeAmt = MyBase.Columns("MinTrusteeFeeAmt")
            Me.columnBenchmarkIndex = MyBase.Columns("BenchmarkIndex")
            Me.columnBuySellDiff = MyBase.Columns("BuySellDiff")
            Me.columnFeeCalcMethod = MyBase.Columns("FeeCalcMethod")
            Me.columnTaxCalcMethod = MyBase.Columns("TaxCalcMethod")
            Me.columnRebateMethod = MyBase.Columns("RebateMethod")
            Me.columnUnitCreationMethod = MyBase.Columns("UnitCreationMethod")
            Me.columnPerfFeeCalcMethod = MyBase.Columns("PerfFeeCalcMethod")
            Me.columnUnitCreationSettLag = MyBase.Columns("UnitCreationSettLag")
            Me.columnUnitCancellationSettLag = MyBase.Columns("UnitCancellationSettLag")
            Me.columnCloseFlag = MyBase.Columns("CloseFlag")
            Me.columnPubPriceRnding = MyBase.Columns("PubPriceRnding")
            Me.columnOvrMngFee = MyBase.Columns("OvrMngFee")
            Me.columnOvrMngRebate = MyBase.Columns("OvrMngRebate")
            Me.columnOvrTrusteeFee = MyBase.Columns("OvrTrusteeFee")
            Me.columnOvrCustodianFee = MyBase.Columns("OvrCustodianFee")
            Me.columnOvrTaxIncToday = MyBase.Columns("OvrTaxIncToday")
            Me.columnOvrTaxDefToday = MyBase.Columns("OvrTaxDefToday")
            Me.columnOvrDistribution = MyBase.Columns("OvrDistribution")
            Me.columnOvrAuditorFee = MyBase.Columns("OvrAuditorFee")
            Me.columnOvrOthCharges1 = MyBase.Columns("OvrOthCharges1")
            Me.columnOvrOthCharges2 = MyBase.Columns("OvrOthCharges2")
            Me.columnOvrOthCharges3 = MyBase.Columns("OvrOthCharges3")
            Me.columnOvrLicenseFee = MyBase.Columns("OvrLicenseFee")
            Me.columnOvrGSTRevCharge = MyBase.Columns("OvrGSTRevCharge")
            Me.columnOvrBrokerageFee = MyBase.Columns("OvrBrokerageFee")
            Me.columnOvrPerfFee = MyBase.Columns("OvrPerfFee")
            Me.columnOvrPerfFeeC = MyBase.Columns("OvrPerfFeeC")
            Me.columnOvrBuyPrice = MyBase.Columns("OvrBuyPrice")
            Me.columnOvrMCR = MyBase.Columns("OvrMCR")
            Me.columnOvrAUMCharges1 = MyBase.Columns("OvrAUMCharges1")
            Me.columnOvrAUMCharges2 = MyBase.Columns("OvrAUMCharges2")
            Me.columnGSTFlagMngFee = MyBase.Columns("GSTFlagMngFee")
            Me.columnGSTFlagTrusteeFee = MyBase.Columns("GSTFlagTrusteeFee")
            Me.columnGSTFlagCustodianFee = MyBase.Columns("GSTFlagCustodianFee")
            Me.columnGSTFlagAuditorFee = MyBase.Columns("GSTFlagAuditorFee")
            Me.columnGSTFlagOthCharges1 = MyBase.Columns("GSTFlagOthCharges1")
            Me.columnGSTFlagOthCharges2 = MyBase.Columns("GSTFlagOthCharges2")
            Me.columnGSTFlagOthCharges3 = MyBase.Columns("GSTFlagOthCharges3")
            Me.columnGSTFlagLicenseFee = MyBase.Columns("GSTFlagLicenseFee")
            Me.columnGSTFlagBrokerageFee = MyBase.Columns("GSTFlagBrokerageFee")
            Me.columnGSTFlagPerfFee = MyBase.Columns("GSTFlagPerfFee")
            Me.columnGSTFlagPerfFeeC = MyBase.Columns("GSTFlagPerfFeeC")
            Me.columnGSTFlagAUMCharges1 = MyBase.Columns("GSTFlagAUMCharges1")
            Me.columnGSTFlagAUMCharges2 = MyBase.Columns("GSTFlagAUMCharges2")
            Me.columnDistriStatus = MyBase.Columns("DistriStatus")
            Me.columnExtFlag = MyBase.Columns("ExtFlag")
            Me.columnCalcFlag = MyBase.Columns("CalcFlag")
            Me.columnRefFundCode = MyBase.Columns("RefFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnUnitRatio = MyBase.Columns("UnitRatio")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnUPMethod = MyBase.Columns("UPMethod")
            Me.columnLastCalculation = MyBase.Columns("LastCalculation")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnPublishPriceRoundOption = MyBase.Columns("PublishPriceRoundOption")
            Me.columnBCC = MyBase.Columns("BCC")
            Me.columnOvrHWM = MyBase.Columns("OvrHWM")
            Me.columnOvrHWMDate = MyBase.Columns("OvrHWMDate")
            Me.columnCrCnFXGainInClass = MyBase.Columns("CrCnFXGainInClass")
            Me.columnEqualCreditAmt = MyBase.Columns("EqualCreditAmt")
            Me.columnEqualCreditUnit = MyBase.Columns("EqualCreditUnit")
            Me.columnContRedeemAmt = MyBase.Columns("ContRedeemAmt")
            Me.columnContRedeemUnit = MyBase.Columns("ContRedeemUnit")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
    End Class
    
End Class
End Namespace
