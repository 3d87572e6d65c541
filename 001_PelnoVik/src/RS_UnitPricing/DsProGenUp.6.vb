' Declares, inside a partial typed DataSet, a nested table class that inherits TypedTableBase(Of
' spRptPriceStandeeRow), so it is itself a DataTable whose rows can be enumerated as that row
' type. For each column of the table it keeps one private DataColumn field. The fields start out
' as Nothing, and InitVars fills them by looking each column up by its name string in the
' inherited Columns collection. The columns must therefore already be in that collection before
' InitVars runs. InitVars only reads the collection: it adds, removes and changes no column and
' touches no row.
Imports System
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class spRptPriceStandeeDataTable
            Inherits TypedTableBase(Of spRptPriceStandeeRow)
            
            ''' <summary>
            ''' Each of these fields holds a reference to a DataColumn object owned by the table's
            ''' inherited Columns collection, not a copy of its data. It stays Nothing until
            ''' InitVars assigns it. Keeping the object lets code in the class reach a column
            ''' directly instead of searching the collection by name each time. A field's name is
            ''' the column's name with "column" in front, so this field is bound to the column named
            ''' qFundCode.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnFundPrefix As DataColumn
            
            Private columnFundPrefixMap As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnFundDesc As DataColumn
            
            Private columnBNDSource As DataColumn
            
            Private columnEQTSource As DataColumn
            
            Private columnFXSource As DataColumn
            
            Private columnFundCurrency As DataColumn
            
            Private columnPaymentEntityLoc As DataColumn
            
            Private columnPaymentEntityFor As DataColumn
            
            Private columnForeignLiquidityCurr As DataColumn
            
            Private columnqManagerCode As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnADI As DataColumn
            
            Private columnADINo As DataColumn
            
            Private columnEqtMonitorFlag As DataColumn
            
            Private columnBndMonitorFlag As DataColumn
            
            Private columnFundPaidUpCapital As DataColumn
            
            Private columnMgsFlag As DataColumn
            
            Private columnqCDSAcc As DataColumn
            
            Private columnFinanceYrStart As DataColumn
            
            Private columnFinanceYrEnd As DataColumn
            
            Private columnNomFinanceYrEnd As DataColumn
            
            Private columnPlaceFlag As DataColumn
            
            Private columnqCshCPGroup As DataColumn
            
            Private columnMaxTenor As DataColumn
            
            Private columnSMFIslamic As DataColumn
            
            Private columnLimitGrp As DataColumn
            
            Private columnPrintPageFlag As DataColumn
            
            ''' <summary>
            ''' A Visual Basic identifier cannot begin with a digit. The "column" prefix is what
            ''' makes this a legal field name for a column whose name starts with 7.
            ''' </summary>
            Private column7DLimit As DataColumn
            
            ''' <summary>
            ''' This is the same case as column7DLimit. The prefix makes the identifier valid, while
            ''' the column itself keeps a name that starts with a digit.
            ''' </summary>
            Private column31DLimit As DataColumn
            
            Private columnCreditLimit As DataColumn
            
            Private columnqFundType As DataColumn
            
            Private columnBndInLimit As DataColumn
            
            Private columnInactive As DataColumn
            
            Private columnqCompanyID As DataColumn
            
            Private columnFundSortIndex As DataColumn
            
            Private columnSpecialValuation As DataColumn
            
            Private columnManagementFee As DataColumn
            
            Private columnTrusteeFee As DataColumn
            
            Private columnForeignFlag As DataColumn
            
            Private columnUTFlag As DataColumn
            
            Private columnFG1 As DataColumn
            
            Private columnFG2 As DataColumn
            
            Private columnContactPerson As DataColumn
            
            Private columnAddress As DataColumn
            
            Private columnqCity As DataColumn
            
            Private columnPostCode As DataColumn
            
            Private columnqState As DataColumn
            
            Private columnqCountry As DataColumn
            
            Private columnEmail As DataColumn
            
            Private columnWebsite As DataColumn
            
            Private columnTel As DataColumn
            
            Private columnFax As DataColumn
            
            Private columnIC As DataColumn
            
            Private columnKWSPCode As DataColumn
            
            Private columnqIndexBenchmark As DataColumn
            
            Private columnqIndexBenchmarkPlus As DataColumn
            
            Private columnStampDutyFlag As DataColumn
            
            Private columnIslamic As DataColumn
            
            Private columnValuationMethod As DataColumn
            
            Private columnFundCycle As DataColumn
            
            Private columnqModalCode As DataColumn
            
            Private columnBondProcess As DataColumn
            
            Private columnExtBnkAcc As DataColumn
            
            Private columnPayMgtFeeFlag As DataColumn
            
            Private columnPayOthFeeFlag As DataColumn
            
            Private columnHiddenName1 As DataColumn
            
            Private columnHiddenName2 As DataColumn
            
            Private columnHiddenAdd1 As DataColumn
            
            Private columnHiddenAdd2 As DataColumn
            
            Private columnHiddenAdd3 As DataColumn
            
            Private columnUPCapSettLeg As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnExpFlag As DataColumn
            
            Private columnMonitorFlag As DataColumn
            
            Private columnRollEOYFlag As DataColumn
            
            Private columnUPMultiClassType As DataColumn
            
            ''' <summary>
            ''' qFundCode1 is a column separate from qFundCode above and qFundCode2 further down. A
            ''' DataTable cannot hold two columns with the same name, so the digit suffix is what
            ''' keeps the three names distinct. Each of the three fields refers to its own column
            ''' object.
            ''' </summary>
            Private columnqFundCode1 As DataColumn
            
            Private columnFundCategory As DataColumn
            
            Private columnIcssGroup As DataColumn
            
            Private columnInternal As DataColumn
            
            Private columnLipperCode As DataColumn
            
            Private columnPurpose As DataColumn
            
            Private columnValuationFundGrp As DataColumn
            
            Private columnClientType As DataColumn
            
            Private columnClientRegion As DataColumn
            
            Private columnFundServiceChg As DataColumn
            
            Private columnSkipAmortAccre As DataColumn
            
            Private columnqValDate As DataColumn
            
            ''' <summary>
            ''' To add a column, declare a field here and add a matching assignment in InitVars. A
            ''' declared field with no assignment simply stays Nothing, and an assignment to a name
            ''' that is not in the collection also leaves it Nothing. The order of the fields has no
            ''' runtime effect.
            ''' </summary>
            Private columnqFundCode2 As DataColumn
            
            Private columnLastValDate As DataColumn
            
            Private columnFrequency As DataColumn
            
            Private columnBuyPrice As DataColumn
            
            Private columnSellPrice As DataColumn
            
            Private columnValPrice As DataColumn
            
            Private columnValPriceBF As DataColumn
            
            Private columnValPriceB4Dist As DataColumn
            
            Private columnSecReturn As DataColumn
            
            Private columnBenchReturn As DataColumn
            
            Private columnPriceChange As DataColumn
            
            Private columnPriceChangeChk As DataColumn
            
            Private columnCshFXNGainBF As DataColumn
            
            Private columnCshFXNGain As DataColumn
            
            Private columnTranPnL As DataColumn
            
            Private columnUnrealisedGains As DataColumn
            
            Private columnNAVBF As DataColumn
            
            Private columnManJournal As DataColumn
            
            ''' <summary>
            ''' CheckZero and CheckZeroAll are two columns even though one name begins with the
            ''' other. The lookup matches the whole name, so neither field can pick up the other's
            ''' column.
            ''' </summary>
            Private columnCheckZero As DataColumn
            
            Private columnFaceValueBF As DataColumn
            
            Private columnFaceValue As DataColumn
            
            Private columnFaceValueTran As DataColumn
            
            Private columnSecCostBF As DataColumn
            
            Private columnSecCost As DataColumn
            
            Private columnSecCostTran As DataColumn
            
            Private columnCheckZeroAll As DataColumn
            
            Private columnCheckTB As DataColumn
            
            Private columnCheckBS As DataColumn
            
            Private columnCheckBFTB As DataColumn
            
            Private columnTotalUnits As DataColumn
            
            Private columnTotalUnitsBF As DataColumn
            
            Private columnUnitsCreated As DataColumn
            
            Private columnUnitsReInvest As DataColumn
            
            Private columnUnitsRedeem As DataColumn
            
            Private columnUnitsBonus As DataColumn
            
            Private columnDollarCreated As DataColumn
            
            Private columnDollarReinvest As DataColumn
            
            Private columnDollarRedeem As DataColumn
            
            Private columnDollarBonus As DataColumn
            
            Private columnGAV As DataColumn
            
            Private columnNAV As DataColumn
            
            Private columnEquityLoc As DataColumn
            
            Private columnEquityFXN As DataColumn
            
            Private columnBondLoc As DataColumn
            
            Private columnBondFXN As DataColumn
            
            Private columnTrusts As DataColumn
            
            Private columnRepo As DataColumn
            
            Private columnDevMV As DataColumn
            
            Private columnOthersMV As DataColumn
            
            Private columnCash As DataColumn
            
            Private columnCashFX As DataColumn
            
            Private columnTradeDebtor As DataColumn
            
            Private columnTradeCreditor As DataColumn
            
            Private columnMngtDebtor As DataColumn
            
            Private columnMngtCreditor As DataColumn
            
            Private columnDivAccrual As DataColumn
            
            Private columnDivTaxRec As DataColumn
            
            Private columnOthDebtor As DataColumn
            
            Private columnOthCreditor As DataColumn
            
            Private columnProTax As DataColumn
            
            Private columnProDefTax As DataColumn
            
            Private columnProDistri As DataColumn
            
            ''' <summary>
            ''' columnOthers and columnOthersMV are likewise separate columns with overlapping
            ''' names. Each is bound through its own full name string.
            ''' </summary>
            Private columnOthers As DataColumn
            
            Private columnSumCF As DataColumn
            
            Private columnMngFeeBF As DataColumn
            
            Private columnMngRebateBF As DataColumn
            
            Private columnTrusteeFeeBF As DataColumn
            
            Private columnAuditorFeeBF As DataColumn
            
            Private columnCustodianFeeBF As DataColumn
            
            Private columnBrokerageFeeBF As DataColumn
            
            Private columnMngFee As DataColumn
            
            Private columnMngRebate As DataColumn
            
            ''' <summary>
            ''' TrusteeFee1 is a column distinct from the TrusteeFee column held in
            ''' columnTrusteeFee. Both fields have the same type, so code that reads one where the
            ''' other was meant would compile and run but see the other column's values.
            ''' </summary>
            Private columnTrusteeFee1 As DataColumn
            
            Private columnAuditorFee As DataColumn
            
            Private columnCustodianFee As DataColumn
            
            Private columnBrokerageFee As DataColumn
            
            Private columnTaxAllowExp As DataColumn
            
            Private columnTaxGrossIncomeChrg As DataColumn
            
            Private columnTaxAggregrateGrossInc As DataColumn
            
            Private columnTaxInc As DataColumn
            
            Private columnTaxIncToday As DataColumn
            
            Private columnTaxDefToday As DataColumn
            
            Private columnFXDivDebtors As DataColumn
            
            Private columnFXDebtors As DataColumn
            
            Private columnFXCreditors As DataColumn
            
            Private columnTaxRate As DataColumn
            
            Private columnMngFeeRate As DataColumn
            
            Private columnTrusteeFeeRate As DataColumn
            
            Private columnAuditorFeeAmt As DataColumn
            
            Private columnCustodianFeeRate As DataColumn
            
            Private columnBrokerageFeeRate As DataColumn
            
            Private columnOtherFeeAmt As DataColumn
            
            Private columnMinTrusteeFeeAmt As DataColumn
            
            Private columnBenchmarkIndex As DataColumn
            
            Private columnBuySellDiff As DataColumn
            
            Private columnFeeCalcMethod As DataColumn
            
            Private columnTaxCalcMethod As DataColumn
            
            Private columnRebateMethod As DataColumn
            
            Private columnUnitCreationMethod As DataColumn
            
            Private columnUnitCreationSettLag As DataColumn
            
            Private columnCloseFlag As DataColumn
            
            Private columnPubPriceRnding As DataColumn
            
            Private columnOvrMngFee As DataColumn
            
            Private columnOvrMngRebate As DataColumn
            
            Private columnOvrTrusteeFee As DataColumn
            
            Private columnOvrCustodianFee As DataColumn
            
            Private columnOvrTaxIncToday As DataColumn
            
            Private columnOvrTaxDefToday As DataColumn
            
            Private columnDistriStatus As DataColumn
            
            Private columnCycle2Date As DataColumn
            
            ''' <summary>
            ''' FundServiceChg1 is its own column, separate from FundServiceChg. The suffix is part
            ''' of the name that InitVars looks up.
            ''' </summary>
            Private columnFundServiceChg1 As DataColumn
            
            ''' <summary>
            ''' The trailing C belongs to the column name, so this field is bound separately from
            ''' columnMngFeeRate.
            ''' </summary>
            Private columnMngFeeRateC As DataColumn
            
            ''' <summary>
            ''' Rebinds every field to the column of the same name in MyBase.Columns, with one
            ''' indexer lookup per field, and does nothing else. The attribute marks it as non-user
            ''' code for the debugger, so stepping passes over it. Calling it again only repeats the
            ''' same lookups and refreshes the fields. This matters if columns were removed and
            ''' re-added since the last call, because otherwise the fields would keep pointing at
            ''' the earlier column objects. The assignments are independent, so their order has no
            ''' effect.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The string indexer of the column collection returns Nothing, rather than
                ' throwing, when no column has the given name. So a name that is absent or spelled
                ' differently from the real column shows up only as a field left at Nothing, not
                ' as an error on this line.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundPrefix = MyBase.Columns("FundPrefix")
                Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnFundDesc = MyBase.Columns("FundDesc")
                Me.columnBNDSource = MyBase.Columns("BNDSource")
                Me.columnEQTSource = MyBase.Columns("EQTSource")
                Me.columnFXSource = MyBase.Columns("FXSource")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnPaymentEntityLoc = MyBase.Columns("PaymentEntityLoc")
                Me.columnPaymentEntityFor = MyBase.Columns("PaymentEntityFor")
                Me.columnForeignLiquidityCurr = MyBase.Columns("ForeignLiquidityCurr")
                Me.columnqManagerCode = MyBase.Columns("qManagerCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnADI = MyBase.Columns("ADI")
                Me.columnADINo = MyBase.Columns("ADINo")
                Me.columnEqtMonitorFlag = MyBase.Columns("EqtMonitorFlag")
                Me.columnBndMonitorFlag = MyBase.Columns("BndMonitorFlag")
                Me.columnFundPaidUpCapital = MyBase.Columns("FundPaidUpCapital")
                Me.columnMgsFlag = MyBase.Columns("MgsFlag")
                Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
                Me.columnFinanceYrStart = MyBase.Columns("FinanceYrStart")
                Me.columnFinanceYrEnd = MyBase.Columns("FinanceYrEnd")
                Me.columnNomFinanceYrEnd = MyBase.Columns("NomFinanceYrEnd")
                Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
                Me.columnqCshCPGroup = MyBase.Columns("qCshCPGroup")
                Me.columnMaxTenor = MyBase.Columns("MaxTenor")
                Me.columnSMFIslamic = MyBase.Columns("SMFIslamic")
                Me.columnLimitGrp = MyBase.Columns("LimitGrp")
                Me.columnPrintPageFlag = MyBase.Columns("PrintPageFlag")
                ' The string keeps the leading digit. The column's real name is "7DLimit", and
                ' only the field carries the "column" prefix.
                Me.column7DLimit = MyBase.Columns("7DLimit")
                ' As with "7DLimit", this is the bare column name. Adding the field's prefix here
                ' would make the lookup return Nothing.
                Me.column31DLimit = MyBase.Columns("31DLimit")
                Me.columnCreditLimit = MyBase.Columns("CreditLimit")
                Me.columnqFundType = MyBase.Columns("qFundType")
                Me.columnBndInLimit = MyBase.Columns("BndInLimit")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnFundSortIndex = MyBase.Columns("FundSortIndex")
                Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
                Me.columnManagementFee = MyBase.Columns("ManagementFee")
                Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
                Me.columnForeignFlag = MyBase.Columns("ForeignFlag")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnFG1 = MyBase.Columns("FG1")
                Me.columnFG2 = MyBase.Columns("FG2")
                Me.columnContactPerson = MyBase.Columns("ContactPerson")
                Me.columnAddress = MyBase.Columns("Address")
                Me.columnqCity = MyBase.Columns("qCity")
                Me.columnPostCode = MyBase.Columns("PostCode")
                Me.columnqState = MyBase.Columns("qState")
                Me.columnqCountry = MyBase.Columns("qCountry")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnWebsite = MyBase.Columns("Website")
                Me.columnTel = MyBase.Columns("Tel")
                Me.columnFax = MyBase.Columns("Fax")
                Me.columnIC = MyBase.Columns("IC")
                Me.columnKWSPCode = MyBase.Columns("KWSPCode")
                Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
                Me.columnqIndexBenchmarkPlus = MyBase.Columns("qIndexBenchmarkPlus")
                Me.columnStampDutyFlag = MyBase.Columns("StampDutyFlag")
                Me.columnIslamic = MyBase.Columns("Islamic")
                Me.columnValuationMethod = MyBase.Columns("ValuationMethod")
                Me.columnFundCycle = MyBase.Columns("FundCycle")
                Me.columnqModalCode = MyBase.Columns("qModalCode")
                Me.columnBondProcess = MyBase.Columns("BondProcess")
                Me.columnExtBnkAcc = MyBase.Columns("ExtBnkAcc")
                Me.columnPayMgtFeeFlag = MyBase.Columns("PayMgtFeeFlag")
                Me.columnPayOthFeeFlag = MyBase.Columns("PayOthFeeFlag")
                Me.columnHiddenName1 = MyBase.Columns("HiddenName1")
                Me.columnHiddenName2 = MyBase.Columns("HiddenName2")
                Me.columnHiddenAdd1 = MyBase.Columns("HiddenAdd1")
                Me.columnHiddenAdd2 = MyBase.Columns("HiddenAdd2")
                Me.columnHiddenAdd3 = MyBase.Columns("HiddenAdd3")
                Me.columnUPCapSettLeg = MyBase.Columns("UPCapSettLeg")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnExpFlag = MyBase.Columns("ExpFlag")
                Me.columnMonitorFlag = MyBase.Columns("MonitorFlag")
                Me.columnRollEOYFlag = MyBase.Columns("RollEOYFlag")
                Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
                ' "qFundCode1" is looked up on its own, apart from "qFundCode" and "qFundCode2".
                ' Because the lookup uses the whole name, "qFundCode" never resolves to either
                ' suffixed column.
                Me.columnqFundCode1 = MyBase.Columns("qFundCode1")
                Me.columnFundCategory = MyBase.Columns("FundCategory")
                Me.columnIcssGroup = MyBase.Columns("IcssGroup")
                Me.columnInternal = MyBase.Columns("Internal")
                Me.columnLipperCode = MyBase.Columns("LipperCode")
                Me.columnPurpose = MyBase.Columns("Purpose")
                Me.columnValuationFundGrp = MyBase.Columns("ValuationFundGrp")
                Me.columnClientType = MyBase.Columns("ClientType")
                Me.columnClientRegion = MyBase.Columns("ClientRegion")
                Me.columnFundServiceChg = MyBase.Columns("FundServiceChg")
                Me.columnSkipAmortAccre = MyBase.Columns("SkipAmortAccre")
                Me.columnqValDate = MyBase.Columns("qValDate")
                Me.columnqFundCode2 = MyBase.Columns("qFundCode2")
                Me.columnLastValDate = MyBase.Columns("LastValDate")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnBuyPrice = MyBase.Columns("BuyPrice")
                Me.columnSellPrice = MyBase.Columns("SellPrice")
                Me.columnValPrice = MyBase.Columns("ValPrice")
                Me.columnValPriceBF = MyBase.Columns("ValPriceBF")
                Me.columnValPriceB4Dist = MyBase.Columns("ValPriceB4Dist")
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
                ' FaceValueBF, FaceValue and FaceValueTran share a stem but are three columns,
                ' each bound by its exact name. The same holds for the SecCost group below and for
                ' MngFee beside MngFeeBF. Mixing up the strings between fields of one group would
                ' bind a field to a sibling column without any error.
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
                Me.columnNAV = MyBase.Columns("NAV")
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
                Me.columnAuditorFeeBF = MyBase.Columns("AuditorFeeBF")
                Me.columnCustodianFeeBF = MyBase.Columns("CustodianFeeBF")
                Me.columnBrokerageFeeBF = MyBase.Columns("BrokerageFeeBF")
                Me.columnMngFee = MyBase.Columns("MngFee")
                Me.columnMngRebate = MyBase.Columns("MngRebate")
                ' "TrusteeFee1" fills columnTrusteeFee1, while "TrusteeFee" filled
                ' columnTrusteeFee earlier on. The two strings must stay paired with their own
                ' fields.
                Me.columnTrusteeFee1 = MyBase.Columns("TrusteeFee1")
                Me.columnAuditorFee = MyBase.Columns("AuditorFee")
                Me.columnCustodianFee = MyBase.Columns("CustodianFee")
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnTaxAllowExp = MyBase.Columns("TaxAllowExp")
                Me.columnTaxGrossIncomeChrg = MyBase.Columns("TaxGrossIncomeChrg")
                ' This string must stay spelled exactly as the column's name, letter for letter.
                ' Changing only the string, or only the column name, leaves
                ' columnTaxAggregrateGrossInc as Nothing.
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
                Me.columnBrokerageFeeRate = MyBase.Columns("BrokerageFeeRate")
                Me.columnOtherFeeAmt = MyBase.Columns("OtherFeeAmt")
                Me.columnMinTrusteeFeeAmt = MyBase.Columns("MinTrusteeFeeAmt")
                Me.columnBenchmarkIndex = MyBase.Columns("BenchmarkIndex")
                Me.columnBuySellDiff = MyBase.Columns("BuySellDiff")
                Me.columnFeeCalcMethod = MyBase.Columns("FeeCalcMethod")
                Me.columnTaxCalcMethod = MyBase.Columns("TaxCalcMethod")
                Me.columnRebateMethod = MyBase.Columns("RebateMethod")
                Me.columnUnitCreationMethod = MyBase.Columns("UnitCreationMethod")
                Me.columnUnitCreationSettLag = MyBase.Columns("UnitCreationSettLag")
                Me.columnCloseFlag = MyBase.Columns("CloseFlag")
                ' The name strings do not need to be full words. They only have to equal the
                ' column names in the collection, so "PubPriceRnding" is matched as written.
                Me.columnPubPriceRnding = MyBase.Columns("PubPriceRnding")
                ' Each of the Ovr lookups is as independent as the rest. If one name is not
                ' present, only its own field stays Nothing, and the others still bind.
                Me.columnOvrMngFee = MyBase.Columns("OvrMngFee")
                Me.columnOvrMngRebate = MyBase.Columns("OvrMngRebate")
                Me.columnOvrTrusteeFee = MyBase.Columns("OvrTrusteeFee")
                Me.columnOvrCustodianFee = MyBase.Columns("OvrCustodianFee")
                Me.columnOvrTaxIncToday = MyBase.Columns("OvrTaxIncToday")
                Me.columnOvrTaxDefToday = MyBase.Columns("OvrTaxDefToday")
                Me.columnDistriStatus = MyBase.Columns("DistriStatus")
                Me.columnCycle2Date = MyBase.Columns("Cycle2Date")
                ' "FundServiceChg1" and "FundServiceChg" name two separate columns. This line
                ' binds only the suffixed one.
                Me.columnFundServiceChg1 = MyBase.Columns("FundServiceChg1")
                ' After this last assignment, every field holds either its column or Nothing.
                ' Nothing here checks that any lookup succeeded. Code that uses one of these
                ' fields relies on the named column having been in the collection when InitVars
                ' ran.
                Me.columnMngFeeRateC = MyBase.Columns("MngFeeRateC")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
