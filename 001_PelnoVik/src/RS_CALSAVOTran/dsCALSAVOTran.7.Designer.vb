Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_aaDORDAVIOFundCALSAVOAllDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_aaDORDAVIOFundCALSAVOAllRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundPrefix = New Global.System.Data.DataColumn("FundPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefix)
            Me.columnFundPrefixMap = New Global.System.Data.DataColumn("FundPrefixMap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefixMap)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundDesc)
            Me.columnBNDSource = New Global.System.Data.DataColumn("BNDSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBNDSource)
            Me.columnEQTSource = New Global.System.Data.DataColumn("EQTSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTSource)
            Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSource)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnPaymentEntityLoc = New Global.System.Data.DataColumn("PaymentEntityLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityLoc)
            Me.columnPaymentEntityFor = New Global.System.Data.DataColumn("PaymentEntityFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityFor)
            Me.columnForeignLiquidityCurr = New Global.System.Data.DataColumn("ForeignLiquidityCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignLiquidityCurr)
            Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqManagerCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnADI = New Global.System.Data.DataColumn("ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADI)
            Me.columnADINo = New Global.System.Data.DataColumn("ADINo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADINo)
            Me.columnEqtMonitorFlag = New Global.System.Data.DataColumn("EqtMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqtMonitorFlag)
            Me.columnBndMonitorFlag = New Global.System.Data.DataColumn("BndMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndMonitorFlag)
            Me.columnFundPaidUpCapital = New Global.System.Data.DataColumn("FundPaidUpCapital", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPaidUpCapital)
            Me.columnMgsFlag = New Global.System.Data.DataColumn("MgsFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgsFlag)
            Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCDSAcc)
            Me.columnFinanceYrStart = New Global.System.Data.DataColumn("FinanceYrStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanceYrStart)
            Me.columnFinanceYrEnd = New Global.System.Data.DataColumn("FinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanceYrEnd)
            Me.columnNomFinanceYrEnd = New Global.System.Data.DataColumn("NomFinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomFinanceYrEnd)
            Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceFlag)
            Me.columnqCshCPGroup = New Global.System.Data.DataColumn("qCshCPGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshCPGroup)
            Me.columnMaxTenor = New Global.System.Data.DataColumn("MaxTenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxTenor)
            Me.columnSMFIslamic = New Global.System.Data.DataColumn("SMFIslamic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMFIslamic)
            Me.columnLimitGrp = New Global.System.Data.DataColumn("LimitGrp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitGrp)
            Me.columnPrintPageFlag = New Global.System.Data.DataColumn("PrintPageFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintPageFlag)
            Me.column7DLimit = New Global.System.Data.DataColumn("7DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column7DLimit.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7DLimit")
            Me.column7DLimit.ExtendedProperties.Add("Generator_UserColumnName", "7DLimit")
            MyBase.Columns.Add(Me.column7DLimit)
            Me.column31DLimit = New Global.System.Data.DataColumn("31DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column31DLimit.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column31DLimit")
            Me.column31DLimit.ExtendedProperties.Add("Generator_UserColumnName", "31DLimit")
            MyBase.Columns.Add(Me.column31DLimit)
            Me.columnCreditLimit = New Global.System.Data.DataColumn("CreditLimit", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditLimit)
            Me.columnqFundType = New Global.System.Data.DataColumn("qFundType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundType)
            Me.columnBndInLimit = New Global.System.Data.DataColumn("BndInLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndInLimit)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnFundSortIndex = New Global.System.Data.DataColumn("FundSortIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundSortIndex)
            Me.columnSpecialValuation = New Global.System.Data.DataColumn("SpecialValuation", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialValuation)
            Me.columnManagementFee = New Global.System.Data.DataColumn("ManagementFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManagementFee)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnForeignFlag = New Global.System.Data.DataColumn("ForeignFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignFlag)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnFG1 = New Global.System.Data.DataColumn("FG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFG1)
            Me.columnFG2 = New Global.System.Data.DataColumn("FG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFG2)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnqCity = New Global.System.Data.DataColumn("qCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCity)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnqState = New Global.System.Data.DataColumn("qState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqState)
            Me.columnqCountry = New Global.System.Data.DataColumn("qCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountry)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnIC = New Global.System.Data.DataColumn("IC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIC)
            Me.columnKWSPCode = New Global.System.Data.DataColumn("KWSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKWSPCode)
            Me.columnqIndexBenchmark = New Global.System.Data.DataColumn("qIndexBenchmark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexBenchmark)
            Me.columnqIndexBenchmarkPlus = New Global.System.Data.DataColumn("qIndexBenchmarkPlus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexBenchmarkPlus)
            Me.columnStampDutyFlag = New Global.System.Data.DataColumn("StampDutyFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDutyFlag)
            Me.columnIslamic = New Global.System.Data.DataColumn("Islamic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamic)
            Me.columnValuationMethod = New Global.System.Data.DataColumn("ValuationMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuationMethod)
            Me.columnFundCycle = New Global.System.Data.DataColumn("FundCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCycle)
            Me.columnqModalCode = New Global.System.Data.DataColumn("qModalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqModalCode)
            Me.columnBondProcess = New Global.System.Data.DataColumn("BondProcess", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondProcess)
            Me.columnExtBnkAcc = New Global.System.Data.DataColumn("ExtBnkAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtBnkAcc)
            Me.columnPayMgtFeeFlag = New Global.System.Data.DataColumn("PayMgtFeeFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayMgtFeeFlag)
            Me.columnPayOthFeeFlag = New Global.System.Data.DataColumn("PayOthFeeFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayOthFeeFlag)
            Me.columnHiddenName1 = New Global.System.Data.DataColumn("HiddenName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName1)
            Me.columnHiddenName2 = New Global.System.Data.DataColumn("HiddenName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName2)
            Me.columnHiddenAdd1 = New Global.System.Data.DataColumn("HiddenAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd1)
            Me.columnHiddenAdd2 = New Global.System.Data.DataColumn("HiddenAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd2)
            Me.columnHiddenAdd3 = New Global.System.Data.DataColumn("HiddenAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd3)
            Me.columnUPCapSettLeg = New Global.System.Data.DataColumn("UPCapSettLeg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPCapSettLeg)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnExpFlag = New Global.System.Data.DataColumn("ExpFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpFlag)
            Me.columnMonitorFlag = New Global.System.Data.DataColumn("MonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitorFlag)
            Me.columnRollEOYFlag = New Global.System.Data.DataColumn("RollEOYFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollEOYFlag)
            Me.columnSkipLimitCheck = New Global.System.Data.DataColumn("SkipLimitCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipLimitCheck)
            Me.columnFundCountryID = New Global.System.Data.DataColumn("FundCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCountryID)
            Me.columnMaxPriceRise = New Global.System.Data.DataColumn("MaxPriceRise", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPriceRise)
            Me.columnMaxPriceFall = New Global.System.Data.DataColumn("MaxPriceFall", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPriceFall)
            Me.columnEndInitOffPeriod = New Global.System.Data.DataColumn("EndInitOffPeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndInitOffPeriod)
            Me.columnInitOffPrice = New Global.System.Data.DataColumn("InitOffPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitOffPrice)
            Me.columnqStrategyCode = New Global.System.Data.DataColumn("qStrategyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStrategyCode)
            Me.columnSkipAmortAccre = New Global.System.Data.DataColumn("SkipAmortAccre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipAmortAccre)
            Me.columnIncPurificationFlag = New Global.System.Data.DataColumn("IncPurificationFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncPurificationFlag)
            Me.columnFundCategory = New Global.System.Data.DataColumn("FundCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCategory)
            Me.columnIcssGroup = New Global.System.Data.DataColumn("IcssGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIcssGroup)
            Me.columnInternal = New Global.System.Data.DataColumn("Internal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal)
            Me.columnLipperCode = New Global.System.Data.DataColumn("LipperCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLipperCode)
            Me.columnPurpose = New Global.System.Data.DataColumn("Purpose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurpose)
            Me.columnValuationFundGrp = New Global.System.Data.DataColumn("ValuationFundGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuationFundGrp)
            Me.columnFundServiceChg = New Global.System.Data.DataColumn("FundServiceChg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundServiceChg)
            Me.columnClientType = New Global.System.Data.DataColumn("ClientType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientType)
            Me.columnClientRegion = New Global.System.Data.DataColumn("ClientRegion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientRegion)
            Me.columnUPMultiClassType = New Global.System.Data.DataColumn("UPMultiClassType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMultiClassType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, true))
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.Unique = true
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundPrefix.AllowDBNull = false
            Me.columnFundPrefix.MaxLength = 15
            Me.columnFundPrefixMap.AllowDBNull = false
            Me.columnFundPrefixMap.MaxLength = 20
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnFundDesc.AllowDBNull = false
            Me.columnFundDesc.MaxLength = 350
            Me.columnBNDSource.AllowDBNull = false
            Me.columnEQTSource.AllowDBNull = false
            Me.columnFXSource.AllowDBNull = false
            Me.columnFundCurrency.AllowDBNull = false
            Me.columnFundCurrency.MaxLength = 3
            Me.columnPaymentEntityLoc.AllowDBNull = false
            Me.columnPaymentEntityLoc.MaxLength = 20
            Me.columnPaymentEntityFor.AllowDBNull = false
            Me.columnPaymentEntityFor.MaxLength = 20
            Me.columnForeignLiquidityCurr.AllowDBNull = false
            Me.columnForeignLiquidityCurr.MaxLength = 3
            Me.columnqManagerCode.AllowDBNull = false
            Me.columnqManagerCode.MaxLength = 15
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnADI.AllowDBNull = false
            Me.columnADI.MaxLength = 20
            Me.columnADINo.AllowDBNull = false
            Me.columnADINo.MaxLength = 20
            Me.columnEqtMonitorFlag.AllowDBNull = false
            Me.columnBndMonitorFlag.AllowDBNull = false
            Me.columnFundPaidUpCapital.AllowDBNull = false
            Me.columnMgsFlag.AllowDBNull = false
            Me.columnqCDSAcc.AllowDBNull = false
            Me.columnqCDSAcc.MaxLength = 19
            Me.columnFinanceYrStart.AllowDBNull = false
            Me.columnFinanceYrEnd.AllowDBNull = false
            Me.columnNomFinanceYrEnd.AllowDBNull = false
            Me.columnPlaceFlag.AllowDBNull = false
            Me.columnqCshCPGroup.AllowDBNull = false
            Me.columnqCshCPGroup.MaxLength = 15
            Me.columnMaxTenor.AllowDBNull = false
            Me.columnSMFIslamic.AllowDBNull = false
            Me.columnLimitGrp.AllowDBNull = false
            Me.columnPrintPageFlag.AllowDBNull = false
            Me.column7DLimit.AllowDBNull = false
            Me.column31DLimit.AllowDBNull = false
            Me.columnCreditLimit.AllowDBNull = false
            Me.columnqFundType.AllowDBNull = false
            Me.columnBndInLimit.AllowDBNull = false
            Me.columnInactive.AllowDBNull = false
            Me.columnqCompanyID.AllowDBNull = false
            Me.columnqCompanyID.MaxLength = 5
            Me.columnFundSortIndex.AllowDBNull = false
            Me.columnSpecialValuation.AllowDBNull = false
            Me.columnManagementFee.AllowDBNull = false
            Me.columnManagementFee.MaxLength = 5
            Me.columnTrusteeFee.AllowDBNull = false
            Me.columnTrusteeFee.MaxLength = 5
            Me.columnForeignFlag.AllowDBNull = false
            Me.columnUTFlag.AllowDBNull = false
            Me.columnFG1.AllowDBNull = false
            Me.columnFG1.MaxLength = 20
            Me.columnFG2.AllowDBNull = false
            Me.columnFG2.MaxLength = 20
            Me.columnContactPerson.AllowDBNull = false
            Me.columnContactPerson.MaxLength = 100
            Me.columnAddress.AllowDBNull = false
            Me.columnAddress.MaxLength = 150
            Me.columnqCity.AllowDBNull = false
            Me.columnqCity.MaxLength = 5
            Me.columnPostCode.AllowDBNull = false
            Me.columnPostCode.MaxLength = 16
            Me.columnqState.AllowDBNull = false
            Me.columnqState.MaxLength = 5
            Me.columnqCountry.AllowDBNull = false
            Me.columnqCountry.MaxLength = 2
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 128
            Me.columnWebsite.AllowDBNull = false
            Me.columnWebsite.MaxLength = 128
            Me.columnTel.AllowDBNull = false
            Me.columnTel.MaxLength = 150
            Me.columnFax.AllowDBNull = false
            Me.columnFax.MaxLength = 150
            Me.columnIC.AllowDBNull = false
            Me.columnIC.MaxLength = 15
            Me.columnKWSPCode.AllowDBNull = false
            Me.columnKWSPCode.MaxLength = 50
            Me.columnqIndexBenchmark.AllowDBNull = false
            Me.columnqIndexBenchmark.MaxLength = 20
            Me.columnqIndexBenchmarkPlus.AllowDBNull = false
            Me.columnStampDutyFlag.AllowDBNull = false
            Me.columnIslamic.AllowDBNull = false
            Me.columnValuationMethod.AllowDBNull = false
            Me.columnFundCycle.AllowDBNull = false
            Me.columnqModalCode.AllowDBNull = false
            Me.columnqModalCode.MaxLength = 20
            Me.columnBondProcess.AllowDBNull = false
            Me.columnExtBnkAcc.AllowDBNull = false
            Me.columnExtBnkAcc.MaxLength = 30
            Me.columnPayMgtFeeFlag.AllowDBNull = false
            Me.columnPayOthFeeFlag.AllowDBNull = false
            Me.columnHiddenName1.AllowDBNull = false
            Me.columnHiddenName1.MaxLength = 50
            Me.columnHiddenName2.AllowDBNull = false
            Me.columnHiddenName2.MaxLength = 50
            Me.columnHiddenAdd1.AllowDBNull = false
            Me.columnHiddenAdd1.MaxLength = 150
            Me.columnHiddenAdd2.AllowDBNull = false
            Me.columnHiddenAdd2.MaxLength = 150
            Me.columnHiddenAdd3.AllowDBNull = false
            Me.columnHiddenAdd3.MaxLength = 150
            Me.columnUPCapSettLeg.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnExpFlag.AllowDBNull = false
            Me.columnMonitorFlag.AllowDBNull = false
            Me.columnRollEOYFlag.AllowDBNull = false
            Me.columnSkipLimitCheck.AllowDBNull = false
            Me.columnFundCountryID.AllowDBNull = false
            Me.columnFundCountryID.MaxLength = 2
            Me.columnMaxPriceRise.AllowDBNull = false
            Me.columnMaxPriceFall.AllowDBNull = false
            Me.columnEndInitOffPeriod.AllowDBNull = false
            Me.columnInitOffPrice.AllowDBNull = false
            Me.columnqStrategyCode.AllowDBNull = false
            Me.columnqStrategyCode.MaxLength = 50
            Me.columnSkipAmortAccre.AllowDBNull = false
            Me.columnIncPurificationFlag.AllowDBNull = false
            Me.columnFundCategory.ReadOnly = true
            Me.columnFundCategory.MaxLength = 50
            Me.columnIcssGroup.ReadOnly = true
            Me.columnIcssGroup.MaxLength = 50
            Me.columnInternal.ReadOnly = true
            Me.columnInternal.MaxLength = 50
            Me.columnLipperCode.ReadOnly = true
            Me.columnLipperCode.MaxLength = 50
            Me.columnPurpose.ReadOnly = true
            Me.columnPurpose.MaxLength = 50
            Me.columnValuationFundGrp.ReadOnly = true
            Me.columnValuationFundGrp.MaxLength = 50
            Me.columnFundServiceChg.ReadOnly = true
            Me.columnFundServiceChg.MaxLength = 50
            Me.columnClientType.ReadOnly = true
            Me.columnClientType.MaxLength = 50
            Me.columnClientRegion.ReadOnly = true
            Me.columnClientRegion.MaxLength = 50
            Me.columnUPMultiClassType.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtbl_aaDORDAVIOFundCALSAVOAllRow() As tbl_aaDORDAVIOFundCALSAVOAllRow
            Return CType(Me.NewRow,tbl_aaDORDAVIOFundCALSAVOAllRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_aaDORDAVIOFundCALSAVOAllRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_aaDORDAVIOFundCALSAVOAllRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_aaDORDAVIOFundCALSAVOAllRowChanged(Me, New tbl_aaDORDAVIOFundCALSAVOAllRowChangeEvent(CType(e.Row,tbl_aaDORDAVIOFundCALSAVOAllRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_aaDORDAVIOFundCALSAVOAllRowChanging(Me, New tbl_aaDORDAVIOFundCALSAVOAllRowChangeEvent(CType(e.Row,tbl_aaDORDAVIOFundCALSAVOAllRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_aaDORDAVIOFundCALSAVOAllRowDeleted(Me, New tbl_aaDORDAVIOFundCALSAVOAllRowChangeEvent(CType(e.Row,tbl_aaDORDAVIOFundCALSAVOAllRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_aaDORDAVIOFundCALSAVOAllRowDeleting(Me, New tbl_aaDORDAVIOFundCALSAVOAllRowChangeEvent(CType(e.Row,tbl_aaDORDAVIOFundCALSAVOAllRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetbl_aaDORDAVIOFundCALSAVOAllRow(ByVal row As tbl_aaDORDAVIOFundCALSAVOAllRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
