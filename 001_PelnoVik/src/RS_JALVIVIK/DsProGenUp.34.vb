' Builds the column schema of one typed table inside a partial typed DataSet and gives callers a
' way to make rows that match that schema. InitClass creates each DataColumn, keeps it in a
' matching field, and appends it to the base Columns collection, so the order of these calls sets
' every column's ordinal. After all columns exist it applies the non-null and maximum-length
' rules. NewpBoAAAUPricingTrnSelectFundUPListByDateRow depends on that schema being in place,
' because the rows it returns carry one slot per column. Option Strict Off lets the file use
' implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class pBoAAAUPricingTrnSelectFundUPListByDateDataTable
            Inherits TypedTableBase(Of pBoAAAUPricingTrnSelectFundUPListByDateRow)
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this method by default. Each column
            ''' is created in a fixed order and appended at once, so a column's ordinal equals its
            ''' position here. Inserting or reordering a line shifts the ordinals of every later
            ''' column and breaks any code that reads columns by index instead of by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The column name is the key for name lookups, XML read and write, and fill
                ' mapping. Nothing as the expression makes it a plain stored column, and
                ' MappingType.Element writes it as a child element in XML. This column is ordinal
                ' 0.
                Me.columnForeignFlag = New DataColumn("ForeignFlag", GetType(Short), Nothing, MappingType.Element)
                ' The column is kept in the field before it is added, so the field and the
                ' collection entry are the same object. Column names must be unique in the table,
                ' and adding an exact duplicate name throws DuplicateNameException.
                MyBase.Columns.Add(Me.columnForeignFlag)
                ' Ordinal 1. This is a string column whose length limit is set further down, after
                ' all columns exist.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Ordinal 2, and the string column with the second-largest fixed limit set below.
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                ' Short maps to Int16, so values outside -32768 to 32767 cannot be stored here.
                Me.columnUTFlag = New DataColumn("UTFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                ' Integer column, ordinal 4. It is one of the few non-nullable columns, and the
                ' rule is applied after all columns are added.
                Me.columnFundCycle = New DataColumn("FundCycle", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCycle)
                ' Ordinal 5. Date in Visual Basic is System.DateTime, so this column stores a date
                ' together with a time of day.
                Me.columnqValDate = New DataColumn("qValDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqValDate)
                Me.columnFrequency = New DataColumn("Frequency", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnLastValDate = New DataColumn("LastValDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLastValDate)
                ' Most numeric columns from here on use Decimal, which keeps base-10 amounts
                ' exact. With Option Strict Off, a Double assigned to a row value can still be
                ' converted without an explicit cast.
                Me.columnBuyPrice = New DataColumn("BuyPrice", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyPrice)
                Me.columnSellPrice = New DataColumn("SellPrice", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSellPrice)
                Me.columnValPrice = New DataColumn("ValPrice", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValPrice)
                ' This column and its counterpart without the BF suffix appear as separate Decimal
                ' columns. The same pairing recurs for fees and charges further down, and each
                ' member of a pair is stored independently.
                Me.columnValPriceBF = New DataColumn("ValPriceBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValPriceBF)
                Me.columnValPriceB4Dist = New DataColumn("ValPriceB4Dist", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValPriceB4Dist)
                Me.columnSecReturn = New DataColumn("SecReturn", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSecReturn)
                Me.columnBenchReturn = New DataColumn("BenchReturn", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBenchReturn)
                Me.columnPriceChange = New DataColumn("PriceChange", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceChange)
                ' This Decimal column and PriceChange sit next to each other, but the table holds
                ' no expression linking them. Any relation between the two values has to be set by
                ' whoever fills the row.
                Me.columnPriceChangeChk = New DataColumn("PriceChangeChk", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceChangeChk)
                Me.columnCshFXNGainBF = New DataColumn("CshFXNGainBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCshFXNGainBF)
                Me.columnCshFXNGain = New DataColumn("CshFXNGain", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCshFXNGain)
                Me.columnTranPnL = New DataColumn("TranPnL", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPnL)
                Me.columnUnrealisedGains = New DataColumn("UnrealisedGains", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGains)
                ' This column and NAV are separate columns. No computed column ties NAVBF to NAV,
                ' so both values must be supplied by whoever fills the row.
                Me.columnNAVBF = New DataColumn("NAVBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVBF)
                Me.columnManJournal = New DataColumn("ManJournal", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnManJournal)
                ' CheckZero and the later Check columns are stored values, not expressions,
                ' because the expression argument is Nothing in each of them.
                Me.columnCheckZero = New DataColumn("CheckZero", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckZero)
                Me.columnFaceValueBF = New DataColumn("FaceValueBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValueBF)
                Me.columnFaceValue = New DataColumn("FaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValue)
                Me.columnFaceValueTran = New DataColumn("FaceValueTran", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValueTran)
                Me.columnSecCostBF = New DataColumn("SecCostBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSecCostBF)
                Me.columnSecCost = New DataColumn("SecCost", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSecCost)
                Me.columnSecCostTran = New DataColumn("SecCostTran", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSecCostTran)
                ' Decimal, like CheckTB, CheckBS and CheckBFTB after it. CheckVal is the one Check
                ' column typed differently.
                Me.columnCheckZeroAll = New DataColumn("CheckZeroAll", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckZeroAll)
                Me.columnCheckTB = New DataColumn("CheckTB", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckTB)
                Me.columnCheckBS = New DataColumn("CheckBS", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckBS)
                Me.columnCheckBFTB = New DataColumn("CheckBFTB", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckBFTB)
                ' Integer, not Decimal. Code that reads Check columns generically must not assume
                ' one numeric type for all of them.
                Me.columnCheckVal = New DataColumn("CheckVal", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckVal)
                ' This column and TotalUnitsBF are separate Decimal values. The schema does not
                ' compute units created, reinvested, redeemed or bonus from them.
                Me.columnTotalUnits = New DataColumn("TotalUnits", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnits)
                Me.columnTotalUnitsBF = New DataColumn("TotalUnitsBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnitsBF)
                Me.columnUnitsCreated = New DataColumn("UnitsCreated", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsCreated)
                Me.columnUnitsReInvest = New DataColumn("UnitsReInvest", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsReInvest)
                Me.columnUnitsRedeem = New DataColumn("UnitsRedeem", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsRedeem)
                Me.columnUnitsBonus = New DataColumn("UnitsBonus", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsBonus)
                ' The Dollar columns follow the same order as the Units columns above (Created,
                ' Reinvest, Redeem, Bonus). The names differ in case, DollarReinvest against
                ' UnitsReInvest, so name lookups must use the exact spelling.
                Me.columnDollarCreated = New DataColumn("DollarCreated", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDollarCreated)
                Me.columnDollarReinvest = New DataColumn("DollarReinvest", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDollarReinvest)
                Me.columnDollarRedeem = New DataColumn("DollarRedeem", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDollarRedeem)
                Me.columnDollarBonus = New DataColumn("DollarBonus", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDollarBonus)
                ' GAV and NAV, and the asset and liability columns that follow, are all nullable
                ' Decimal columns with no constraints linking them.
                Me.columnGAV = New DataColumn("GAV", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGAV)
                Me.columnNAV = New DataColumn("NAV", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                ' The Loc and FXN columns come in pairs for equity and for bonds. Each is its own
                ' column, with no derived total.
                Me.columnEquityLoc = New DataColumn("EquityLoc", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEquityLoc)
                Me.columnEquityFXN = New DataColumn("EquityFXN", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEquityFXN)
                Me.columnBondLoc = New DataColumn("BondLoc", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBondLoc)
                Me.columnBondFXN = New DataColumn("BondFXN", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBondFXN)
                Me.columnTrusts = New DataColumn("Trusts", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusts)
                Me.columnRepo = New DataColumn("Repo", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRepo)
                Me.columnCash = New DataColumn("Cash", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCash)
                Me.columnDevMV = New DataColumn("DevMV", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDevMV)
                Me.columnOthersMV = New DataColumn("OthersMV", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthersMV)
                Me.columnCashFX = New DataColumn("CashFX", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFX)
                Me.columnTradeCreditor = New DataColumn("TradeCreditor", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeCreditor)
                Me.columnMngtDebtor = New DataColumn("MngtDebtor", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMngtDebtor)
                Me.columnTradeDebtor = New DataColumn("TradeDebtor", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDebtor)
                Me.columnMngtCreditor = New DataColumn("MngtCreditor", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMngtCreditor)
                ' This column and the debtor and creditor columns around it are plain nullable
                ' Decimals. A row may carry DBNull in any of them.
                Me.columnDivAccrual = New DataColumn("DivAccrual", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDivAccrual)
                Me.columnDivTaxRec = New DataColumn("DivTaxRec", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDivTaxRec)
                Me.columnOthDebtor = New DataColumn("OthDebtor", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthDebtor)
                Me.columnOthCreditor = New DataColumn("OthCreditor", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthCreditor)
                Me.columnProTax = New DataColumn("ProTax", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnProTax)
                Me.columnProDefTax = New DataColumn("ProDefTax", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnProDefTax)
                Me.columnProDistri = New DataColumn("ProDistri", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnProDistri)
                Me.columnOthers = New DataColumn("Others", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthers)
                ' SumCF is a stored column, not an aggregate expression. It does not update when
                ' the columns before it change.
                Me.columnSumCF = New DataColumn("SumCF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSumCF)
                ' The six fee columns with the BF suffix come first, in the same fee order as the
                ' six non-BF columns after them (Mng, MngRebate, Trustee, Auditor, Custodian,
                ' Brokerage). Matching members of the two groups sit six positions apart.
                Me.columnMngFeeBF = New DataColumn("MngFeeBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeBF)
                Me.columnMngRebateBF = New DataColumn("MngRebateBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMngRebateBF)
                Me.columnTrusteeFeeBF = New DataColumn("TrusteeFeeBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeBF)
                Me.columnAuditorFeeBF = New DataColumn("AuditorFeeBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAuditorFeeBF)
                Me.columnCustodianFeeBF = New DataColumn("CustodianFeeBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeBF)
                Me.columnBrokerageFeeBF = New DataColumn("BrokerageFeeBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFeeBF)
                ' The first of the six non-BF fee columns. Its BF partner is MngFeeBF, six
                ' ordinals earlier.
                Me.columnMngFee = New DataColumn("MngFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFee)
                Me.columnMngRebate = New DataColumn("MngRebate", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMngRebate)
                Me.columnTrusteeFee = New DataColumn("TrusteeFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFee)
                Me.columnAuditorFee = New DataColumn("AuditorFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAuditorFee)
                Me.columnCustodianFee = New DataColumn("CustodianFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFee)
                Me.columnBrokerageFee = New DataColumn("BrokerageFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFee)
                ' Tax amounts are Decimal. TaxAggregrateGrossInc keeps that exact spelling, so
                ' name lookups must match it.
                Me.columnTaxAllowExp = New DataColumn("TaxAllowExp", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAllowExp)
                Me.columnTaxGrossIncomeChrg = New DataColumn("TaxGrossIncomeChrg", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxGrossIncomeChrg)
                Me.columnTaxAggregrateGrossInc = New DataColumn("TaxAggregrateGrossInc", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAggregrateGrossInc)
                Me.columnTaxInc = New DataColumn("TaxInc", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxInc)
                Me.columnTaxIncToday = New DataColumn("TaxIncToday", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxIncToday)
                Me.columnTaxDefToday = New DataColumn("TaxDefToday", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxDefToday)
                Me.columnFXDivDebtors = New DataColumn("FXDivDebtors", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFXDivDebtors)
                Me.columnFXDebtors = New DataColumn("FXDebtors", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFXDebtors)
                Me.columnFXCreditors = New DataColumn("FXCreditors", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFXCreditors)
                ' TaxRate is numeric. Several fee rate columns below are strings instead, so rates
                ' in this table are not all one type.
                Me.columnTaxRate = New DataColumn("TaxRate", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                ' A rate stored as String, up to 300 characters. Reading it as a number needs
                ' parsing, and text that is not numeric is allowed by the column.
                Me.columnMngFeeRate = New DataColumn("MngFeeRate", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeRate)
                Me.columnTrusteeFeeRate = New DataColumn("TrusteeFeeRate", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeRate)
                Me.columnAuditorFeeAmt = New DataColumn("AuditorFeeAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAuditorFeeAmt)
                Me.columnCustodianFeeRate = New DataColumn("CustodianFeeRate", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeRate)
                Me.columnBrokerageFeeRate = New DataColumn("BrokerageFeeRate", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFeeRate)
                ' OtherFeeAmt and AuditorFeeAmt are Decimal amounts, while their neighbouring Rate
                ' columns are String.
                Me.columnOtherFeeAmt = New DataColumn("OtherFeeAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherFeeAmt)
                Me.columnMinTrusteeFeeAmt = New DataColumn("MinTrusteeFeeAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMinTrusteeFeeAmt)
                Me.columnBenchmarkIndex = New DataColumn("BenchmarkIndex", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBenchmarkIndex)
                ' Decimal column. Nothing in the schema derives it from BuyPrice and SellPrice.
                Me.columnBuySellDiff = New DataColumn("BuySellDiff", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuySellDiff)
                ' FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod, CloseFlag and
                ' DistriStatus are short strings. Each gets the same 5-character limit below.
                Me.columnFeeCalcMethod = New DataColumn("FeeCalcMethod", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeCalcMethod)
                Me.columnTaxCalcMethod = New DataColumn("TaxCalcMethod", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxCalcMethod)
                Me.columnRebateMethod = New DataColumn("RebateMethod", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRebateMethod)
                Me.columnUnitCreationMethod = New DataColumn("UnitCreationMethod", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitCreationMethod)
                ' Integer lag values. This one and UnitCancellationSettLag are nullable, so
                ' readers must handle DBNull.
                Me.columnUnitCreationSettLag = New DataColumn("UnitCreationSettLag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitCreationSettLag)
                Me.columnUnitCancellationSettLag = New DataColumn("UnitCancellationSettLag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitCancellationSettLag)
                ' Stored as a string, not a Boolean or Short, even though it is named as a flag.
                Me.columnCloseFlag = New DataColumn("CloseFlag", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseFlag)
                ' Integer column. It can be DBNull when no value is supplied.
                Me.columnPubPriceRnding = New DataColumn("PubPriceRnding", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPubPriceRnding)
                ' Ovr columns are separate from the fee columns they sit beside. Both values are
                ' stored, and the schema does not pick one over the other.
                Me.columnOvrMngFee = New DataColumn("OvrMngFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrMngFee)
                Me.columnOvrMngRebate = New DataColumn("OvrMngRebate", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrMngRebate)
                ' The trailing 1 keeps this name distinct from TrusteeFee, which already exists.
                ' CustodianFee1 and TaxDefToday1 follow the same pattern, and reusing the exact
                ' earlier name would throw on Add.
                Me.columnTrusteeFee1 = New DataColumn("TrusteeFee1", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFee1)
                Me.columnCustodianFee1 = New DataColumn("CustodianFee1", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFee1)
                Me.columnOvrTaxIncToday = New DataColumn("OvrTaxIncToday", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrTaxIncToday)
                ' Distinct from TaxDefToday only by the trailing 1. Code that reads by name must
                ' pick the intended one.
                Me.columnTaxDefToday1 = New DataColumn("TaxDefToday1", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxDefToday1)
                Me.columnDistriStatus = New DataColumn("DistriStatus", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDistriStatus)
                ' String column whose length limit is set to Integer.MaxValue below.
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                ' DateTime column with no default value. A new row holds DBNull here until a value
                ' is set.
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The OthCharges1 and OthCharges2 columns follow the same pattern as the fees
                ' above, with a charge, a rate, an Ovr and a BF column for each.
                Me.columnOthCharges1 = New DataColumn("OthCharges1", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthCharges1)
                Me.columnOthCharges2 = New DataColumn("OthCharges2", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthCharges2)
                Me.columnLicensesFees = New DataColumn("LicensesFees", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLicensesFees)
                Me.columnGSTRevCharge = New DataColumn("GSTRevCharge", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRevCharge)
                ' String rate with a 300-character limit, unlike OthCharges2Rate right after it,
                ' which is Decimal.
                Me.columnOthCharges1Rate = New DataColumn("OthCharges1Rate", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthCharges1Rate)
                ' Decimal, so this rate cannot share parsing logic with OthCharges1Rate, which is
                ' String.
                Me.columnOthCharges2Rate = New DataColumn("OthCharges2Rate", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthCharges2Rate)
                Me.columnLicenseFeeRate = New DataColumn("LicenseFeeRate", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLicenseFeeRate)
                ' Decimal. LicenseFeeRate, just before it, is String.
                Me.columnGSTFeeRate = New DataColumn("GSTFeeRate", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTFeeRate)
                ' An Ovr counterpart for the auditor fee and each of the other charges. Each one
                ' is a separate nullable Decimal.
                Me.columnOvrAuditorFee = New DataColumn("OvrAuditorFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrAuditorFee)
                Me.columnOvrOthCharges1 = New DataColumn("OvrOthCharges1", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrOthCharges1)
                Me.columnOvrOthCharges2 = New DataColumn("OvrOthCharges2", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrOthCharges2)
                Me.columnOvrLicenseFee = New DataColumn("OvrLicenseFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrLicenseFee)
                Me.columnOvrGSTRevCharge = New DataColumn("OvrGSTRevCharge", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrGSTRevCharge)
                Me.columnOthCharges1BF = New DataColumn("OthCharges1BF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthCharges1BF)
                Me.columnOthCharges2BF = New DataColumn("OthCharges2BF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthCharges2BF)
                Me.columnLicensesFeesBF = New DataColumn("LicensesFeesBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLicensesFeesBF)
                Me.columnGSTRevChargeBF = New DataColumn("GSTRevChargeBF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRevChargeBF)
                Me.columnOvrBrokerageFee = New DataColumn("OvrBrokerageFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrBrokerageFee)
                ' Short column, and one of the six made non-nullable below.
                Me.columnUPMultiClassType = New DataColumn("UPMultiClassType", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUPMultiClassType)
                Me.columnOthCharges3 = New DataColumn("OthCharges3", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthCharges3)
                ' OthCharges3, AUMCharges1 and AUMCharges2 each get a charge, an Ovr, a GST
                ' amount, a GST flag and a BF column, added group by group in that charge order.
                Me.columnAUMCharges1 = New DataColumn("AUMCharges1", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAUMCharges1)
                Me.columnAUMCharges2 = New DataColumn("AUMCharges2", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAUMCharges2)
                Me.columnOvrOthCharges3 = New DataColumn("OvrOthCharges3", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrOthCharges3)
                Me.columnOvrAUMCharges1 = New DataColumn("OvrAUMCharges1", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrAUMCharges1)
                Me.columnOvrAUMCharges2 = New DataColumn("OvrAUMCharges2", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrAUMCharges2)
                ' GST amounts for the three newest charges, in the same order as the charge
                ' columns above.
                Me.columnGSTOthCharges3 = New DataColumn("GSTOthCharges3", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTOthCharges3)
                Me.columnGSTAUMCharges1 = New DataColumn("GSTAUMCharges1", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAUMCharges1)
                Me.columnGSTAUMCharges2 = New DataColumn("GSTAUMCharges2", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAUMCharges2)
                ' Boolean flags that are nullable, so a row can hold True, False or DBNull. Code
                ' reading them must treat DBNull separately from False.
                Me.columnGSTFlagOthCharges3 = New DataColumn("GSTFlagOthCharges3", GetType(Boolean), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTFlagOthCharges3)
                Me.columnGSTFlagAUMCharges1 = New DataColumn("GSTFlagAUMCharges1", GetType(Boolean), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTFlagAUMCharges1)
                Me.columnGSTFlagAUMCharges2 = New DataColumn("GSTFlagAUMCharges2", GetType(Boolean), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTFlagAUMCharges2)
                ' The last three columns. AUMCharges2BF is the final column at ordinal 152, which
                ' makes 153 columns in all.
                Me.columnOthCharges3BF = New DataColumn("OthCharges3BF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthCharges3BF)
                Me.columnAUMCharges1BF = New DataColumn("AUMCharges1BF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAUMCharges1BF)
                Me.columnAUMCharges2BF = New DataColumn("AUMCharges2BF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAUMCharges2BF)
                ' Constraints are applied only after every column exists. A row added to the table
                ' while this column still holds DBNull makes the add fail with
                ' NoNullAllowedException.
                Me.columnForeignFlag.AllowDBNull = false
                ' This column is both non-nullable and length-limited, so it must be set and must
                ' fit within the limit on the next line.
                Me.columnqFundCode.AllowDBNull = false
                ' Assigning a string longer than MaxLength throws ArgumentException. For example,
                ' a 16-character code fails and a 15-character code is accepted.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.AllowDBNull = false
                ' FundName is also non-nullable, with a limit of 350 characters.
                Me.columnFundName.MaxLength = 350
                Me.columnUTFlag.AllowDBNull = false
                Me.columnFundCycle.AllowDBNull = false
                ' All four fee rate strings get the same 300-character limit. Numeric and Date
                ' columns get no MaxLength, because it applies only to string columns.
                Me.columnMngFeeRate.MaxLength = 300
                Me.columnTrusteeFeeRate.MaxLength = 300
                Me.columnCustodianFeeRate.MaxLength = 300
                Me.columnBrokerageFeeRate.MaxLength = 300
                ' At most 20 characters.
                Me.columnBenchmarkIndex.MaxLength = 20
                ' A limit of 5 for each of the six short method and flag strings, so a 6-character
                ' value throws on assignment.
                Me.columnFeeCalcMethod.MaxLength = 5
                Me.columnTaxCalcMethod.MaxLength = 5
                Me.columnRebateMethod.MaxLength = 5
                Me.columnUnitCreationMethod.MaxLength = 5
                Me.columnCloseFlag.MaxLength = 5
                Me.columnDistriStatus.MaxLength = 5
                ' Integer.MaxValue, which in practice removes the length check for this column.
                Me.columnRemarks.MaxLength = 2147483647
                ' At most 20 characters.
                Me.columnKeyInBy.MaxLength = 20
                Me.columnOthCharges1Rate.MaxLength = 300
                Me.columnLicenseFeeRate.MaxLength = 300
                ' UPMultiClassType is the last of six non-nullable columns, with ForeignFlag,
                ' qFundCode, FundName, UTFlag and FundCycle. No default values are set, so a new
                ' row must have all six assigned before it is added.
                Me.columnUPMultiClassType.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Creates a row with the table's full column layout without adding it to Rows. The
            ''' caller fills it, then adds it. Until then it is detached, and none of the non-null
            ''' checks have run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAUPricingTrnSelectFundUPListByDateRow() As pBoAAAUPricingTrnSelectFundUPListByDateRow
                ' NewRow builds the row through the table, and CType narrows it to the typed row
                ' class. The cast succeeds only if the table produces that row type. Otherwise it
                ' throws InvalidCastException.
                Return CType(Me.NewRow,pBoAAAUPricingTrnSelectFundUPListByDateRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
