Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnLastValDate = New Global.System.Data.DataColumn("LastValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValDate)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnBuyPrice = New Global.System.Data.DataColumn("BuyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnSellPrice = New Global.System.Data.DataColumn("SellPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellPrice)
            Me.columnValPrice = New Global.System.Data.DataColumn("ValPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValPrice)
            Me.columnValPriceBF = New Global.System.Data.DataColumn("ValPriceBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValPriceBF)
            Me.columnValPriceB4Dist = New Global.System.Data.DataColumn("ValPriceB4Dist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValPriceB4Dist)
            Me.columnGrossPerfFeePrice = New Global.System.Data.DataColumn("GrossPerfFeePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossPerfFeePrice)
            Me.columnHWM = New Global.System.Data.DataColumn("HWM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHWM)
            Me.columnHWMDate = New Global.System.Data.DataColumn("HWMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHWMDate)
            Me.columnSecReturn = New Global.System.Data.DataColumn("SecReturn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecReturn)
            Me.columnBenchReturn = New Global.System.Data.DataColumn("BenchReturn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenchReturn)
            Me.columnPriceChange = New Global.System.Data.DataColumn("PriceChange", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChange)
            Me.columnPriceChangeChk = New Global.System.Data.DataColumn("PriceChangeChk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChangeChk)
            Me.columnCshFXNGainBF = New Global.System.Data.DataColumn("CshFXNGainBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshFXNGainBF)
            Me.columnCshFXNGain = New Global.System.Data.DataColumn("CshFXNGain", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshFXNGain)
            Me.columnTranPnL = New Global.System.Data.DataColumn("TranPnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPnL)
            Me.columnUnrealisedGains = New Global.System.Data.DataColumn("UnrealisedGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGains)
            Me.columnNAVBF = New Global.System.Data.DataColumn("NAVBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBF)
            Me.columnManJournal = New Global.System.Data.DataColumn("ManJournal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManJournal)
            Me.columnCheckZero = New Global.System.Data.DataColumn("CheckZero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckZero)
            Me.columnFaceValueBF = New Global.System.Data.DataColumn("FaceValueBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValueBF)
            Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnFaceValueTran = New Global.System.Data.DataColumn("FaceValueTran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValueTran)
            Me.columnSecCostBF = New Global.System.Data.DataColumn("SecCostBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCostBF)
            Me.columnSecCost = New Global.System.Data.DataColumn("SecCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCost)
            Me.columnSecCostTran = New Global.System.Data.DataColumn("SecCostTran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCostTran)
            Me.columnCheckZeroAll = New Global.System.Data.DataColumn("CheckZeroAll", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckZeroAll)
            Me.columnCheckTB = New Global.System.Data.DataColumn("CheckTB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckTB)
            Me.columnCheckBS = New Global.System.Data.DataColumn("CheckBS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBS)
            Me.columnCheckBFTB = New Global.System.Data.DataColumn("CheckBFTB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBFTB)
            Me.columnCheckVal = New Global.System.Data.DataColumn("CheckVal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckVal)
            Me.columnTotalUnits = New Global.System.Data.DataColumn("TotalUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnits)
            Me.columnTotalUnitsBF = New Global.System.Data.DataColumn("TotalUnitsBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnitsBF)
            Me.columnUnitsCreated = New Global.System.Data.DataColumn("UnitsCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCreated)
            Me.columnUnitsReInvest = New Global.System.Data.DataColumn("UnitsReInvest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsReInvest)
            Me.columnUnitsRedeem = New Global.System.Data.DataColumn("UnitsRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsRedeem)
            Me.columnUnitsBonus = New Global.System.Data.DataColumn("UnitsBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonus)
            Me.columnDollarCreated = New Global.System.Data.DataColumn("DollarCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarCreated)
            Me.columnDollarReinvest = New Global.System.Data.DataColumn("DollarReinvest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarReinvest)
            Me.columnDollarRedeem = New Global.System.Data.DataColumn("DollarRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarRedeem)
            Me.columnDollarBonus = New Global.System.Data.DataColumn("DollarBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarBonus)
            Me.columnGAV = New Global.System.Data.DataColumn("GAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAV)
            Me.columnGAVx = New Global.System.Data.DataColumn("GAVx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAVx)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnNAVx = New Global.System.Data.DataColumn("NAVx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVx)
            Me.columnNAVAdj = New Global.System.Data.DataColumn("NAVAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVAdj)
            Me.columnEquityLoc = New Global.System.Data.DataColumn("EquityLoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityLoc)
            Me.columnEquityFXN = New Global.System.Data.DataColumn("EquityFXN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityFXN)
            Me.columnBondLoc = New Global.System.Data.DataColumn("BondLoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondLoc)
            Me.columnBondFXN = New Global.System.Data.DataColumn("BondFXN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondFXN)
            Me.columnTrusts = New Global.System.Data.DataColumn("Trusts", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusts)
            Me.columnRepo = New Global.System.Data.DataColumn("Repo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepo)
            Me.columnDevMV = New Global.System.Data.DataColumn("DevMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevMV)
            Me.columnOthersMV = New Global.System.Data.DataColumn("OthersMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthersMV)
            Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnCashFX = New Global.System.Data.DataColumn("CashFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFX)
            Me.columnTradeDebtor = New Global.System.Data.DataColumn("TradeDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDebtor)
            Me.columnTradeCreditor = New Global.System.Data.DataColumn("TradeCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeCreditor)
            Me.columnMngtDebtor = New Global.System.Data.DataColumn("MngtDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtDebtor)
            Me.columnMngtCreditor = New Global.System.Data.DataColumn("MngtCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtCreditor)
            Me.columnDivAccrual = New Global.System.Data.DataColumn("DivAccrual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivAccrual)
            Me.columnDivTaxRec = New Global.System.Data.DataColumn("DivTaxRec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivTaxRec)
            Me.columnOthDebtor = New Global.System.Data.DataColumn("OthDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthDebtor)
            Me.columnOthCreditor = New Global.System.Data.DataColumn("OthCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCreditor)
            Me.columnProTax = New Global.System.Data.DataColumn("ProTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProTax)
            Me.columnProDefTax = New Global.System.Data.DataColumn("ProDefTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProDefTax)
            Me.columnProDistri = New Global.System.Data.DataColumn("ProDistri", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProDistri)
            Me.columnOthers = New Global.System.Data.DataColumn("Others", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthers)
            Me.columnSumCF = New Global.System.Data.DataColumn("SumCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCF)
            Me.columnMngFeeBF = New Global.System.Data.DataColumn("MngFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeBF)
            Me.columnMngRebateBF = New Global.System.Data.DataColumn("MngRebateBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebateBF)
            Me.columnTrusteeFeeBF = New Global.System.Data.DataColumn("TrusteeFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeBF)
            Me.columnAUMCharges1BF = New Global.System.Data.DataColumn("AUMCharges1BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges1BF)
            Me.columnAUMCharges2BF = New Global.System.Data.DataColumn("AUMCharges2BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges2BF)
            Me.columnAuditorFeeBF = New Global.System.Data.DataColumn("AuditorFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFeeBF)
            Me.columnCustodianFeeBF = New Global.System.Data.DataColumn("CustodianFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeBF)
            Me.columnBrokerageFeeBF = New Global.System.Data.DataColumn("BrokerageFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFeeBF)
            Me.columnOthCharges1BF = New Global.System.Data.DataColumn("OthCharges1BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1BF)
            Me.columnOthCharges2BF = New Global.System.Data.DataColumn("OthCharges2BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2BF)
            Me.columnOthCharges3BF = New Global.System.Data.DataColumn("OthCharges3BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges3BF)
            Me.columnLicensesFeesBF = New Global.System.Data.DataColumn("LicensesFeesBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensesFeesBF)
            Me.columnPerfFeeBF = New Global.System.Data.DataColumn("PerfFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeBF)
            Me.columnGSTRevChargeBF = New Global.System.Data.DataColumn("GSTRevChargeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevChargeBF)
            Me.columnMngFee = New Global.System.Data.DataColumn("MngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            Me.columnMngRebate = New Global.System.Data.DataColumn("MngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebate)
            Me.columnOneDayMngRebate = New Global.System.Data.DataColumn("OneDayMngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayMngRebate)
            Me.columnDistribution = New Global.System.Data.DataColumn("Distribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistribution)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnAuditorFee = New Global.System.Data.DataColumn("AuditorFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFee)
            Me.columnCustodianFee = New Global.System.Data.DataColumn("CustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFee)
            Me.columnOneDayCustodianFee = New Global.System.Data.DataColumn("OneDayCustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayCustodianFee)
            Me.columnBrokerageFee = New Global.System.Data.DataColumn("BrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFee)
            Me.columnOneDayBrokerageFee = New Global.System.Data.DataColumn("OneDayBrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayBrokerageFee)
            Me.columnOthCharges1 = New Global.System.Data.DataColumn("OthCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1)
            Me.columnOthCharges2 = New Global.System.Data.DataColumn("OthCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2)
            Me.columnOthCharges3 = New Global.System.Data.DataColumn("OthCharges3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges3)
            Me.columnLicensesFees = New Global.System.Data.DataColumn("LicensesFees", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensesFees)
            Me.columnPerfFee = New Global.System.Data.DataColumn("PerfFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFee)
            Me.columnPerfFeeC = New Global.System.Data.DataColumn("PerfFeeC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeC)
            Me.columnAUMCharges1 = New Global.System.Data.DataColumn("AUMCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges1)
            Me.columnAUMCharges2 = New Global.System.Data.DataColumn("AUMCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges2)
            Me.columnGSTRevCharge = New Global.System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevCharge)
            Me.columnGSTMngFee = New Global.System.Data.DataColumn("GSTMngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTMngFee)
            Me.columnGSTTrusteeFee = New Global.System.Data.DataColumn("GSTTrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTTrusteeFee)
            Me.columnGSTAuditorFee = New Global.System.Data.DataColumn("GSTAuditorFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAuditorFee)
            Me.columnGSTCustodianFee = New Global.System.Data.DataColumn("GSTCustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTCustodianFee)
            Me.columnGSTBrokerageFee = New Global.System.Data.DataColumn("GSTBrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTBrokerageFee)
            Me.columnGSTOthCharges1 = New Global.System.Data.DataColumn("GSTOthCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges1)
            Me.columnGSTOthCharges2 = New Global.System.Data.DataColumn("GSTOthCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges2)
            Me.columnGSTOthCharges3 = New Global.System.Data.DataColumn("GSTOthCharges3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges3)
            Me.columnGSTLicensesFees = New Global.System.Data.DataColumn("GSTLicensesFees", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTLicensesFees)
            Me.columnGSTPerfFee = New Global.System.Data.DataColumn("GSTPerfFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPerfFee)
            Me.columnGSTPerfFeeC = New Global.System.Data.DataColumn("GSTPerfFeeC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPerfFeeC)
            Me.columnGSTAUMCharges1 = New Global.System.Data.DataColumn("GSTAUMCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAUMCharges1)
            Me.columnGSTAUMCharges2 = New Global.System.Data.DataColumn("GSTAUMCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAUMCharges2)
            Me.columnTaxAllowExp = New Global.System.Data.DataColumn("TaxAllowExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAllowExp)
            Me.columnTaxGrossIncomeChrg = New Global.System.Data.DataColumn("TaxGrossIncomeChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxGrossIncomeChrg)
            Me.columnTaxAggregrateGrossInc = New Global.System.Data.DataColumn("TaxAggregrateGrossInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAggregrateGrossInc)
            Me.columnTaxInc = New Global.System.Data.DataColumn("TaxInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxInc)
            Me.columnTaxIncToday = New Global.System.Data.DataColumn("TaxIncToday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxIncToday)
            Me.columnTaxDefToday = New Global.System.Data.DataColumn("TaxDefToday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDefToday)
            Me.columnFXDivDebtors = New Global.System.Data.DataColumn("FXDivDebtors", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXDivDebtors)
            Me.columnFXDebtors = New Global.System.Data.DataColumn("FXDebtors", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXDebtors)
            Me.columnFXCreditors = New Global.System.Data.DataColumn("FXCreditors", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXCreditors)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnMngFeeRate = New Global.System.Data.DataColumn("MngFeeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnTrusteeFeeRate = New Global.System.Data.DataColumn("TrusteeFeeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeRate)
            Me.columnAuditorFeeAmt = New Global.System.Data.DataColumn("AuditorFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFeeAmt)
            Me.columnCustodianFeeRate = New Global.System.Data.DataColumn("CustodianFeeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeRate)
            Me.columnCustodianFeeAmt = New Global.System.Data.DataColumn("CustodianFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeAmt)
            Me.columnBrokerageFeeRate = New Global.System.Data.DataColumn("BrokerageFeeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFeeRate)
            Me.columnOthCharges1Rate = New Global.System.Data.DataColumn("OthCharges1Rate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1Rate)
            Me.columnOthCharges2Rate = New Global.System.Data.DataColumn("OthCharges2Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2Rate)
            Me.columnOthCharges3Rate = New Global.System.Data.DataColumn("OthCharges3Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges3Rate)
            Me.columnLicenseFeeRate = New Global.System.Data.DataColumn("LicenseFeeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseFeeRate)
            Me.columnPerfFeeRate = New Global.System.Data.DataColumn("PerfFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnHurdleRate = New Global.System.Data.DataColumn("HurdleRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHurdleRate)
            Me.columnAUMCharges1Rate = New Global.System.Data.DataColumn("AUMCharges1Rate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges1Rate)
            Me.columnAUMCharges2Rate = New Global.System.Data.DataColumn("AUMCharges2Rate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges2Rate)
            Me.columnGSTFeeRate = New Global.System.Data.DataColumn("GSTFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFeeRate)
            Me.columnOtherFeeAmt = New Global.System.Data.DataColumn("OtherFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFeeAmt)
            Me.columnMinTrusteeFeeAmt = New Global.System.Data.DataColumn("MinTrusteeFeeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinTrusteeFeeAmt)
            Me.columnBenchmarkIndex = New Global.System.Data.DataColumn("BenchmarkIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenchmarkIndex)
            Me.columnBuySellDiff = New Global.System.Data.DataColumn("BuySellDiff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuySellDiff)
            Me.columnFeeCalcMethod = New Global.System.Data.DataColumn("FeeCalcMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeeCalcMethod)
            Me.columnTaxCalcMethod = New Global.System.Data.DataColumn("TaxCalcMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCalcMethod)
            Me.columnRebateMethod = New Global.System.Data.DataColumn("RebateMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateMethod)
            Me.columnUnitCreationMethod = New Global.System.Data.DataColumn("UnitCreationMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCreationMethod)
            Me.columnPerfFeeCalcMethod = New Global.System.Data.DataColumn("PerfFeeCalcMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeCalcMethod)
            Me.columnUnitCreationSettLag = New Global.System.Data.DataColumn("UnitCreationSettLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCreationSettLag)
            Me.columnUnitCancellationSettLag = New Global.System.Data.DataColumn("UnitCancellationSettLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCancellationSettLag)
            Me.columnCloseFlag = New Global.System.Data.DataColumn("CloseFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseFlag)
            Me.columnPubPriceRnding = New Global.System.Data.DataColumn("PubPriceRnding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPubPriceRnding)
            Me.columnOvrMngFee = New Global.System.Data.DataColumn("OvrMngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrMngFee)
            Me.columnOvrMngRebate = New Global.System.Data.DataColumn("OvrMngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrMngRebate)
            Me.columnOvrTrusteeFee = New Global.System.Data.DataColumn("OvrTrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTrusteeFee)
            Me.columnOvrCustodianFee = New Global.System.Data.DataColumn("OvrCustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrCustodianFee)
            Me.columnOvrTaxIncToday = New Global.System.Data.DataColumn("OvrTaxIncToday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTaxIncToday)
            Me.columnOvrTaxDefToday = New Global.System.Data.DataColumn("OvrTaxDefToday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTaxDefToday)
            Me.columnOvrDistribution = New Global.System.Data.DataColumn("OvrDistribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrDistribution)
            Me.columnOvrAuditorFee = New Global.System.Data.DataColumn("OvrAuditorFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrAuditorFee)
            Me.columnOvrOthCharges1 = New Global.System.Data.DataColumn("OvrOthCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges1)
            Me.columnOvrOthCharges2 = New Global.System.Data.DataColumn("OvrOthCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges2)
            Me.columnOvrOthCharges3 = New Global.System.Data.DataColumn("OvrOthCharges3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges3)
            Me.columnOvrLicenseFee = New Global.System.Data.DataColumn("OvrLicenseFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrLicenseFee)
            Me.columnOvrGSTRevCharge = New Global.System.Data.DataColumn("OvrGSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrGSTRevCharge)
            Me.columnOvrBrokerageFee = New Global.System.Data.DataColumn("OvrBrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrBrokerageFee)
            Me.columnOvrPerfFee = New Global.System.Data.DataColumn("OvrPerfFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrPerfFee)
            Me.columnOvrPerfFeeC = New Global.System.Data.DataColumn("OvrPerfFeeC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrPerfFeeC)
            Me.columnOvrBuyPrice = New Global.System.Data.DataColumn("OvrBuyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrBuyPrice)
            Me.columnOvrMCR = New Global.System.Data.DataColumn("OvrMCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrMCR)
            Me.columnOvrAUMCharges1 = New Global.System.Data.DataColumn("OvrAUMCharges1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrAUMCharges1)
            Me.columnOvrAUMCharges2 = New Global.System.Data.DataColumn("OvrAUMCharges2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrAUMCharges2)
            Me.columnGSTFlagMngFee = New Global.System.Data.DataColumn("GSTFlagMngFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagMngFee)
            Me.columnGSTFlagTrusteeFee = New Global.System.Data.DataColumn("GSTFlagTrusteeFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagTrusteeFee)
            Me.columnGSTFlagCustodianFee = New Global.System.Data.DataColumn("GSTFlagCustodianFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagCustodianFee)
            Me.columnGSTFlagAuditorFee = New Global.System.Data.DataColumn("GSTFlagAuditorFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagAuditorFee)
            Me.columnGSTFlagOthCharges1 = New Global.System.Data.DataColumn("GSTFlagOthCharges1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagOthCharges1)
            Me.columnGSTFlagOthCharges2 = New Global.System.Data.DataColumn("GSTFlagOthCharges2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagOthCharges2)
            Me.columnGSTFlagOthCharges3 = New Global.System.Data.DataColumn("GSTFlagOthCharges3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagOthCharges3)
            Me.columnGSTFlagLicenseFee = New Global.System.Data.DataColumn("GSTFlagLicenseFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagLicenseFee)
            Me.columnGSTFlagBrokerageFee = New Global.System.Data.DataColumn("GSTFlagBrokerageFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagBrokerageFee)
            Me.columnGSTFlagPerfFee = New Global.System.Data.DataColumn("GSTFlagPerfFee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagPerfFee)
            Me.columnGSTFlagPerfFeeC = New Global.System.Data.DataColumn("GSTFlagPerfFeeC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagPerfFeeC)
            Me.columnGSTFlagAUMCharges1 = New Global.System.Data.DataColumn("GSTFlagAUMCharges1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagAUMCharges1)
            Me.columnGSTFlagAUMCharges2 = New Global.System.Data.DataColumn("GSTFlagAUMCharges2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagAUMCharges2)
            Me.columnDistriStatus = New Global.System.Data.DataColumn("DistriStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistriStatus)
            Me.columnExtFlag = New Global.System.Data.DataColumn("ExtFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtFlag)
            Me.columnCalcFlag = New Global.System.Data.DataColumn("CalcFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcFlag)
            Me.columnRefFundCode = New Global.System.Data.DataColumn("RefFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefFundCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnUnitRatio = New Global.System.Data.DataColumn("UnitRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRatio)
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnUPMethod = New Global.System.Data.DataColumn("UPMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMethod)
            Me.columnLastCalculation = New Global.System.Data.DataColumn("LastCalculation", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastCalculation)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnPublishPriceRoundOption = New Global.System.Data.DataColumn("PublishPriceRoundOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPublishPriceRoundOption)
            Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            Me.columnOvrHWM = New Global.System.Data.DataColumn("OvrHWM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrHWM)
            Me.columnOvrHWMDate = New Global.System.Data.DataColumn("OvrHWMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrHWMDate)
            Me.columnCrCnFXGainInClass = New Global.System.Data.DataColumn("CrCnFXGainInClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrCnFXGainInClass)
            Me.columnEqualCreditAmt = New Global.System.Data.DataColumn("EqualCreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditAmt)
            Me.columnEqualCreditUnit = New Global.System.Data.DataColumn("EqualCreditUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditUnit)
            Me.columnContRedeemAmt = New Global.System.Data.DataColumn("ContRedeemAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemAmt)
            Me.columnContRedeemUnit = New Global.System.Data.DataColumn("ContRedeemUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemUnit)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqValDate, Me.columnqFundCode}, true))
            Me.columnqValDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 18
            Me.columnLastValDate.AllowDBNull = false
            Me.columnFrequency.AllowDBNull = false
            Me.columnBuyPrice.AllowDBNull = false
            Me.columnSellPrice.AllowDBNull = false
            Me.columnValPrice.AllowDBNull = false
            Me.columnValPriceBF.AllowDBNull = false
            Me.columnValPriceB4Dist.AllowDBNull = false
            Me.columnGrossPerfFeePrice.AllowDBNull = false
            Me.columnHWM.AllowDBNull = false
            Me.columnHWMDate.AllowDBNull = false
            Me.columnSecReturn.AllowDBNull = false
            Me.columnBenchReturn.AllowDBNull = false
            Me.columnPriceChange.AllowDBNull = false
            Me.columnPriceChangeChk.AllowDBNull = false
            Me.columnCshFXNGainBF.AllowDBNull = false
            Me.columnCshFXNGain.AllowDBNull = false
            Me.columnTranPnL.AllowDBNull = false
            Me.columnUnrealisedGains.AllowDBNull = false
            Me.columnNAVBF.AllowDBNull = false
            Me.columnManJournal.AllowDBNull = false
            Me.columnCheckZero.AllowDBNull = false
            Me.columnFaceValueBF.AllowDBNull = false
            Me.columnFaceValue.AllowDBNull = false
            Me.columnFaceValueTran.AllowDBNull = false
            Me.columnSecCostBF.AllowDBNull = false
            Me.columnSecCost.AllowDBNull = false
            Me.columnSecCostTran.AllowDBNull = false
            Me.columnCheckZeroAll.AllowDBNull = false
            Me.columnCheckTB.AllowDBNull = false
            Me.columnCheckBS.AllowDBNull = false
            Me.columnCheckBFTB.AllowDBNull = false
            Me.columnCheckVal.AllowDBNull = false
            Me.columnTotalUnits.AllowDBNull = false
            Me.columnTotalUnitsBF.AllowDBNull = false
            Me.columnUnitsCreated.AllowDBNull = false
            Me.columnUnitsReInvest.AllowDBNull = false
            Me.columnUnitsRedeem.AllowDBNull = false
            Me.columnUnitsBonus.AllowDBNull = false
            Me.columnDollarCreated.AllowDBNull = false
            Me.columnDollarReinvest.AllowDBNull = false
            Me.columnDollarRedeem.AllowDBNull = false
            Me.columnDollarBonus.AllowDBNull = false
            Me.columnGAV.AllowDBNull = false
            Me.columnGAVx.AllowDBNull = false
            Me.columnNAV.AllowDBNull = false
            Me.columnNAVx.AllowDBNull = false
            Me.columnNAVAdj.AllowDBNull = false
            Me.columnEquityLoc.AllowDBNull = false
            Me.columnEquityFXN.AllowDBNull = false
            Me.columnBondLoc.AllowDBNull = false
            Me.columnBondFXN.AllowDBNull = false
            Me.columnTrusts.AllowDBNull = false
            Me.columnRepo.AllowDBNull = false
            Me.columnDevMV.AllowDBNull = false
            Me.columnOthersMV.AllowDBNull = false
            Me.columnCash.AllowDBNull = false
            Me.columnCashFX.AllowDBNull = false
            Me.columnTradeDebtor.AllowDBNull = false
            Me.columnTradeCreditor.AllowDBNull = false
            Me.columnMngtDebtor.AllowDBNull = false
            Me.columnMngtCreditor.AllowDBNull = false
            Me.columnDivAccrual.AllowDBNull = false
            Me.columnDivTaxRec.AllowDBNull = false
            Me.columnOthDebtor.AllowDBNull = false
            Me.columnOthCreditor.AllowDBNull = false
            Me.columnProTax.AllowDBNull = false
            Me.columnProDefTax.AllowDBNull = false
            Me.columnProDistri.AllowDBNull = false
            Me.columnOthers.AllowDBNull = false
            Me.columnSumCF.AllowDBNull = false
            Me.columnMngFeeBF.AllowDBNull = false
            Me.columnMngRebateBF.AllowDBNull = false
            Me.columnTrusteeFeeBF.AllowDBNull = false
            Me.columnAUMCharges1BF.AllowDBNull = false
            Me.columnAUMCharges2BF.AllowDBNull = false
            Me.columnAuditorFeeBF.AllowDBNull = false
            Me.columnCustodianFeeBF.AllowDBNull = false
            Me.columnBrokerageFeeBF.AllowDBNull = false
            Me.columnOthCharges1BF.AllowDBNull = false
            Me.columnOthCharges2BF.AllowDBNull = false
            Me.columnOthCharges3BF.AllowDBNull = false
            Me.columnLicensesFeesBF.AllowDBNull = false
            Me.columnPerfFeeBF.AllowDBNull = false
            Me.columnGSTRevChargeBF.AllowDBNull = false
            Me.columnMngFee.AllowDBNull = false
            Me.columnMngRebate.AllowDBNull = false
            Me.columnOneDayMngRebate.AllowDBNull = false
            Me.columnDistribution.AllowDBNull = false
            Me.columnTrusteeFee.AllowDBNull = false
            Me.columnAuditorFee.AllowDBNull = false
            Me.columnCustodianFee.AllowDBNull = false
            Me.columnOneDayCustodianFee.AllowDBNull = false
            Me.columnBrokerageFee.AllowDBNull = false
            Me.columnOneDayBrokerageFee.AllowDBNull = false
            Me.columnOthCharges1.AllowDBNull = false
            Me.columnOthCharges2.AllowDBNull = false
            Me.columnOthCharges3.AllowDBNull = false
            Me.columnLicensesFees.AllowDBNull = false
            Me.columnPerfFee.AllowDBNull = false
            Me.columnPerfFeeC.AllowDBNull = false
            Me.columnAUMCharges1.AllowDBNull = false
            Me.columnAUMCharges2.AllowDBNull = false
            Me.columnGSTRevCharge.AllowDBNull = false
            Me.columnGSTMngFee.AllowDBNull = false
            Me.columnGSTTrusteeFee.AllowDBNull = false
            Me.columnGSTAuditorFee.AllowDBNull = false
            Me.columnGSTCustodianFee.AllowDBNull = false
            Me.columnGSTBrokerageFee.AllowDBNull = false
            Me.columnGSTOthCharges1.AllowDBNull = false
            Me.columnGSTOthCharges2.AllowDBNull = false
            Me.columnGSTOthCharges3.AllowDBNull = false
            Me.columnGSTLicensesFees.AllowDBNull = false
            Me.columnGSTPerfFee.AllowDBNull = false
            Me.columnGSTPerfFeeC.AllowDBNull = false
            Me.columnGSTAUMCharges1.AllowDBNull = false
            Me.columnGSTAUMCharges2.AllowDBNull = false
            Me.columnTaxAllowExp.AllowDBNull = false
            Me.columnTaxGrossIncomeChrg.AllowDBNull = false
            Me.columnTaxAggregrateGrossInc.AllowDBNull = false
            Me.columnTaxInc.AllowDBNull = false
            Me.columnTaxIncToday.AllowDBNull = false
            Me.columnTaxDefToday.AllowDBNull = false
            Me.columnFXDivDebtors.AllowDBNull = false
            Me.columnFXDebtors.AllowDBNull = false
            Me.columnFXCreditors.AllowDBNull = false
            Me.columnTaxRate.AllowDBNull = false
            Me.columnMngFeeRate.AllowDBNull = false
            Me.columnMngFeeRate.MaxLength = 300
            Me.columnTrusteeFeeRate.AllowDBNull = false
            Me.columnTrusteeFeeRate.MaxLength = 300
            Me.columnAuditorFeeAmt.AllowDBNull = false
            Me.columnCustodianFeeRate.AllowDBNull = false
            Me.columnCustodianFeeRate.MaxLength = 300
            Me.columnCustodianFeeAmt.AllowDBNull = false
            Me.columnBrokerageFeeRate.AllowDBNull = false
            Me.columnBrokerageFeeRate.MaxLength = 300
            Me.columnOthCharges1Rate.AllowDBNull = false
            Me.columnOthCharges1Rate.MaxLength = 300
            Me.columnOthCharges2Rate.AllowDBNull = false
            Me.columnOthCharges3Rate.AllowDBNull = false
            Me.columnLicenseFeeRate.AllowDBNull = false
            Me.columnLicenseFeeRate.MaxLength = 300
            Me.columnPerfFeeRate.AllowDBNull = false
            Me.columnHurdleRate.AllowDBNull = false
            Me.columnAUMCharges1Rate.AllowDBNull = false
            Me.columnAUMCharges1Rate.MaxLength = 300
            Me.columnAUMCharges2Rate.AllowDBNull = false
            Me.columnAUMCharges2Rate.MaxLength = 300
            Me.columnGSTFeeRate.AllowDBNull = false
            Me.columnOtherFeeAmt.AllowDBNull = false
            Me.columnMinTrusteeFeeAmt.AllowDBNull = false
            Me.columnBenchmarkIndex.AllowDBNull = false
            Me.columnBenchmarkIndex.MaxLength = 20
            Me.columnBuySellDiff.AllowDBNull = false
            Me.columnFeeCalcMethod.AllowDBNull = false
            Me.columnFeeCalcMethod.MaxLength = 5
            Me.columnTaxCalcMethod.AllowDBNull = false
            Me.columnTaxCalcMethod.MaxLength = 5
            Me.columnRebateMethod.AllowDBNull = false
            Me.columnRebateMethod.MaxLength = 5
            Me.columnUnitCreationMethod.AllowDBNull = false
            Me.columnUnitCreationMethod.MaxLength = 5
            Me.columnPerfFeeCalcMethod.AllowDBNull = false
            Me.columnPerfFeeCalcMethod.MaxLength = 5
            Me.columnUnitCreationSettLag.AllowDBNull = false
            Me.columnUnitCancellationSettLag.AllowDBNull = false
            Me.columnCloseFlag.AllowDBNull = false
            Me.columnCloseFlag.MaxLength = 5
            Me.columnPubPriceRnding.AllowDBNull = false
            Me.columnOvrMngFee.AllowDBNull = false
            Me.columnOvrMngRebate.AllowDBNull = false
            Me.columnOvrTrusteeFee.AllowDBNull = false
            Me.columnOvrCustodianFee.AllowDBNull = false
            Me.columnOvrTaxIncToday.AllowDBNull = false
            Me.columnOvrTaxDefToday.AllowDBNull = false
            Me.columnOvrDistribution.AllowDBNull = false
            Me.columnOvrAuditorFee.AllowDBNull = false
            Me.columnOvrOthCharges1.AllowDBNull = false
            Me.columnOvrOthCharges2.AllowDBNull = false
            Me.columnOvrOthCharges3.AllowDBNull = false
            Me.columnOvrLicenseFee.AllowDBNull = false
            Me.columnOvrGSTRevCharge.AllowDBNull = false
            Me.columnOvrBrokerageFee.AllowDBNull = false
            Me.columnOvrPerfFee.AllowDBNull = false
            Me.columnOvrPerfFeeC.AllowDBNull = false
            Me.columnOvrBuyPrice.AllowDBNull = false
            Me.columnOvrMCR.AllowDBNull = false
            Me.columnOvrAUMCharges1.AllowDBNull = false
            Me.columnOvrAUMCharges2.AllowDBNull = false
            Me.columnGSTFlagMngFee.AllowDBNull = false
            Me.columnGSTFlagTrusteeFee.AllowDBNull = false
            Me.columnGSTFlagCustodianFee.AllowDBNull = false
            Me.columnGSTFlagAuditorFee.AllowDBNull = false
            Me.columnGSTFlagOthCharges1.AllowDBNull = false
            Me.columnGSTFlagOthCharges2.AllowDBNull = false
            Me.columnGSTFlagOthCharges3.AllowDBNull = false
            Me.columnGSTFlagLicenseFee.AllowDBNull = false
            Me.columnGSTFlagBrokerageFee.AllowDBNull = false
            Me.columnGSTFlagPerfFee.AllowDBNull = false
            Me.columnGSTFlagPerfFeeC.AllowDBNull = false
            Me.columnGSTFlagAUMCharges1.AllowDBNull = false
            Me.columnGSTFlagAUMCharges2.AllowDBNull = false
            Me.columnDistriStatus.AllowDBNull = false
            Me.columnDistriStatus.MaxLength = 5
            Me.columnExtFlag.AllowDBNull = false
            Me.columnCalcFlag.AllowDBNull = false
            Me.columnRefFundCode.AllowDBNull = false
            Me.columnRefFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnUnitRatio.AllowDBNull = false
            Me.columnExchgRate.AllowDBNull = false
            Me.columnUPMethod.AllowDBNull = false
            Me.columnLastCalculation.AllowDBNull = false
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnPublishPriceRoundOption.AllowDBNull = false
            Me.columnPublishPriceRoundOption.MaxLength = 20
            Me.columnBCC.AllowDBNull = false
            Me.columnBCC.MaxLength = 2147483647
            Me.columnOvrHWM.AllowDBNull = false
            Me.columnOvrHWMDate.AllowDBNull = false
            Me.columnCrCnFXGainInClass.AllowDBNull = false
            Me.columnCrCnFXGainInClass.MaxLength = 10
            Me.columnEqualCreditAmt.AllowDBNull = false
            Me.columnEqualCreditUnit.AllowDBNull = false
            Me.columnContRedeemAmt.AllowDBNull = false
            Me.columnContRedeemUnit.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
    End Class
    
End Class
End Namespace
