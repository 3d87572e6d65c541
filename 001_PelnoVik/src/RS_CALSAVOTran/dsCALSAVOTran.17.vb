' Defines the column schema of the aaDORDAVIOFundCalsavo table inside the dsCALSAVOTran typed
' DataSet. InitClass first creates each DataColumn with its name and .NET type and appends it to
' the table's column collection in a fixed order. It then applies the rules the table enforces
' whenever rows are added or edited: a primary key on qFundCode, a non-null rule on every column
' except ValidFrom and ValidTo, a maximum length on every String column, and read-only status for
' ValidFrom and ValidTo. All columns must exist before the key constraint is added, because a
' constraint can only reference columns already in the table.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel


Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOTran
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOFundCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundCalsavoRow)
            
            ''' <summary>
            ''' Builds the schema in two passes: it constructs and appends every column, then sets
            ''' the key constraint and the per-column rules. It assigns the column fields that the
            ''' table's other members read, so those fields stay Nothing until it has run. Running
            ''' it a second time on the same table would fail on the first Columns.Add, because the
            ''' collection throws DuplicateNameException for a column name it already holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built with an expression of Nothing, so it stores values instead
                ' of computing them. MappingType.Element makes WriteXml write the column as a
                ' child element of each row element, and ReadXml reads it back by that same name.
                ' qFundCode is added first and gets ordinal 0, FundPrefix 1, FundPrefixMap 2, and
                ' so on; ItemArray and index-based access follow this order.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Adding the column through MyBase.Columns fixes its ordinal and ties it to this
                ' table. A DataColumn can belong to only one table, so adding one of these column
                ' objects to another DataTable throws.
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Inserting a new column anywhere but the end shifts the ordinal of every later
                ' column, which breaks any code that reads rows by position or by ItemArray index.
                Me.columnFundPrefix = New Global.System.Data.DataColumn("FundPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefix)
                Me.columnFundPrefixMap = New Global.System.Data.DataColumn("FundPrefixMap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefixMap)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundDesc)
                ' BNDSource and the three Source columns after it are Short (Int16), so they hold
                ' -32768 to 32767. Assigning 40000 cannot be converted to Int16, so the DataColumn
                ' rejects it with an ArgumentException rather than truncating it.
                Me.columnBNDSource = New Global.System.Data.DataColumn("BNDSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBNDSource)
                Me.columnEQTSource = New Global.System.Data.DataColumn("EQTSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQTSource)
                Me.columnDEVSource = New Global.System.Data.DataColumn("DEVSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEVSource)
                Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXSource)
                ' FundCurrency is plain text here, and its only shape rule is the three-character
                ' limit applied further down.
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
                ' ADI and ADINo are both String columns, so a numeric-looking ADINo is kept as
                ' text. Leading zeros survive, and sorting compares characters, not numbers.
                Me.columnADI = New Global.System.Data.DataColumn("ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnADI)
                Me.columnADINo = New Global.System.Data.DataColumn("ADINo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnADINo)
                Me.columnEqtMonitorFlag = New Global.System.Data.DataColumn("EqtMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEqtMonitorFlag)
                Me.columnBndMonitorFlag = New Global.System.Data.DataColumn("BndMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndMonitorFlag)
                ' FundPaidUpCapital is stored as Double, a binary floating type, so a decimal
                ' fraction such as 0.1 is held only approximately. InitOffPrice, further down, is
                ' the one Decimal column in the table.
                Me.columnFundPaidUpCapital = New Global.System.Data.DataColumn("FundPaidUpCapital", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPaidUpCapital)
                Me.columnMgsFlag = New Global.System.Data.DataColumn("MgsFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMgsFlag)
                Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                ' FinanceYrStart is the first of the Date columns. Like the others except
                ' ValidFrom and ValidTo, it is made non-null below, so a row needs a real date
                ' here before it can be added.
                Me.columnFinanceYrStart = New Global.System.Data.DataColumn("FinanceYrStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFinanceYrStart)
                Me.columnFinanceYrEnd = New Global.System.Data.DataColumn("FinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFinanceYrEnd)
                Me.columnNomFinanceYrEnd = New Global.System.Data.DataColumn("NomFinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNomFinanceYrEnd)
                Me.columnInactiveDate = New Global.System.Data.DataColumn("InactiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactiveDate)
                Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                Me.columnqCshCPGroup = New Global.System.Data.DataColumn("qCshCPGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshCPGroup)
                ' MaxTenor is Integer (Int32), unlike the Short columns around it. Its value comes
                ' back boxed as Int32, so DirectCast(value, Short) throws InvalidCastException
                ' even for a small number such as 30, while CShort or CType converts it.
                Me.columnMaxTenor = New Global.System.Data.DataColumn("MaxTenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaxTenor)
                Me.columnSMFIslamic = New Global.System.Data.DataColumn("SMFIslamic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSMFIslamic)
                Me.columnLimitGrp = New Global.System.Data.DataColumn("LimitGrp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLimitGrp)
                Me.columnPrintPageFlag = New Global.System.Data.DataColumn("PrintPageFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrintPageFlag)
                ' The column name starts with a digit, which a VB identifier cannot. The field is
                ' therefore named column7DLimit, and the two extended properties record the field
                ' name and the column name side by side as metadata. They do not change how the
                ' column stores or checks values.
                Me.column7DLimit = New Global.System.Data.DataColumn("7DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                Me.column7DLimit.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7DLimit")
                Me.column7DLimit.ExtendedProperties.Add("Generator_UserColumnName", "7DLimit")
                MyBase.Columns.Add(Me.column7DLimit)
                ' Same pattern as 7DLimit. A row indexed by name must use the string "31DLimit",
                ' because that is the column's actual name, not the field name column31DLimit.
                Me.column31DLimit = New Global.System.Data.DataColumn("31DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                Me.column31DLimit.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column31DLimit")
                Me.column31DLimit.ExtendedProperties.Add("Generator_UserColumnName", "31DLimit")
                MyBase.Columns.Add(Me.column31DLimit)
                ' CreditLimit is Short, unlike 7DLimit and 31DLimit just above, which are Double.
                ' It cannot hold a fraction, so a fractional value is converted to a whole number
                ' when stored, not kept.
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
                ' FundSortIndex is Integer. The table itself applies no ordering, so any sort on
                ' this column has to be asked for through a view, Select or the caller.
                Me.columnFundSortIndex = New Global.System.Data.DataColumn("FundSortIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundSortIndex)
                Me.columnSpecialValuation = New Global.System.Data.DataColumn("SpecialValuation", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSpecialValuation)
                ' ManagementFee, and TrusteeFee after it, are String columns limited to 5
                ' characters below. "1.500" fits, but "12.345" (six characters) is rejected on
                ' assignment.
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
                ' StampDutyFlag, Islamic, ValuationMethod and FundCycle are Integer, while
                ' FWDValuMethod between them is Short. Code that reads these columns must cast
                ' each to its own type.
                Me.columnStampDutyFlag = New Global.System.Data.DataColumn("StampDutyFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDutyFlag)
                Me.columnIslamic = New Global.System.Data.DataColumn("Islamic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamic)
                Me.columnValuationMethod = New Global.System.Data.DataColumn("ValuationMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValuationMethod)
                Me.columnFWDValuMethod = New Global.System.Data.DataColumn("FWDValuMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFWDValuMethod)
                Me.columnFundCycle = New Global.System.Data.DataColumn("FundCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCycle)
                Me.columnqModalCode = New Global.System.Data.DataColumn("qModalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqModalCode)
                Me.columnBondProcess = New Global.System.Data.DataColumn("BondProcess", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBondProcess)
                Me.columnBondTrnMethod = New Global.System.Data.DataColumn("BondTrnMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBondTrnMethod)
                Me.columnEQTProcess = New Global.System.Data.DataColumn("EQTProcess", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQTProcess)
                ' ExtBnkAcc is text, with a 30-character limit set below.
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
                ' KeyInDate and KeyInBy are both made non-null below, so every row needs a date
                ' and a text value here before it is added.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' ExpFlag is one of four Boolean columns, together with GSTExpFlag, SkipLimitCheck
                ' and IncPurificationFlag. Every other column whose name ends in Flag is Short or
                ' Integer. Under Option Strict Off, comparing such a column holding 1 with True
                ' converts True to -1, so the comparison is False.
                Me.columnExpFlag = New Global.System.Data.DataColumn("ExpFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpFlag)
                Me.columnGSTExpFlag = New Global.System.Data.DataColumn("GSTExpFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTExpFlag)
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
                ' InitOffPrice is the only Decimal column, so it keeps exact base-10 values.
                ' Assigning a Double such as 0.1 converts it on the way in.
                Me.columnInitOffPrice = New Global.System.Data.DataColumn("InitOffPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInitOffPrice)
                Me.columnqStrategyCode = New Global.System.Data.DataColumn("qStrategyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStrategyCode)
                Me.columnSkipAmortAccre = New Global.System.Data.DataColumn("SkipAmortAccre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSkipAmortAccre)
                Me.columnIncPurificationFlag = New Global.System.Data.DataColumn("IncPurificationFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncPurificationFlag)
                Me.columnUPMultiClassType = New Global.System.Data.DataColumn("UPMultiClassType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPMultiClassType)
                Me.columnRiskFactor = New Global.System.Data.DataColumn("RiskFactor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRiskFactor)
                ' ShadowFlag and ExchangeGnLFlag are Short columns, while MirrorMstFund between
                ' them is a String limited to 15 characters, the same limit as qFundCode.
                Me.columnShadowFlag = New Global.System.Data.DataColumn("ShadowFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShadowFlag)
                Me.columnMirrorMstFund = New Global.System.Data.DataColumn("MirrorMstFund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMirrorMstFund)
                Me.columnExchangeGnLFlag = New Global.System.Data.DataColumn("ExchangeGnLFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchangeGnLFlag)
                Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                Me.columnqCshInvType = New Global.System.Data.DataColumn("qCshInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshInvType)
                Me.columnqBndInvType = New Global.System.Data.DataColumn("qBndInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBndInvType)
                Me.columnqEqtInvType = New Global.System.Data.DataColumn("qEqtInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEqtInvType)
                ' EOYRolloverGraceMth is Short and CshAccruedValuation is Integer, so they follow
                ' the same range and cast rules as the other Short and Integer columns.
                Me.columnEOYRolloverGraceMth = New Global.System.Data.DataColumn("EOYRolloverGraceMth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEOYRolloverGraceMth)
                Me.columnCshAccruedValuation = New Global.System.Data.DataColumn("CshAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshAccruedValuation)
                Me.columnPricingCurrency = New Global.System.Data.DataColumn("PricingCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPricingCurrency)
                Me.columnAmortMethod = New Global.System.Data.DataColumn("AmortMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortMethod)
                Me.columnAgentCode = New Global.System.Data.DataColumn("AgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnLastMailDate = New Global.System.Data.DataColumn("LastMailDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMailDate)
                Me.columnMailFlag = New Global.System.Data.DataColumn("MailFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailFlag)
                Me.columnWithdrawalFlag = New Global.System.Data.DataColumn("WithdrawalFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWithdrawalFlag)
                Me.columnPerfFeeFreq = New Global.System.Data.DataColumn("PerfFeeFreq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeFreq)
                Me.columnPerfFeeRate = New Global.System.Data.DataColumn("PerfFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeRate)
                Me.columnBaseFundCode = New Global.System.Data.DataColumn("BaseFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseFundCode)
                Me.columnBndAccIntCalc = New Global.System.Data.DataColumn("BndAccIntCalc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndAccIntCalc)
                Me.columnCPAccIntCalc = New Global.System.Data.DataColumn("CPAccIntCalc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPAccIntCalc)
                Me.columnLicenseAgent = New Global.System.Data.DataColumn("LicenseAgent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLicenseAgent)
                ' ValidFrom and ValidTo are the only columns never given AllowDBNull = false, so
                ' they alone may hold DBNull. The settings at the end make them read-only instead.
                Me.columnValidFrom = New Global.System.Data.DataColumn("ValidFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValidFrom)
                Me.columnValidTo = New Global.System.Data.DataColumn("ValidTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValidTo)
                Me.columnLastAccCloseDate = New Global.System.Data.DataColumn("LastAccCloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastAccCloseDate)
                ' The third argument, True, makes this unique constraint the table's primary key.
                ' Rows.Find can then locate a row by its qFundCode value; without a key, Find
                ' throws MissingPrimaryKeyException. A second row with an existing code throws
                ' ConstraintException on Rows.Add. With the default CaseSensitive of False, "ab1"
                ' and "AB1" count as the same key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, true))
                ' A primary key already forbids DBNull, and this flag states that rule on the
                ' column too. A row that reaches Rows.Add with DBNull in qFundCode throws
                ' NoNullAllowedException.
                Me.columnqFundCode.AllowDBNull = false
                ' This repeats the rule already enforced by Constraint1 and does not loosen it.
                ' Setting Unique to False later would remove that constraint, and with it the
                ' primary key.
                Me.columnqFundCode.Unique = true
                ' No stored qFundCode can be longer than 15 characters, so a longer key passed to
                ' Rows.Find never matches a row. FundPrefix, qManagerCode, qCshCPGroup, IC,
                ' MirrorMstFund and BaseFundCode carry the same 15-character limit.
                Me.columnqFundCode.MaxLength = 15
                ' From here on each column is made non-null, and no DefaultValue is set. A row
                ' from NewRow therefore starts with DBNull in all of these columns, and each one
                ' must be assigned before Rows.Add, or the add throws NoNullAllowedException.
                Me.columnFundPrefix.AllowDBNull = false
                Me.columnFundPrefix.MaxLength = 15
                Me.columnFundPrefixMap.AllowDBNull = false
                ' FundPrefixMap allows 20 characters against FundPrefix's 15. A 20-character
                ' FundPrefixMap value copied into FundPrefix is rejected.
                Me.columnFundPrefixMap.MaxLength = 20
                Me.columnFundName.AllowDBNull = false
                ' FundName and FundDesc share the largest limit in the table, 350 characters.
                ' Every other String column here allows at most 150.
                Me.columnFundName.MaxLength = 350
                Me.columnFundDesc.AllowDBNull = false
                Me.columnFundDesc.MaxLength = 350
                ' Non-string columns get only the non-null rule. MaxLength is set only on String
                ' columns, which are the columns where DataColumn enforces it.
                Me.columnBNDSource.AllowDBNull = false
                Me.columnEQTSource.AllowDBNull = false
                Me.columnDEVSource.AllowDBNull = false
                Me.columnFXSource.AllowDBNull = false
                Me.columnFundCurrency.AllowDBNull = false
                ' Three-character limit, the same as ForeignLiquidityCurr and PricingCurrency.
                ' "ABC" fits, while "ABCD" makes the assignment throw ArgumentException before the
                ' value reaches the row.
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
                ' FundPaidUpCapital cannot be DBNull, so an unknown amount still needs an explicit
                ' number such as 0 before the row can be added.
                Me.columnFundPaidUpCapital.AllowDBNull = false
                Me.columnMgsFlag.AllowDBNull = false
                Me.columnqCDSAcc.AllowDBNull = false
                ' qCDSAcc is limited to 19 characters. A 20-character value is rejected on
                ' assignment, not cut short.
                Me.columnqCDSAcc.MaxLength = 19
                Me.columnFinanceYrStart.AllowDBNull = false
                Me.columnFinanceYrEnd.AllowDBNull = false
                Me.columnNomFinanceYrEnd.AllowDBNull = false
                ' InactiveDate cannot be DBNull, so a row must carry some date here whatever value
                ' the Inactive column holds.
                Me.columnInactiveDate.AllowDBNull = false
                Me.columnPlaceFlag.AllowDBNull = false
                Me.columnqCshCPGroup.AllowDBNull = false
                Me.columnqCshCPGroup.MaxLength = 15
                Me.columnMaxTenor.AllowDBNull = false
                Me.columnSMFIslamic.AllowDBNull = false
                Me.columnLimitGrp.AllowDBNull = false
                Me.columnPrintPageFlag.AllowDBNull = false
                ' Both digit-named limit columns are non-null Doubles, so a new row needs explicit
                ' numbers for 7DLimit and 31DLimit as well.
                Me.column7DLimit.AllowDBNull = false
                Me.column31DLimit.AllowDBNull = false
                Me.columnCreditLimit.AllowDBNull = false
                Me.columnqFundType.AllowDBNull = false
                Me.columnBndInLimit.AllowDBNull = false
                Me.columnInactive.AllowDBNull = false
                Me.columnqCompanyID.AllowDBNull = false
                ' qCompanyID allows 5 characters, so "ABCDE" is accepted and "ABCDEF" throws
                ' ArgumentException.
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
                ' qCity and qState allow only 5 characters each, much shorter than Address (150)
                ' and PostCode (16).
                Me.columnqCity.MaxLength = 5
                Me.columnPostCode.AllowDBNull = false
                Me.columnPostCode.MaxLength = 16
                Me.columnqState.AllowDBNull = false
                Me.columnqState.MaxLength = 5
                Me.columnqCountry.AllowDBNull = false
                ' qCountry, like FundCountryID further down, is limited to 2 characters, the
                ' smallest limit in the table.
                Me.columnqCountry.MaxLength = 2
                Me.columnEmail.AllowDBNull = false
                ' Email and Website share a 128-character limit, and Tel and Fax below share 150.
                Me.columnEmail.MaxLength = 128
                Me.columnWebsite.AllowDBNull = false
                Me.columnWebsite.MaxLength = 128
                Me.columnTel.AllowDBNull = false
                Me.columnTel.MaxLength = 150
                Me.columnFax.AllowDBNull = false
                Me.columnFax.MaxLength = 150
                ' IC is non-null text of at most 15 characters.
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
                Me.columnFWDValuMethod.AllowDBNull = false
                Me.columnFundCycle.AllowDBNull = false
                ' qModalCode allows 20 characters.
                Me.columnqModalCode.AllowDBNull = false
                Me.columnqModalCode.MaxLength = 20
                Me.columnBondProcess.AllowDBNull = false
                Me.columnBondTrnMethod.AllowDBNull = false
                Me.columnEQTProcess.AllowDBNull = false
                Me.columnExtBnkAcc.AllowDBNull = false
                Me.columnExtBnkAcc.MaxLength = 30
                Me.columnPayMgtFeeFlag.AllowDBNull = false
                Me.columnPayOthFeeFlag.AllowDBNull = false
                ' HiddenName1 and HiddenName2 allow 50 characters, and HiddenAdd1 to HiddenAdd3
                ' below allow 150 each, matching Address.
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
                ' The Boolean columns are non-null too, so each new row needs an explicit True or
                ' False in ExpFlag, GSTExpFlag, SkipLimitCheck and IncPurificationFlag.
                Me.columnExpFlag.AllowDBNull = false
                Me.columnGSTExpFlag.AllowDBNull = false
                Me.columnMonitorFlag.AllowDBNull = false
                Me.columnRollEOYFlag.AllowDBNull = false
                Me.columnSkipLimitCheck.AllowDBNull = false
                Me.columnFundCountryID.AllowDBNull = false
                Me.columnFundCountryID.MaxLength = 2
                Me.columnMaxPriceRise.AllowDBNull = false
                Me.columnMaxPriceFall.AllowDBNull = false
                Me.columnEndInitOffPeriod.AllowDBNull = false
                ' InitOffPrice cannot be DBNull, so a row needs a Decimal here even when
                ' EndInitOffPeriod is also being filled in.
                Me.columnInitOffPrice.AllowDBNull = false
                Me.columnqStrategyCode.AllowDBNull = false
                Me.columnqStrategyCode.MaxLength = 50
                Me.columnSkipAmortAccre.AllowDBNull = false
                Me.columnIncPurificationFlag.AllowDBNull = false
                Me.columnUPMultiClassType.AllowDBNull = false
                Me.columnRiskFactor.AllowDBNull = false
                Me.columnShadowFlag.AllowDBNull = false
                Me.columnMirrorMstFund.AllowDBNull = false
                Me.columnMirrorMstFund.MaxLength = 15
                Me.columnExchangeGnLFlag.AllowDBNull = false
                ' The four InvType columns share a 10-character limit.
                Me.columnqInvType.AllowDBNull = false
                Me.columnqInvType.MaxLength = 10
                Me.columnqCshInvType.AllowDBNull = false
                Me.columnqCshInvType.MaxLength = 10
                Me.columnqBndInvType.AllowDBNull = false
                Me.columnqBndInvType.MaxLength = 10
                Me.columnqEqtInvType.AllowDBNull = false
                Me.columnqEqtInvType.MaxLength = 10
                Me.columnEOYRolloverGraceMth.AllowDBNull = false
                Me.columnCshAccruedValuation.AllowDBNull = false
                Me.columnPricingCurrency.AllowDBNull = false
                Me.columnPricingCurrency.MaxLength = 3
                Me.columnAmortMethod.AllowDBNull = false
                Me.columnAgentCode.AllowDBNull = false
                Me.columnAgentCode.MaxLength = 50
                ' LastMailDate is non-null, so a row that has never been mailed still needs some
                ' date here.
                Me.columnLastMailDate.AllowDBNull = false
                Me.columnMailFlag.AllowDBNull = false
                Me.columnWithdrawalFlag.AllowDBNull = false
                Me.columnPerfFeeFreq.AllowDBNull = false
                Me.columnPerfFeeRate.AllowDBNull = false
                Me.columnBaseFundCode.AllowDBNull = false
                Me.columnBaseFundCode.MaxLength = 15
                Me.columnBndAccIntCalc.AllowDBNull = false
                Me.columnCPAccIntCalc.AllowDBNull = false
                ' LicenseAgent allows 100 characters, the same as ContactPerson.
                Me.columnLicenseAgent.AllowDBNull = false
                Me.columnLicenseAgent.MaxLength = 100
                ' On a row not yet added to the table, ValidFrom can still be set. Once the row
                ' belongs to the table, assigning it through the row throws ReadOnlyException.
                Me.columnValidFrom.ReadOnly = true
                ' ValidTo follows the same read-only rule as ValidFrom and stays nullable, so rows
                ' may hold DBNull in both columns.
                Me.columnValidTo.ReadOnly = true
                ' LastAccCloseDate is the last column added and the last one configured. It is
                ' non-null like the rest, which leaves ValidFrom and ValidTo as the only columns
                ' that accept DBNull.
                Me.columnLastAccCloseDate.AllowDBNull = false
            End Sub
            
        End Class
        
    End Class
    
End Namespace
