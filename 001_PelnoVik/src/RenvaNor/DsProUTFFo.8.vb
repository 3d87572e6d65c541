Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnDataTable
        Inherits System.Data.TypedTableBase(Of BoAAAUPricingTrnRow)
        
        ''' <summary>
        ''' Builds the column set of this table. Columns are appended in the order of the Add calls,
        ''' so each column's ordinal, and its slot in a row's ItemArray, is its position in this
        ''' list: qValDate is 0, qFundCode is 1 and LastValDate is 2. Code that reads or fills rows
        ''' by index depends on that order, so inserting or moving one Add call shifts every later
        ''' index. DebuggerNonUserCode makes the debugger step over this method when only user code
        ''' is debugged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The third argument is the column expression. It is Nothing here and for every other
            ' column, so no column is computed and every value must be supplied.
            ' MappingType.Element reads and writes each value as a child XML element named after
            ' the column. The names given in this method are therefore also the element names in
            ' the serialized data set, and renaming a column changes what is read and written.
            Me.columnqValDate = New System.Data.DataColumn("qValDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            ' MyBase.Columns.Add attaches the DataColumn object that columnqValDate refers to, not
            ' a copy, so the field and the table's collection name the same column. The
            ' AllowDBNull and MaxLength settings made later through the fields therefore take
            ' effect on the table's own column. Add raises DuplicateNameException when the
            ' collection already has a column of the same name, so a second run of this method on
            ' one table fails at this first Add.
            MyBase.Columns.Add(Me.columnqValDate)
            ' qFundCode gets ordinal 1 and is created here with no limits. Its 18-character
            ' MaxLength and its non-null rule come further down, after the key is declared. A
            ' change to this column's type or name has to be carried to those later lines and to
            ' the key constraint, which refers to it through its field.
            Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' LastValDate, at ordinal 2, plays no part in the key, so any number of rows for one
            ' fund may share a LastValDate. Date columns compare as full DateTime values, so two
            ' values on the same day with different times of day are unequal.
            Me.columnLastValDate = New System.Data.DataColumn("LastValDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValDate)
            ' Frequency, at ordinal 3, is a 32-bit Integer that holds -2147483648 to 2147483647. A
            ' value of another type is converted on assignment. One that cannot be converted, such
            ' as the text "abc", is refused with an ArgumentException that names the column and
            ' its expected type.
            Me.columnFrequency = New System.Data.DataColumn("Frequency", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            ' Prices and amounts use Decimal, which keeps base-10 values exactly. For example, 0.1
            ' + 0.2 gives exactly 0.3 here. The Double columns further down do not keep that
            ' property.
            Me.columnBuyPrice = New System.Data.DataColumn("BuyPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' BuyPrice sits at ordinal 4. A Decimal keeps 28 to 29 significant digits within about
            ' plus or minus 7.9 × 10^28, so a price such as 1.23456789 keeps all eight decimal
            ' places. Decimal arithmetic that goes past that range raises OverflowException
            ' instead of wrapping round.
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnSellPrice = New System.Data.DataColumn("SellPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' SellPrice, at ordinal 5, and BuyPrice are independent stored values. No expression
            ' or constraint in this method links them to each other or to BuySellDiff at ordinal
            ' 146, so any relation among the three has to be kept by the code that fills the row.
            MyBase.Columns.Add(Me.columnSellPrice)
            Me.columnValPrice = New System.Data.DataColumn("ValPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' The valuation prices take ordinals 6, 7 and 8 in the order ValPrice, ValPriceBF,
            ' ValPriceB4Dist. An ItemArray is matched to columns by position only, so one built by
            ' hand must list them in exactly this order.
            MyBase.Columns.Add(Me.columnValPrice)
            Me.columnValPriceBF = New System.Data.DataColumn("ValPriceBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValPriceBF)
            Me.columnValPriceB4Dist = New System.Data.DataColumn("ValPriceB4Dist", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValPriceB4Dist)
            Me.columnGrossPerfFeePrice = New System.Data.DataColumn("GrossPerfFeePrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossPerfFeePrice)
            ' HWM and HWMDate are ordinals 10 and 11, while OvrHWM and OvrHWMDate sit at 201 and
            ' 202 near the end of the list. The override pair lies 191 places after the base pair,
            ' for example 10 + 191 = 201. That distance holds for these two columns only;
            ' OvrBuyPrice at 172 is 168 places after BuyPrice at 4.
            Me.columnHWM = New System.Data.DataColumn("HWM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHWM)
            Me.columnHWMDate = New System.Data.DataColumn("HWMDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHWMDate)
            Me.columnSecReturn = New System.Data.DataColumn("SecReturn", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecReturn)
            Me.columnBenchReturn = New System.Data.DataColumn("BenchReturn", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenchReturn)
            ' PriceChange at 14 and PriceChangeChk at 15 are each stored, not computed. No column
            ' in this method has an expression, so assigning PriceChange leaves PriceChangeChk
            ' unchanged, and both must be filled before the row can be added.
            Me.columnPriceChange = New System.Data.DataColumn("PriceChange", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChange)
            Me.columnPriceChangeChk = New System.Data.DataColumn("PriceChangeChk", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChangeChk)
            ' CshFXNGainBF at 16 comes before CshFXNGain at 17, so here the brought-forward column
            ' is one index below its partner. For the valuation price the order is reversed:
            ' ValPriceBF at 7 follows ValPrice at 6.
            Me.columnCshFXNGainBF = New System.Data.DataColumn("CshFXNGainBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshFXNGainBF)
            Me.columnCshFXNGain = New System.Data.DataColumn("CshFXNGain", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshFXNGain)
            Me.columnTranPnL = New System.Data.DataColumn("TranPnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPnL)
            Me.columnUnrealisedGains = New System.Data.DataColumn("UnrealisedGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGains)
            Me.columnNAVBF = New System.Data.DataColumn("NAVBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBF)
            Me.columnManJournal = New System.Data.DataColumn("ManJournal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManJournal)
            ' CheckZero at 22, like CheckZeroAll at 29, is an ordinary required Decimal. Nothing
            ' in the table tests that it holds zero, so any Decimal, such as 12.5, is stored as
            ' assigned.
            Me.columnCheckZero = New System.Data.DataColumn("CheckZero", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckZero)
            ' FaceValueBF, FaceValue and FaceValueTran take 23, 24 and 25, and SecCostBF, SecCost
            ' and SecCostTran take 26, 27 and 28. The two groups share one layout, and each member
            ' of the second group lies three places after its partner in the first, for example
            ' FaceValue at 24 and SecCost at 27.
            Me.columnFaceValueBF = New System.Data.DataColumn("FaceValueBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValueBF)
            Me.columnFaceValue = New System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnFaceValueTran = New System.Data.DataColumn("FaceValueTran", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValueTran)
            Me.columnSecCostBF = New System.Data.DataColumn("SecCostBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCostBF)
            Me.columnSecCost = New System.Data.DataColumn("SecCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCost)
            Me.columnSecCostTran = New System.Data.DataColumn("SecCostTran", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCostTran)
            Me.columnCheckZeroAll = New System.Data.DataColumn("CheckZeroAll", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckZeroAll)
            Me.columnCheckTB = New System.Data.DataColumn("CheckTB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckTB)
            Me.columnCheckBS = New System.Data.DataColumn("CheckBS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBS)
            Me.columnCheckBFTB = New System.Data.DataColumn("CheckBFTB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBFTB)
            ' CheckVal is an Integer, while the other Check columns around it are Decimal.
            Me.columnCheckVal = New System.Data.DataColumn("CheckVal", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckVal)
            ' Unit counts are Decimal, so fractional holdings such as 1234.5678 units are stored
            ' exactly.
            Me.columnTotalUnits = New System.Data.DataColumn("TotalUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnits)
            ' TotalUnitsBF follows TotalUnits, at 35 against 34. That is the reverse of the order
            ' used for CshFXNGainBF and for the FaceValue and SecCost groups. A rule such as "the
            ' brought-forward column is one index before its partner" holds for some pairs in this
            ' table and fails for this one.
            Me.columnTotalUnitsBF = New System.Data.DataColumn("TotalUnitsBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnitsBF)
            ' The unit movements UnitsCreated, UnitsReInvest, UnitsRedeem and UnitsBonus take 36
            ' to 39, and the dollar movements take 40 to 43 in the same order. Each dollar column
            ' is therefore four places after its unit column, for example UnitsRedeem at 38 and
            ' DollarRedeem at 42. UnitsReInvest and DollarReinvest differ in letter case, which
            ' matters in XML because element names are case-sensitive.
            Me.columnUnitsCreated = New System.Data.DataColumn("UnitsCreated", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCreated)
            Me.columnUnitsReInvest = New System.Data.DataColumn("UnitsReInvest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsReInvest)
            Me.columnUnitsRedeem = New System.Data.DataColumn("UnitsRedeem", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsRedeem)
            Me.columnUnitsBonus = New System.Data.DataColumn("UnitsBonus", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonus)
            Me.columnDollarCreated = New System.Data.DataColumn("DollarCreated", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarCreated)
            Me.columnDollarReinvest = New System.Data.DataColumn("DollarReinvest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarReinvest)
            Me.columnDollarRedeem = New System.Data.DataColumn("DollarRedeem", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarRedeem)
            Me.columnDollarBonus = New System.Data.DataColumn("DollarBonus", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarBonus)
            ' GAV, GAVx, NAV, NAVx and NAVAdj occupy 44 to 48. Each is a separate required value
            ' with no expression, so NAVx is not derived from NAV here, and assigning one leaves
            ' the others as they were.
            Me.columnGAV = New System.Data.DataColumn("GAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAV)
            Me.columnGAVx = New System.Data.DataColumn("GAVx", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAVx)
            Me.columnNAV = New System.Data.DataColumn("NAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnNAVx = New System.Data.DataColumn("NAVx", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVx)
            Me.columnNAVAdj = New System.Data.DataColumn("NAVAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVAdj)
            ' Loc and FXN amounts alternate: EquityLoc is 49, EquityFXN 50, BondLoc 51 and BondFXN
            ' 52. A walk over these indices in steps of two from 49 reaches each Loc column.
            Me.columnEquityLoc = New System.Data.DataColumn("EquityLoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityLoc)
            Me.columnEquityFXN = New System.Data.DataColumn("EquityFXN", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityFXN)
            Me.columnBondLoc = New System.Data.DataColumn("BondLoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondLoc)
            Me.columnBondFXN = New System.Data.DataColumn("BondFXN", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondFXN)
            Me.columnTrusts = New System.Data.DataColumn("Trusts", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusts)
            Me.columnRepo = New System.Data.DataColumn("Repo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepo)
            Me.columnDevMV = New System.Data.DataColumn("DevMV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevMV)
            Me.columnOthersMV = New System.Data.DataColumn("OthersMV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthersMV)
            ' Cash at 57 and CashFX at 58 are separate required Decimals. Neither is computed from
            ' the other or from ExchgRate, which is a Double at 195.
            Me.columnCash = New System.Data.DataColumn("Cash", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnCashFX = New System.Data.DataColumn("CashFX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFX)
            ' Debtor and creditor columns alternate from 59: TradeDebtor is 59, TradeCreditor 60,
            ' MngtDebtor 61 and MngtCreditor 62. DivAccrual at 63 and DivTaxRec at 64 break the
            ' pattern, and OthDebtor at 65 and OthCreditor at 66 resume it. A walk in steps of two
            ' from 59 therefore reaches DivAccrual as well as the debtors.
            Me.columnTradeDebtor = New System.Data.DataColumn("TradeDebtor", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDebtor)
            Me.columnTradeCreditor = New System.Data.DataColumn("TradeCreditor", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeCreditor)
            Me.columnMngtDebtor = New System.Data.DataColumn("MngtDebtor", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtDebtor)
            Me.columnMngtCreditor = New System.Data.DataColumn("MngtCreditor", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtCreditor)
            Me.columnDivAccrual = New System.Data.DataColumn("DivAccrual", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivAccrual)
            Me.columnDivTaxRec = New System.Data.DataColumn("DivTaxRec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivTaxRec)
            Me.columnOthDebtor = New System.Data.DataColumn("OthDebtor", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthDebtor)
            Me.columnOthCreditor = New System.Data.DataColumn("OthCreditor", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCreditor)
            Me.columnProTax = New System.Data.DataColumn("ProTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProTax)
            Me.columnProDefTax = New System.Data.DataColumn("ProDefTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProDefTax)
            Me.columnProDistri = New System.Data.DataColumn("ProDistri", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProDistri)
            Me.columnOthers = New System.Data.DataColumn("Others", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthers)
            ' SumCF at 71 is stored, not summed. No column has an expression, so changing Cash or
            ' any other amount does not update it, and it keeps whatever value was last assigned
            ' to it.
            Me.columnSumCF = New System.Data.DataColumn("SumCF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCF)
            ' The fourteen brought-forward fee columns run from MngFeeBF at 72 to GSTRevChargeBF
            ' at 85, in a different order from the current fee columns that follow. No single
            ' offset pairs them: MngFeeBF at 72 is 14 places before MngFee at 86, but
            ' AUMCharges1BF at 75 is 27 places before AUMCharges1 at 102.
            Me.columnMngFeeBF = New System.Data.DataColumn("MngFeeBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeBF)
            Me.columnMngRebateBF = New System.Data.DataColumn("MngRebateBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebateBF)
            Me.columnTrusteeFeeBF = New System.Data.DataColumn("TrusteeFeeBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeBF)
            Me.columnAUMCharges1BF = New System.Data.DataColumn("AUMCharges1BF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges1BF)
            Me.columnAUMCharges2BF = New System.Data.DataColumn("AUMCharges2BF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges2BF)
            Me.columnAuditorFeeBF = New System.Data.DataColumn("AuditorFeeBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFeeBF)
            Me.columnCustodianFeeBF = New System.Data.DataColumn("CustodianFeeBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeBF)
            Me.columnBrokerageFeeBF = New System.Data.DataColumn("BrokerageFeeBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFeeBF)
            Me.columnOthCharges1BF = New System.Data.DataColumn("OthCharges1BF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1BF)
            Me.columnOthCharges2BF = New System.Data.DataColumn("OthCharges2BF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2BF)
            Me.columnOthCharges3BF = New System.Data.DataColumn("OthCharges3BF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges3BF)
            Me.columnLicensesFeesBF = New System.Data.DataColumn("LicensesFeesBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensesFeesBF)
            Me.columnPerfFeeBF = New System.Data.DataColumn("PerfFeeBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeBF)
            Me.columnGSTRevChargeBF = New System.Data.DataColumn("GSTRevChargeBF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevChargeBF)
            ' The current fee block runs from MngFee at 86 to GSTRevCharge at 104, 19 columns
            ' against 14 in the brought-forward block above. The extra five are OneDayMngRebate,
            ' Distribution, OneDayCustodianFee, OneDayBrokerageFee and PerfFeeC, which have no
            ' brought-forward column.
            Me.columnMngFee = New System.Data.DataColumn("MngFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            Me.columnMngRebate = New System.Data.DataColumn("MngRebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebate)
            Me.columnOneDayMngRebate = New System.Data.DataColumn("OneDayMngRebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayMngRebate)
            Me.columnDistribution = New System.Data.DataColumn("Distribution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistribution)
            Me.columnTrusteeFee = New System.Data.DataColumn("TrusteeFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnAuditorFee = New System.Data.DataColumn("AuditorFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFee)
            Me.columnCustodianFee = New System.Data.DataColumn("CustodianFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFee)
            Me.columnOneDayCustodianFee = New System.Data.DataColumn("OneDayCustodianFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayCustodianFee)
            Me.columnBrokerageFee = New System.Data.DataColumn("BrokerageFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFee)
            Me.columnOneDayBrokerageFee = New System.Data.DataColumn("OneDayBrokerageFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayBrokerageFee)
            Me.columnOthCharges1 = New System.Data.DataColumn("OthCharges1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1)
            Me.columnOthCharges2 = New System.Data.DataColumn("OthCharges2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2)
            Me.columnOthCharges3 = New System.Data.DataColumn("OthCharges3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges3)
            ' LicensesFees at 99, LicensesFeesBF and GSTLicensesFees use the plural form.
            ' LicenseFeeRate, OvrLicenseFee and GSTFlagLicenseFee use the singular. A column name
            ' built by adding a prefix or suffix to one of these names does not match the others.
            Me.columnLicensesFees = New System.Data.DataColumn("LicensesFees", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensesFees)
            Me.columnPerfFee = New System.Data.DataColumn("PerfFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFee)
            Me.columnPerfFeeC = New System.Data.DataColumn("PerfFeeC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeC)
            Me.columnAUMCharges1 = New System.Data.DataColumn("AUMCharges1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges1)
            Me.columnAUMCharges2 = New System.Data.DataColumn("AUMCharges2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges2)
            Me.columnGSTRevCharge = New System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevCharge)
            ' The thirteen GST amounts take 105 to 117, from GSTMngFee to GSTAUMCharges2, in the
            ' same relative order as their fees in the block above. MngRebate, the one-day
            ' amounts, Distribution and GSTRevCharge have no GST amount column.
            Me.columnGSTMngFee = New System.Data.DataColumn("GSTMngFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTMngFee)
            Me.columnGSTTrusteeFee = New System.Data.DataColumn("GSTTrusteeFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTTrusteeFee)
            Me.columnGSTAuditorFee = New System.Data.DataColumn("GSTAuditorFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAuditorFee)
            Me.columnGSTCustodianFee = New System.Data.DataColumn("GSTCustodianFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTCustodianFee)
            Me.columnGSTBrokerageFee = New System.Data.DataColumn("GSTBrokerageFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTBrokerageFee)
            Me.columnGSTOthCharges1 = New System.Data.DataColumn("GSTOthCharges1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges1)
            Me.columnGSTOthCharges2 = New System.Data.DataColumn("GSTOthCharges2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges2)
            Me.columnGSTOthCharges3 = New System.Data.DataColumn("GSTOthCharges3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges3)
            Me.columnGSTLicensesFees = New System.Data.DataColumn("GSTLicensesFees", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTLicensesFees)
            Me.columnGSTPerfFee = New System.Data.DataColumn("GSTPerfFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPerfFee)
            Me.columnGSTPerfFeeC = New System.Data.DataColumn("GSTPerfFeeC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPerfFeeC)
            Me.columnGSTAUMCharges1 = New System.Data.DataColumn("GSTAUMCharges1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAUMCharges1)
            Me.columnGSTAUMCharges2 = New System.Data.DataColumn("GSTAUMCharges2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAUMCharges2)
            ' TaxAllowExp to TaxDefToday take 118 to 123. TaxIncToday at 122 and TaxDefToday at
            ' 123 have name-matched columns OvrTaxIncToday at 160 and OvrTaxDefToday at 161. Those
            ' sit inside the block of fee override columns, 38 places further on.
            Me.columnTaxAllowExp = New System.Data.DataColumn("TaxAllowExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAllowExp)
            Me.columnTaxGrossIncomeChrg = New System.Data.DataColumn("TaxGrossIncomeChrg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxGrossIncomeChrg)
            Me.columnTaxAggregrateGrossInc = New System.Data.DataColumn("TaxAggregrateGrossInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAggregrateGrossInc)
            Me.columnTaxInc = New System.Data.DataColumn("TaxInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxInc)
            Me.columnTaxIncToday = New System.Data.DataColumn("TaxIncToday", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxIncToday)
            Me.columnTaxDefToday = New System.Data.DataColumn("TaxDefToday", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDefToday)
            ' FXDivDebtors, FXDebtors and FXCreditors at 124 to 126 are stored Decimal amounts.
            ' Nothing in the table derives them from ExchgRate or from the debtor and creditor
            ' columns above.
            Me.columnFXDivDebtors = New System.Data.DataColumn("FXDivDebtors", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXDivDebtors)
            Me.columnFXDebtors = New System.Data.DataColumn("FXDebtors", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXDebtors)
            Me.columnFXCreditors = New System.Data.DataColumn("FXCreditors", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXCreditors)
            ' TaxRate at 127 is a Decimal with no range rule, so a rate written as 17 and one
            ' written as 0.17 are both accepted. Which scale is meant is settled only by the code
            ' that reads it.
            Me.columnTaxRate = New System.Data.DataColumn("TaxRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            ' This fee rate is held as text of up to 300 characters. TrusteeFeeRate,
            ' CustodianFeeRate, BrokerageFeeRate, OthCharges1Rate, LicenseFeeRate and both
            ' AUMCharges rates are text as well. OthCharges2Rate, OthCharges3Rate, PerfFeeRate,
            ' HurdleRate and GSTFeeRate are Decimal instead. The rate columns therefore cannot all
            ' be read with one type, and a cast that works for one group fails for the other.
            Me.columnMngFeeRate = New System.Data.DataColumn("MngFeeRate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnTrusteeFeeRate = New System.Data.DataColumn("TrusteeFeeRate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeRate)
            ' AuditorFeeAmt at 130 is a Decimal amount placed between two text rate columns.
            ' Auditor fees have an amount but no rate column in this table, while custodian fees
            ' have both, CustodianFeeRate at 131 and CustodianFeeAmt at 132.
            Me.columnAuditorFeeAmt = New System.Data.DataColumn("AuditorFeeAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFeeAmt)
            Me.columnCustodianFeeRate = New System.Data.DataColumn("CustodianFeeRate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeRate)
            Me.columnCustodianFeeAmt = New System.Data.DataColumn("CustodianFeeAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeAmt)
            Me.columnBrokerageFeeRate = New System.Data.DataColumn("BrokerageFeeRate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFeeRate)
            Me.columnOthCharges1Rate = New System.Data.DataColumn("OthCharges1Rate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1Rate)
            ' Unlike OthCharges1Rate just above, this rate and OthCharges3Rate are Decimal, not
            ' String, and they have no length limit.
            Me.columnOthCharges2Rate = New System.Data.DataColumn("OthCharges2Rate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2Rate)
            Me.columnOthCharges3Rate = New System.Data.DataColumn("OthCharges3Rate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges3Rate)
            Me.columnLicenseFeeRate = New System.Data.DataColumn("LicenseFeeRate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseFeeRate)
            ' PerfFeeRate at 138 and HurdleRate at 139 are Decimal with no range check, so a
            ' negative rate or one above 1 is stored as given.
            Me.columnPerfFeeRate = New System.Data.DataColumn("PerfFeeRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnHurdleRate = New System.Data.DataColumn("HurdleRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHurdleRate)
            Me.columnAUMCharges1Rate = New System.Data.DataColumn("AUMCharges1Rate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges1Rate)
            Me.columnAUMCharges2Rate = New System.Data.DataColumn("AUMCharges2Rate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges2Rate)
            ' GSTFeeRate at 142 is the only GST rate column in the table. Beside the thirteen GST
            ' amounts there is no per-fee GST rate.
            Me.columnGSTFeeRate = New System.Data.DataColumn("GSTFeeRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFeeRate)
            Me.columnOtherFeeAmt = New System.Data.DataColumn("OtherFeeAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFeeAmt)
            ' MinTrusteeFeeAmt at 144 is stored on its own. No constraint compares it with
            ' TrusteeFee at 90, so the table accepts a trustee fee below this amount.
            Me.columnMinTrusteeFeeAmt = New System.Data.DataColumn("MinTrusteeFeeAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinTrusteeFeeAmt)
            Me.columnBenchmarkIndex = New System.Data.DataColumn("BenchmarkIndex", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenchmarkIndex)
            Me.columnBuySellDiff = New System.Data.DataColumn("BuySellDiff", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuySellDiff)
            ' The five method columns, 147 to 151, hold short text codes. Visual Basic's default
            ' Option Compare Binary compares strings by character code, so a test such as
            ' FeeCalcMethod = "abc" fails for "ABC" unless Option Compare Text is in effect.
            Me.columnFeeCalcMethod = New System.Data.DataColumn("FeeCalcMethod", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeeCalcMethod)
            Me.columnTaxCalcMethod = New System.Data.DataColumn("TaxCalcMethod", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCalcMethod)
            Me.columnRebateMethod = New System.Data.DataColumn("RebateMethod", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateMethod)
            Me.columnUnitCreationMethod = New System.Data.DataColumn("UnitCreationMethod", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCreationMethod)
            Me.columnPerfFeeCalcMethod = New System.Data.DataColumn("PerfFeeCalcMethod", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeCalcMethod)
            ' Both settlement lags are Integer, so they hold whole numbers only. Their unit is not
            ' fixed anywhere in this table.
            Me.columnUnitCreationSettLag = New System.Data.DataColumn("UnitCreationSettLag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' The two lags at 152 and 153 accept any Integer, including zero and negative numbers.
            ' The table has no rule that they be positive.
            MyBase.Columns.Add(Me.columnUnitCreationSettLag)
            Me.columnUnitCancellationSettLag = New System.Data.DataColumn("UnitCancellationSettLag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCancellationSettLag)
            Me.columnCloseFlag = New System.Data.DataColumn("CloseFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseFlag)
            ' PubPriceRnding at 155 is an Integer with no range rule, so a value such as -1 or 99
            ' is stored as given.
            Me.columnPubPriceRnding = New System.Data.DataColumn("PubPriceRnding", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPubPriceRnding)
            ' The fee overrides from OvrMngFee at 156 follow their own order, not that of the fee
            ' block. OvrCustodianFee at 159 comes before OvrAuditorFee at 163, while CustodianFee
            ' at 92 follows AuditorFee at 91. No fixed index distance pairs an override with its
            ' base column, so only the names match them.
            Me.columnOvrMngFee = New System.Data.DataColumn("OvrMngFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrMngFee)
            Me.columnOvrMngRebate = New System.Data.DataColumn("OvrMngRebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrMngRebate)
            Me.columnOvrTrusteeFee = New System.Data.DataColumn("OvrTrusteeFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTrusteeFee)
            Me.columnOvrCustodianFee = New System.Data.DataColumn("OvrCustodianFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrCustodianFee)
            Me.columnOvrTaxIncToday = New System.Data.DataColumn("OvrTaxIncToday", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTaxIncToday)
            Me.columnOvrTaxDefToday = New System.Data.DataColumn("OvrTaxDefToday", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTaxDefToday)
            Me.columnOvrDistribution = New System.Data.DataColumn("OvrDistribution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrDistribution)
            Me.columnOvrAuditorFee = New System.Data.DataColumn("OvrAuditorFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrAuditorFee)
            Me.columnOvrOthCharges1 = New System.Data.DataColumn("OvrOthCharges1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges1)
            Me.columnOvrOthCharges2 = New System.Data.DataColumn("OvrOthCharges2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges2)
            Me.columnOvrOthCharges3 = New System.Data.DataColumn("OvrOthCharges3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges3)
            Me.columnOvrLicenseFee = New System.Data.DataColumn("OvrLicenseFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrLicenseFee)
            Me.columnOvrGSTRevCharge = New System.Data.DataColumn("OvrGSTRevCharge", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrGSTRevCharge)
            Me.columnOvrBrokerageFee = New System.Data.DataColumn("OvrBrokerageFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrBrokerageFee)
            Me.columnOvrPerfFee = New System.Data.DataColumn("OvrPerfFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrPerfFee)
            Me.columnOvrPerfFeeC = New System.Data.DataColumn("OvrPerfFeeC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrPerfFeeC)
            ' OvrBuyPrice at 172 is the only price with an override column. SellPrice and ValPrice
            ' have none.
            Me.columnOvrBuyPrice = New System.Data.DataColumn("OvrBuyPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrBuyPrice)
            ' OvrMCR is the only Double among the override columns; all the others are Decimal.
            ' Code that reads the overrides together cannot treat them as one type.
            Me.columnOvrMCR = New System.Data.DataColumn("OvrMCR", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrMCR)
            Me.columnOvrAUMCharges1 = New System.Data.DataColumn("OvrAUMCharges1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrAUMCharges1)
            Me.columnOvrAUMCharges2 = New System.Data.DataColumn("OvrAUMCharges2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrAUMCharges2)
            ' The GST flags are required Booleans, so each one holds only True or False. There is
            ' no third state for a fee whose GST treatment has not been set.
            Me.columnGSTFlagMngFee = New System.Data.DataColumn("GSTFlagMngFee", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagMngFee)
            Me.columnGSTFlagTrusteeFee = New System.Data.DataColumn("GSTFlagTrusteeFee", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagTrusteeFee)
            ' The GST flags from 176 to 188 follow yet another order. GSTMngFee at 105 and
            ' GSTFlagMngFee at 176 are 71 apart, but GSTAuditorFee at 107 and GSTFlagAuditorFee at
            ' 179 are 72 apart, because the flags put CustodianFee before AuditorFee.
            Me.columnGSTFlagCustodianFee = New System.Data.DataColumn("GSTFlagCustodianFee", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagCustodianFee)
            Me.columnGSTFlagAuditorFee = New System.Data.DataColumn("GSTFlagAuditorFee", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagAuditorFee)
            Me.columnGSTFlagOthCharges1 = New System.Data.DataColumn("GSTFlagOthCharges1", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagOthCharges1)
            Me.columnGSTFlagOthCharges2 = New System.Data.DataColumn("GSTFlagOthCharges2", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagOthCharges2)
            Me.columnGSTFlagOthCharges3 = New System.Data.DataColumn("GSTFlagOthCharges3", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagOthCharges3)
            Me.columnGSTFlagLicenseFee = New System.Data.DataColumn("GSTFlagLicenseFee", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagLicenseFee)
            Me.columnGSTFlagBrokerageFee = New System.Data.DataColumn("GSTFlagBrokerageFee", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagBrokerageFee)
            Me.columnGSTFlagPerfFee = New System.Data.DataColumn("GSTFlagPerfFee", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagPerfFee)
            Me.columnGSTFlagPerfFeeC = New System.Data.DataColumn("GSTFlagPerfFeeC", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagPerfFeeC)
            Me.columnGSTFlagAUMCharges1 = New System.Data.DataColumn("GSTFlagAUMCharges1", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagAUMCharges1)
            Me.columnGSTFlagAUMCharges2 = New System.Data.DataColumn("GSTFlagAUMCharges2", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagAUMCharges2)
            ' DistriStatus at 189 is text, not a Boolean or a number, so whatever codes it carries
            ' are compared as strings.
            Me.columnDistriStatus = New System.Data.DataColumn("DistriStatus", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistriStatus)
            ' ExtFlag is a Short, so it accepts values from -32768 to 32767 only. A value outside
            ' that range is refused on assignment. UPMethod further down is a Short as well.
            Me.columnExtFlag = New System.Data.DataColumn("ExtFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtFlag)
            ' CalcFlag is a required Boolean, so it holds only True or False.
            Me.columnCalcFlag = New System.Data.DataColumn("CalcFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcFlag)
            ' RefFundCode at 192 is a plain text column. No constraint built in this method ties
            ' it to qFundCode, so it may hold a code that has no row in this table.
            Me.columnRefFundCode = New System.Data.DataColumn("RefFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefFundCode)
            ' qCurrencyCode at 193 is stored exactly as assigned. Under Visual Basic's default
            ' binary string comparison, "usd" and "USD" are therefore different values.
            Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            ' UnitRatio and ExchgRate are Double, while the amount and price columns are Decimal.
            ' In Visual Basic, a Decimal multiplied by a Double gives a Double. A product such as
            ' NAV times ExchgRate can therefore carry binary rounding. Under Option Strict On it
            ' needs CDec before it can be stored back into a Decimal column.
            Me.columnUnitRatio = New System.Data.DataColumn("UnitRatio", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRatio)
            Me.columnExchgRate = New System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            ' UPMethod at 196 holds -32768 to 32767, the same range as ExtFlag, so assigning 40000
            ' is refused rather than stored.
            Me.columnUPMethod = New System.Data.DataColumn("UPMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMethod)
            ' LastCalculation, KeyInDate, HWMDate and OvrHWMDate are all required Date columns.
            ' Each row needs an actual date in each of them, even where none applies.
            Me.columnLastCalculation = New System.Data.DataColumn("LastCalculation", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastCalculation)
            Me.columnRemarks = New System.Data.DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            ' PublishPriceRoundOption is a string of up to 20 characters, while PubPriceRnding
            ' above is an Integer. They are separate columns with separate types.
            Me.columnPublishPriceRoundOption = New System.Data.DataColumn("PublishPriceRoundOption", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPublishPriceRoundOption)
            Me.columnBCC = New System.Data.DataColumn("BCC", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            Me.columnOvrHWM = New System.Data.DataColumn("OvrHWM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrHWM)
            ' OvrHWMDate at 202 is a Date. The override columns therefore span Decimal, Double and
            ' Date types, and code that reads them in one loop needs each column's type, which its
            ' DataType property gives.
            Me.columnOvrHWMDate = New System.Data.DataColumn("OvrHWMDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrHWMDate)
            Me.columnCrCnFXGainInClass = New System.Data.DataColumn("CrCnFXGainInClass", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrCnFXGainInClass)
            ' EqualCreditAmt, EqualCreditUnit, ContRedeemAmt and ContRedeemUnit take 204 to 207.
            ' Here the amount comes before the units, the reverse of the units-then-dollars layout
            ' at 36 to 43.
            Me.columnEqualCreditAmt = New System.Data.DataColumn("EqualCreditAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditAmt)
            Me.columnEqualCreditUnit = New System.Data.DataColumn("EqualCreditUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditUnit)
            Me.columnContRedeemAmt = New System.Data.DataColumn("ContRedeemAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemAmt)
            Me.columnContRedeemUnit = New System.Data.DataColumn("ContRedeemUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemUnit)
            ' KeyInDate at 208 and KeyInBy at 209 are the last two columns, so the table has 210
            ' columns and a row's ItemArray has 210 elements. Assigning an ItemArray longer than
            ' that raises an ArgumentException.
            Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Makes qValDate and qFundCode the table's primary key, in that order. Rows.Find
            ' therefore expects a two-element array with the date first and the fund code second.
            ' While constraints are enforced, a second row with the same pair is refused with a
            ' ConstraintException. The same fund on another date, or another fund on the same
            ' date, is accepted. The date part compares the full DateTime value, so 00:00:00 and
            ' 00:00:01 on the same day count as two different keys. The fund code comparison
            ' follows the table's CaseSensitive setting, which is off by default, so two codes
            ' that differ only in letter case would then collide.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqValDate, Me.columnqFundCode}, true))
            ' Every column in this table is made required, not only the two key columns. A
            ' DataColumn built as above has DBNull as its default value. A row taken from NewRow
            ' must therefore have every one of its columns assigned before Rows.Add. Leaving even
            ' one unset raises NoNullAllowedException while constraints are enforced. Rows read
            ' from XML or merged from another table are checked the same way, so a value missing
            ' from the incoming data leaves DBNull and fails the check.
            Me.columnqValDate.AllowDBNull = false
            ' Setting AllowDBNull to False on a column that already holds DBNull in some row
            ' raises an exception. These rules can therefore only be applied while no such row
            ' exists; applied after data has been loaded, they can fail.
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength counts characters in a string value. Assigning a longer fund code raises
            ' an ArgumentException; the value is not truncated. For example, an 18-character code
            ' is accepted and a 19-character code is refused.
            Me.columnqFundCode.MaxLength = 18
            ' For a row already in the table, assigning DBNull to a required column is refused at
            ' once, or at EndEdit if the row is between BeginEdit and EndEdit. Setting the data
            ' set's EnforceConstraints to False defers the check. Setting it back to True
            ' re-checks every row and raises ConstraintException if any required column holds
            ' DBNull.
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
            ' The only rule here is that the value is not DBNull. Zero is an ordinary Decimal, so
            ' a row with 0 in TotalUnits passes every rule set in this method.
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
            ' NAV, like every Decimal amount in this table, gets no rule but AllowDBNull, so zero
            ' and negative values are accepted.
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
            ' A text rate is checked only for null and length. Any text of up to 300 characters is
            ' accepted, so "1.5", "1.5%" or words all pass, and turning the text into a number is
            ' left to the code that reads it, where a failed parse can occur.
            Me.columnMngFeeRate.AllowDBNull = false
            ' The text rates allow up to 300 characters. The numeric rate columns carry no length
            ' limit, because MaxLength applies only to strings.
            Me.columnMngFeeRate.MaxLength = 300
            ' The limit counts characters: a 300-character TrusteeFeeRate is accepted and a
            ' 301-character one is refused.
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
            ' OthCharges2Rate and OthCharges3Rate get no MaxLength, in line with their Decimal
            ' type, and a rate such as 0.0125 is stored exactly.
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
            ' BenchmarkIndex is limited to 20 characters and may not be null.
            Me.columnBenchmarkIndex.MaxLength = 20
            Me.columnBuySellDiff.AllowDBNull = false
            ' Each of the five method columns allows at most 5 characters. A longer string is
            ' refused when assigned, not cut to fit.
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
            ' The lags are required, so DBNull cannot stand for "no lag". A row with no lag has to
            ' store an actual Integer such as 0.
            Me.columnUnitCreationSettLag.AllowDBNull = false
            Me.columnUnitCancellationSettLag.AllowDBNull = false
            Me.columnCloseFlag.AllowDBNull = false
            ' CloseFlag is a string of up to 5 characters, not a Boolean. Code has to compare its
            ' text; it cannot test the column as True or False.
            Me.columnCloseFlag.MaxLength = 5
            Me.columnPubPriceRnding.AllowDBNull = false
            ' The override columns are required like all the rest, so an absent override cannot be
            ' stored as DBNull. A row with no override entered must still carry a value in each of
            ' these columns. IsNull never returns True for them, so it cannot show whether an
            ' override was entered.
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
            ' AllowDBNull = False forbids DBNull only. Double.NaN and the infinities are ordinary
            ' Double values, so OvrMCR, UnitRatio and ExchgRate all accept them.
            Me.columnOvrMCR.AllowDBNull = false
            Me.columnOvrAUMCharges1.AllowDBNull = false
            Me.columnOvrAUMCharges2.AllowDBNull = false
            ' A Boolean column converts text on assignment, so "True" and "false" are accepted.
            ' Text that is not a Boolean, such as "Y", is refused, and the row is not changed.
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
            ' DistriStatus allows at most 5 characters, the same as the method columns.
            Me.columnDistriStatus.MaxLength = 5
            Me.columnExtFlag.AllowDBNull = false
            Me.columnCalcFlag.AllowDBNull = false
            Me.columnRefFundCode.AllowDBNull = false
            ' RefFundCode allows 15 characters while qFundCode allows 18. A fund code of 16 to 18
            ' characters fits the key column but is refused when assigned here.
            Me.columnRefFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            ' The currency code is limited to 3 characters, which fits three-letter codes such as
            ' USD. A longer value is refused on assignment.
            Me.columnqCurrencyCode.MaxLength = 3
            ' UnitRatio may hold 0. Because it is a Double, a Decimal divided by it is worked out
            ' in Double: 5 / 0 gives Infinity and 0 / 0 gives NaN, with no DivideByZeroException.
            ' Dividing by a zero Decimal would raise that exception.
            Me.columnUnitRatio.AllowDBNull = false
            ' For example, a NAV of 0.1 times an ExchgRate of 3 is computed in Double and gives
            ' 0.30000000000000004, not the 0.3 that Decimal arithmetic would give.
            Me.columnExchgRate.AllowDBNull = false
            Me.columnUPMethod.AllowDBNull = false
            ' The Date columns keep DataColumn's default DateTimeMode, UnspecifiedLocal. When the
            ' data set is written as XML, each date carries the writer's local offset, and reading
            ' it back converts it to the reader's local time. XML moved between time zones can
            ' therefore shift a stored time, and a qValDate shifted this way becomes a different
            ' key.
            Me.columnLastCalculation.AllowDBNull = false
            Me.columnRemarks.AllowDBNull = false
            ' 2147483647 is Int32.MaxValue, so Remarks has in effect no length limit. The column
            ' is still required, so a row with nothing to remark must still hold a non-null
            ' string.
            Me.columnRemarks.MaxLength = 2147483647
            ' PublishPriceRoundOption accepts 20 characters and refuses 21. It is text, so code
            ' that needs a number from it must parse it, and that parse can fail.
            Me.columnPublishPriceRoundOption.AllowDBNull = false
            Me.columnPublishPriceRoundOption.MaxLength = 20
            Me.columnBCC.AllowDBNull = false
            ' BCC has the same unbounded length and the same non-null rule as Remarks.
            Me.columnBCC.MaxLength = 2147483647
            Me.columnOvrHWM.AllowDBNull = false
            Me.columnOvrHWMDate.AllowDBNull = false
            Me.columnCrCnFXGainInClass.AllowDBNull = false
            ' CrCnFXGainInClass is text of up to 10 characters, not a Boolean, and it may not be
            ' null.
            Me.columnCrCnFXGainInClass.MaxLength = 10
            ' EqualCreditAmt and the three columns after it are required Decimals with no sign
            ' rule, so negative amounts and unit counts are accepted.
            Me.columnEqualCreditAmt.AllowDBNull = false
            Me.columnEqualCreditUnit.AllowDBNull = false
            Me.columnContRedeemAmt.AllowDBNull = false
            Me.columnContRedeemUnit.AllowDBNull = false
            ' KeyInDate keeps the full DateTime, time of day included. Two entries on the same day
            ' at different times therefore hold different values.
            Me.columnKeyInDate.AllowDBNull = false
            ' KeyInBy is required and limited to 20 characters. A row has to name an entry author
            ' of 20 characters or fewer before it can be added.
            Me.columnKeyInBy.AllowDBNull = false
            ' KeyInBy allows 20 characters. A longer value is refused on assignment, not
            ' shortened.
            Me.columnKeyInBy.MaxLength = 20
        End Sub
         
    End Class
      
End Class
End Namespace
