' Points the cached column fields of a typed data table, which lists fund pricing rows by date, at
' the column objects currently held in the table's Columns collection, looking each column up by
' its name. The table is nested in the DsProGenUp data set and declared across partial files, so
' the fields assigned here belong to the same class and are read by its other members. Until
' InitVars runs, each field keeps whatever column it held before, so the call has to follow any
' step that puts new column objects into the collection.
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class pBoAAAUPricingTrnSelectFundUPListByDateDataTable
            Inherits TypedTableBase(Of pBoAAAUPricingTrnSelectFundUPListByDateRow)
            
            ''' <summary>
            ''' InitVars only reads the existing collection and writes fields; it never adds,
            ''' removes or reorders columns. Because each lookup is by name, the position of a
            ''' column in the collection has no effect on the result, and running the method twice
            ''' in a row leaves the same references in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string indexer of the Columns collection returns Nothing rather than
                ' throwing when no column has the given name, so a renamed or missing column
                ' leaves its field as Nothing here. The failure then shows up later, where a
                ' member of the class reads that field, not at this line.
                Me.columnForeignFlag = MyBase.Columns("ForeignFlag")
                ' Each field is named "column" followed by the exact name passed to the lookup,
                ' lower-case prefix included, as with qFundCode here and qValDate below. Keeping
                ' the field name and the string in step is what a maintainer must preserve when
                ' adding or renaming a column.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnFundCycle = MyBase.Columns("FundCycle")
                ' qValDate and LastValDate are separate columns held in separate fields; nothing
                ' in this method ties one to the other.
                Me.columnqValDate = MyBase.Columns("qValDate")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnLastValDate = MyBase.Columns("LastValDate")
                Me.columnBuyPrice = MyBase.Columns("BuyPrice")
                Me.columnSellPrice = MyBase.Columns("SellPrice")
                Me.columnValPrice = MyBase.Columns("ValPrice")
                ' Several names come in pairs that differ only by a BF suffix, such as ValPrice
                ' and ValPriceBF. Each name of a pair is its own column with its own field, so
                ' swapping the strings would silently cross the two values.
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
                ' CheckZero here and CheckZeroAll below are distinct names, and each lookup needs
                ' the exact string to find its column.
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
                ' The unit counts and dollar amounts from TotalUnits down to DollarBonus are bound
                ' one by one, just like the rest of the fields. No value is summed or derived from
                ' them in this method.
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
                Me.columnCash = MyBase.Columns("Cash")
                Me.columnDevMV = MyBase.Columns("DevMV")
                Me.columnOthersMV = MyBase.Columns("OthersMV")
                Me.columnCashFX = MyBase.Columns("CashFX")
                Me.columnTradeCreditor = MyBase.Columns("TradeCreditor")
                Me.columnMngtDebtor = MyBase.Columns("MngtDebtor")
                Me.columnTradeDebtor = MyBase.Columns("TradeDebtor")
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
                ' The fee fields ending in BF are assigned here before the fee fields without the
                ' suffix. Since every assignment stands alone, changing the order of these lines
                ' does not change any result.
                Me.columnMngFeeBF = MyBase.Columns("MngFeeBF")
                Me.columnMngRebateBF = MyBase.Columns("MngRebateBF")
                Me.columnTrusteeFeeBF = MyBase.Columns("TrusteeFeeBF")
                Me.columnAuditorFeeBF = MyBase.Columns("AuditorFeeBF")
                Me.columnCustodianFeeBF = MyBase.Columns("CustodianFeeBF")
                Me.columnBrokerageFeeBF = MyBase.Columns("BrokerageFeeBF")
                Me.columnMngFee = MyBase.Columns("MngFee")
                Me.columnMngRebate = MyBase.Columns("MngRebate")
                Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
                Me.columnAuditorFee = MyBase.Columns("AuditorFee")
                Me.columnCustodianFee = MyBase.Columns("CustodianFee")
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnTaxAllowExp = MyBase.Columns("TaxAllowExp")
                Me.columnTaxGrossIncomeChrg = MyBase.Columns("TaxGrossIncomeChrg")
                Me.columnTaxAggregrateGrossInc = MyBase.Columns("TaxAggregrateGrossInc")
                Me.columnTaxInc = MyBase.Columns("TaxInc")
                Me.columnTaxIncToday = MyBase.Columns("TaxIncToday")
                Me.columnTaxDefToday = MyBase.Columns("TaxDefToday")
                Me.columnFXDivDebtors = MyBase.Columns("FXDivDebtors")
                Me.columnFXDebtors = MyBase.Columns("FXDebtors")
                Me.columnFXCreditors = MyBase.Columns("FXCreditors")
                ' The rate and amount columns from TaxRate onward are bound in the same way as the
                ' balance columns above. This method reads no values from any row.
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
                Me.columnUnitCancellationSettLag = MyBase.Columns("UnitCancellationSettLag")
                Me.columnCloseFlag = MyBase.Columns("CloseFlag")
                Me.columnPubPriceRnding = MyBase.Columns("PubPriceRnding")
                ' Names starting with Ovr, such as OvrMngFee, are columns of their own. They do
                ' not take the place of the column without the prefix, and both fields are filled.
                Me.columnOvrMngFee = MyBase.Columns("OvrMngFee")
                Me.columnOvrMngRebate = MyBase.Columns("OvrMngRebate")
                ' TrusteeFee1 and CustodianFee1 differ from TrusteeFee and CustodianFee only by
                ' the trailing digit. They are separate columns with separate fields, so an edit
                ' to one name must not touch the other.
                Me.columnTrusteeFee1 = MyBase.Columns("TrusteeFee1")
                Me.columnCustodianFee1 = MyBase.Columns("CustodianFee1")
                Me.columnOvrTaxIncToday = MyBase.Columns("OvrTaxIncToday")
                ' TaxDefToday1 is likewise separate from TaxDefToday, which was assigned earlier
                ' from its own name.
                Me.columnTaxDefToday1 = MyBase.Columns("TaxDefToday1")
                Me.columnDistriStatus = MyBase.Columns("DistriStatus")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnOthCharges1 = MyBase.Columns("OthCharges1")
                Me.columnOthCharges2 = MyBase.Columns("OthCharges2")
                Me.columnLicensesFees = MyBase.Columns("LicensesFees")
                ' The charge amounts here and their rate columns just below are looked up
                ' independently. A missing rate column leaves only its own field as Nothing.
                Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
                Me.columnOthCharges1Rate = MyBase.Columns("OthCharges1Rate")
                Me.columnOthCharges2Rate = MyBase.Columns("OthCharges2Rate")
                Me.columnLicenseFeeRate = MyBase.Columns("LicenseFeeRate")
                Me.columnGSTFeeRate = MyBase.Columns("GSTFeeRate")
                Me.columnOvrAuditorFee = MyBase.Columns("OvrAuditorFee")
                Me.columnOvrOthCharges1 = MyBase.Columns("OvrOthCharges1")
                Me.columnOvrOthCharges2 = MyBase.Columns("OvrOthCharges2")
                Me.columnOvrLicenseFee = MyBase.Columns("OvrLicenseFee")
                Me.columnOvrGSTRevCharge = MyBase.Columns("OvrGSTRevCharge")
                Me.columnOthCharges1BF = MyBase.Columns("OthCharges1BF")
                Me.columnOthCharges2BF = MyBase.Columns("OthCharges2BF")
                Me.columnLicensesFeesBF = MyBase.Columns("LicensesFeesBF")
                Me.columnGSTRevChargeBF = MyBase.Columns("GSTRevChargeBF")
                Me.columnOvrBrokerageFee = MyBase.Columns("OvrBrokerageFee")
                ' UPMultiClassType is bound like every other column, and its value plays no part
                ' in how the remaining lookups are chosen.
                Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
                Me.columnOthCharges3 = MyBase.Columns("OthCharges3")
                Me.columnAUMCharges1 = MyBase.Columns("AUMCharges1")
                Me.columnAUMCharges2 = MyBase.Columns("AUMCharges2")
                Me.columnOvrOthCharges3 = MyBase.Columns("OvrOthCharges3")
                Me.columnOvrAUMCharges1 = MyBase.Columns("OvrAUMCharges1")
                Me.columnOvrAUMCharges2 = MyBase.Columns("OvrAUMCharges2")
                ' The GST, GSTFlag and Ovr variants of OthCharges3, AUMCharges1 and AUMCharges2
                ' make up three groups of three related names. Each name has its own field, nine
                ' lookups in all.
                Me.columnGSTOthCharges3 = MyBase.Columns("GSTOthCharges3")
                Me.columnGSTAUMCharges1 = MyBase.Columns("GSTAUMCharges1")
                Me.columnGSTAUMCharges2 = MyBase.Columns("GSTAUMCharges2")
                Me.columnGSTFlagOthCharges3 = MyBase.Columns("GSTFlagOthCharges3")
                Me.columnGSTFlagAUMCharges1 = MyBase.Columns("GSTFlagAUMCharges1")
                Me.columnGSTFlagAUMCharges2 = MyBase.Columns("GSTFlagAUMCharges2")
                Me.columnOthCharges3BF = MyBase.Columns("OthCharges3BF")
                Me.columnAUMCharges1BF = MyBase.Columns("AUMCharges1BF")
                ' This is the last lookup; nothing after it depends on the order in which the
                ' fields were filled.
                Me.columnAUMCharges2BF = MyBase.Columns("AUMCharges2BF")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
