Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class BoAAAUPricingTrnDataTable
        Inherits TypedTableBase(Of BoAAAUPricingTrnRow)
        
        ''' <summary>
        ''' Builds the whole schema in three stages: columns in a fixed order, then the composite
        ''' key, then the null and length rules. No column gets a DefaultValue, and every column
        ''' ends up with AllowDBNull False. So a row from NewRow holds DBNull everywhere, and
        ''' Rows.Add throws NoNullAllowedException until every column has been assigned. With Just
        ''' My Code on, DebuggerNonUserCode makes the debugger step over this method.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Add order fixes the ordinals: qValDate is 0, qFundCode 1, LastValDate 2, Frequency
            ' 3, and so on. Index access such as row(3), and ItemArray, depend on this order.
            ' Inserting a column anywhere shifts every later ordinal. The name strings are the
            ' ones used for lookups by name. With MappingType.Element they are also the child
            ' element names in XML, so renaming one changes the serialized shape.
            Me.columnqValDate = New DataColumn("qValDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' Columns.Add attaches the column to this table and gives it its Ordinal. A column
            ' object can belong to only one table, so adding this same instance to a second table
            ' throws ArgumentException. Adding a column whose name is already in the collection
            ' throws DuplicateNameException. The field and the collection entry are the same
            ' object, so the AllowDBNull and MaxLength lines further down act on the live column
            ' through the field.
            MyBase.Columns.Add(Me.columnqValDate)
            ' Every column here is built with Nothing as its expression, so each stores the value
            ' written to it rather than computing one. That is why every column can be written and
            ' must be filled before a row goes in. qFundCode is the second part of the composite
            ' key built after the columns.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Every name string in this table uses only letters and digits. So each name can
            ' appear bare in Select, Sort and Compute expressions, with no square brackets.
            MyBase.Columns.Add(Me.columnqFundCode)
            ' No DateTime column here sets DateTimeMode, so each keeps UnspecifiedLocal. As XML,
            ' values are written with the local offset and read back in the receiving machine's
            ' local time. A midnight qValDate written at UTC+8 reads back on a UTC machine as
            ' 16:00 on the previous day. That also changes the key value used by the constraint
            ' below.
            Me.columnLastValDate = New DataColumn("LastValDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' LastValDate is stored beside qValDate but is not part of the key, so any number of
            ' rows may share one LastValDate. Both keep the full DateTime, time of day included.
            ' Midnight and one second past midnight on the same day are different values, both for
            ' the key and for comparisons in filters.
            MyBase.Columns.Add(Me.columnLastValDate)
            Me.columnFrequency = New DataColumn("Frequency", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' A fractional value that reaches this Int32 column through a numeric conversion is
            ' rounded, not refused. CInt and Convert.ToInt32 round half to even, so 2.5 becomes 2
            ' and 3.5 becomes 4. Values outside -2,147,483,648 to 2,147,483,647 cannot be
            ' converted.
            MyBase.Columns.Add(Me.columnFrequency)
            ' BuyPrice, SellPrice and ValPrice are all required Decimals. A row cannot be added
            ' with only some prices known.
            Me.columnBuyPrice = New DataColumn("BuyPrice", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal holds base-10 fractions exactly, so a price such as 1.0235 is kept with no
            ' binary error and sums of prices match to the last digit. Decimal also keeps scale:
            ' 1.50 and 1.5 compare equal, but ToString gives "1.50" and "1.5".
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnSellPrice = New DataColumn("SellPrice", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal arithmetic that goes past about 7.9 × 10^28 throws OverflowException instead
            ' of wrapping around. A runaway product of price and units therefore fails at the
            ' calculation, before anything reaches this column.
            MyBase.Columns.Add(Me.columnSellPrice)
            Me.columnValPrice = New DataColumn("ValPrice", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal division rounds to 28 or 29 significant digits. 1 / 3 gives
            ' 0.3333333333333333333333333333, and multiplying that by 3 gives
            ' 0.9999999999999999999999999999, not 1. Prices derived by division can miss an exact
            ' total by one unit in the last place.
            MyBase.Columns.Add(Me.columnValPrice)
            Me.columnValPriceBF = New DataColumn("ValPriceBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' ValPriceBF and ValPrice are two independent stored columns. No expression or
            ' constraint links them, so writing one leaves the other as it was. Any relation
            ' between a BF column and its current counterpart is kept only by the code that fills
            ' the row.
            MyBase.Columns.Add(Me.columnValPriceBF)
            Me.columnValPriceB4Dist = New DataColumn("ValPriceB4Dist", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' ValPriceB4Dist is also a plain stored value. Nothing in the schema derives it from
            ' ValPrice or from the Distribution column further down.
            MyBase.Columns.Add(Me.columnValPriceB4Dist)
            Me.columnGrossPerfFeePrice = New DataColumn("GrossPerfFeePrice", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' GrossPerfFeePrice is kept apart from the PerfFee amount columns. The table holds
            ' both, and nothing here keeps them consistent with each other.
            MyBase.Columns.Add(Me.columnGrossPerfFeePrice)
            Me.columnHWM = New DataColumn("HWM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' HWM and HWMDate are separate columns with no rule between them. Code that updates
            ' the high amount has to write its date as well, or the two will disagree. The OvrHWM
            ' and OvrHWMDate pair at the end of the table works the same way.
            MyBase.Columns.Add(Me.columnHWM)
            ' HWMDate is required, so every row must carry a date here. OvrHWMDate further down
            ' has the same rule.
            Me.columnHWMDate = New DataColumn("HWMDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHWMDate)
            ' No rule here limits the sign or range of any Decimal column. A negative SecReturn or
            ' BenchReturn is stored as readily as a positive one, and so is a negative fee or
            ' balance.
            Me.columnSecReturn = New DataColumn("SecReturn", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecReturn)
            Me.columnBenchReturn = New DataColumn("BenchReturn", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenchReturn)
            ' PriceChange and PriceChangeChk are independent stored Decimals. The table does not
            ' compare them. Any check between them happens in code that reads the row.
            Me.columnPriceChange = New DataColumn("PriceChange", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChange)
            Me.columnPriceChangeChk = New DataColumn("PriceChangeChk", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChangeChk)
            ' The CshFXNGainBF and CshFXNGain pair follows the same BF-then-current layout as
            ' ValPriceBF and ValPrice, with no link between the two.
            Me.columnCshFXNGainBF = New DataColumn("CshFXNGainBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshFXNGainBF)
            Me.columnCshFXNGain = New DataColumn("CshFXNGain", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshFXNGain)
            Me.columnTranPnL = New DataColumn("TranPnL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPnL)
            Me.columnUnrealisedGains = New DataColumn("UnrealisedGains", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGains)
            ' NAVBF is stored here. The current NAV column is further down among the asset totals,
            ' so the two are not next to each other by ordinal.
            Me.columnNAVBF = New DataColumn("NAVBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBF)
            Me.columnManJournal = New DataColumn("ManJournal", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManJournal)
            ' Despite its name, CheckZero accepts any Decimal. The schema does not require zero,
            ' so a nonzero check value is stored without complaint. The same holds for
            ' CheckZeroAll, CheckTB, CheckBS and CheckBFTB.
            Me.columnCheckZero = New DataColumn("CheckZero", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckZero)
            ' FaceValueBF, FaceValue and FaceValueTran form a BF, current and transaction triple.
            ' SecCostBF, SecCost and SecCostTran below repeat that layout. Nothing in the table
            ' ties the three values of a triple together.
            Me.columnFaceValueBF = New DataColumn("FaceValueBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValueBF)
            Me.columnFaceValue = New DataColumn("FaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnFaceValueTran = New DataColumn("FaceValueTran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValueTran)
            Me.columnSecCostBF = New DataColumn("SecCostBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCostBF)
            Me.columnSecCost = New DataColumn("SecCost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCost)
            Me.columnSecCostTran = New DataColumn("SecCostTran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecCostTran)
            ' CheckZeroAll is a Decimal like CheckZero. It takes any value, for the reason given
            ' above.
            Me.columnCheckZeroAll = New DataColumn("CheckZeroAll", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckZeroAll)
            Me.columnCheckTB = New DataColumn("CheckTB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckTB)
            Me.columnCheckBS = New DataColumn("CheckBS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBS)
            Me.columnCheckBFTB = New DataColumn("CheckBFTB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBFTB)
            ' CheckVal is Int32, while the other Check columns are Decimal. Code that reads all
            ' Check values as Decimal needs a conversion for this one.
            Me.columnCheckVal = New DataColumn("CheckVal", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckVal)
            ' Unit counts are Decimal, so fractional units are kept exactly. UnitsCreated,
            ' UnitsReInvest, UnitsRedeem and UnitsBonus match the DollarCreated, DollarReinvest,
            ' DollarRedeem and DollarBonus columns by name.
            Me.columnTotalUnits = New DataColumn("TotalUnits", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' No column expression or constraint relates TotalUnits to TotalUnitsBF or to the unit
            ' movement columns that follow. The table stores whatever totals the writing code
            ' supplies, balanced or not.
            MyBase.Columns.Add(Me.columnTotalUnits)
            Me.columnTotalUnitsBF = New DataColumn("TotalUnitsBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnitsBF)
            Me.columnUnitsCreated = New DataColumn("UnitsCreated", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCreated)
            Me.columnUnitsReInvest = New DataColumn("UnitsReInvest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsReInvest)
            Me.columnUnitsRedeem = New DataColumn("UnitsRedeem", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsRedeem)
            Me.columnUnitsBonus = New DataColumn("UnitsBonus", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonus)
            ' DollarCreated, DollarReinvest, DollarRedeem and DollarBonus are written "Reinvest"
            ' with a lower-case i, while the matching unit column is "UnitsReInvest". Name lookups
            ' treat these as different strings where case matters, so copy each name exactly as
            ' declared.
            Me.columnDollarCreated = New DataColumn("DollarCreated", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarCreated)
            Me.columnDollarReinvest = New DataColumn("DollarReinvest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarReinvest)
            Me.columnDollarRedeem = New DataColumn("DollarRedeem", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarRedeem)
            Me.columnDollarBonus = New DataColumn("DollarBonus", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarBonus)
            ' GAV and GAVx, like NAV and NAVx below, have names that differ by one trailing
            ' character. A slip in a name string silently reads or writes the other column rather
            ' than failing, since both names exist.
            Me.columnGAV = New DataColumn("GAV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAV)
            Me.columnGAVx = New DataColumn("GAVx", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAVx)
            Me.columnNAV = New DataColumn("NAV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnNAVx = New DataColumn("NAVx", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVx)
            ' NAVAdj is a separate stored Decimal. The table does not apply it to NAV or NAVx.
            Me.columnNAVAdj = New DataColumn("NAVAdj", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVAdj)
            ' EquityLoc and EquityFXN, and BondLoc and BondFXN, come in Loc and FXN pairs. Trusts,
            ' Repo, DevMV and OthersMV have no such split. Code that sums the market values has to
            ' list each column itself, since the table defines no total.
            Me.columnEquityLoc = New DataColumn("EquityLoc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityLoc)
            Me.columnEquityFXN = New DataColumn("EquityFXN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityFXN)
            Me.columnBondLoc = New DataColumn("BondLoc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondLoc)
            Me.columnBondFXN = New DataColumn("BondFXN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondFXN)
            Me.columnTrusts = New DataColumn("Trusts", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusts)
            Me.columnRepo = New DataColumn("Repo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepo)
            Me.columnDevMV = New DataColumn("DevMV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevMV)
            Me.columnOthersMV = New DataColumn("OthersMV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthersMV)
            ' Cash and CashFX are stored separately. SumCF further down is also a stored value,
            ' not a Compute expression over these columns.
            Me.columnCash = New DataColumn("Cash", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnCashFX = New DataColumn("CashFX", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFX)
            ' The debtor and creditor columns are split by kind: trade, management,
            ' dividend-related and other. Each is a non-nullable Decimal that takes any sign.
            Me.columnTradeDebtor = New DataColumn("TradeDebtor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDebtor)
            Me.columnTradeCreditor = New DataColumn("TradeCreditor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeCreditor)
            Me.columnMngtDebtor = New DataColumn("MngtDebtor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtDebtor)
            Me.columnMngtCreditor = New DataColumn("MngtCreditor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtCreditor)
            Me.columnDivAccrual = New DataColumn("DivAccrual", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivAccrual)
            Me.columnDivTaxRec = New DataColumn("DivTaxRec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivTaxRec)
            Me.columnOthDebtor = New DataColumn("OthDebtor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthDebtor)
            Me.columnOthCreditor = New DataColumn("OthCreditor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCreditor)
            ' ProTax, ProDefTax and ProDistri are plain stored Decimals like the rest of this
            ' block. The Tax columns further down do not derive them.
            Me.columnProTax = New DataColumn("ProTax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProTax)
            Me.columnProDefTax = New DataColumn("ProDefTax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProDefTax)
            Me.columnProDistri = New DataColumn("ProDistri", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProDistri)
            Me.columnOthers = New DataColumn("Others", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthers)
            ' SumCF holds whatever value is written to it. Recomputing it after changing any of
            ' the columns above is up to the caller.
            Me.columnSumCF = New DataColumn("SumCF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCF)
            ' The BF block lines up with the current fee columns further down. Most fees also have
            ' a GST amount, a GSTFlag and an Ovr column. Adding a fee means adding a column to
            ' each group and giving it a value on every row, since none allow DBNull.
            Me.columnMngFeeBF = New DataColumn("MngFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeBF)
            Me.columnMngRebateBF = New DataColumn("MngRebateBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebateBF)
            Me.columnTrusteeFeeBF = New DataColumn("TrusteeFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeBF)
            Me.columnAUMCharges1BF = New DataColumn("AUMCharges1BF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges1BF)
            Me.columnAUMCharges2BF = New DataColumn("AUMCharges2BF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges2BF)
            Me.columnAuditorFeeBF = New DataColumn("AuditorFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFeeBF)
            Me.columnCustodianFeeBF = New DataColumn("CustodianFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeBF)
            Me.columnBrokerageFeeBF = New DataColumn("BrokerageFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFeeBF)
            Me.columnOthCharges1BF = New DataColumn("OthCharges1BF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1BF)
            Me.columnOthCharges2BF = New DataColumn("OthCharges2BF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2BF)
            Me.columnOthCharges3BF = New DataColumn("OthCharges3BF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges3BF)
            Me.columnLicensesFeesBF = New DataColumn("LicensesFeesBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensesFeesBF)
            Me.columnPerfFeeBF = New DataColumn("PerfFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeBF)
            Me.columnGSTRevChargeBF = New DataColumn("GSTRevChargeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRevChargeBF)
            ' MngFee is the first current fee column. Its group is MngFeeBF, GSTMngFee,
            ' GSTFlagMngFee, OvrMngFee and the String MngFeeRate.
            Me.columnMngFee = New DataColumn("MngFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            ' MngRebate has BF and Ovr counterparts but no GST amount or GSTFlag column. Code
            ' looping over fee families cannot assume every group has all five.
            Me.columnMngRebate = New DataColumn("MngRebate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebate)
            ' OneDay columns exist only for MngRebate, CustodianFee and BrokerageFee.
            Me.columnOneDayMngRebate = New DataColumn("OneDayMngRebate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayMngRebate)
            ' Distribution sits among the fee columns but has only an Ovr counterpart,
            ' OvrDistribution. It has no BF, GST amount or GSTFlag column.
            Me.columnDistribution = New DataColumn("Distribution", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistribution)
            ' TrusteeFee has the full set of BF, GST amount, GSTFlag and Ovr columns. It also has
            ' a String TrusteeFeeRate and a Decimal MinTrusteeFeeAmt.
            Me.columnTrusteeFee = New DataColumn("TrusteeFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            ' AuditorFee has BF, GST amount, GSTFlag and Ovr columns, plus the Decimal
            ' AuditorFeeAmt. There is no AuditorFeeRate column.
            Me.columnAuditorFee = New DataColumn("AuditorFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFee)
            ' CustodianFee carries the largest set: BF, OneDay, GST amount, GSTFlag, Ovr, a String
            ' rate and a Decimal amount.
            Me.columnCustodianFee = New DataColumn("CustodianFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFee)
            Me.columnOneDayCustodianFee = New DataColumn("OneDayCustodianFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayCustodianFee)
            ' BrokerageFee has BF, OneDay, GST amount, GSTFlag, Ovr and a String rate. It has no
            ' Amt column.
            Me.columnBrokerageFee = New DataColumn("BrokerageFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFee)
            Me.columnOneDayBrokerageFee = New DataColumn("OneDayBrokerageFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneDayBrokerageFee)
            ' OthCharges1 to OthCharges3 each have BF, GST amount, GSTFlag and Ovr columns. Only
            ' their rate columns differ in type.
            Me.columnOthCharges1 = New DataColumn("OthCharges1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1)
            Me.columnOthCharges2 = New DataColumn("OthCharges2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2)
            Me.columnOthCharges3 = New DataColumn("OthCharges3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges3)
            ' Within this family the names differ. LicensesFees, LicensesFeesBF and
            ' GSTLicensesFees use "Licenses", while OvrLicenseFee, GSTFlagLicenseFee and
            ' LicenseFeeRate use "License". Code that builds column names by prefixing or
            ' suffixing one base name will not find all of them.
            Me.columnLicensesFees = New DataColumn("LicensesFees", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicensesFees)
            ' PerfFee's group is PerfFeeBF, GSTPerfFee, GSTFlagPerfFee, OvrPerfFee, the Decimal
            ' PerfFeeRate and the String PerfFeeCalcMethod.
            Me.columnPerfFee = New DataColumn("PerfFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFee)
            ' PerfFee and PerfFeeC each have their own BF-free GST, GSTFlag and Ovr columns.
            ' PerfFeeBF exists only for PerfFee.
            Me.columnPerfFeeC = New DataColumn("PerfFeeC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeC)
            ' AUMCharges1 and AUMCharges2 each have BF, GST amount, GSTFlag and Ovr columns, plus
            ' a String rate column.
            Me.columnAUMCharges1 = New DataColumn("AUMCharges1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges1)
            Me.columnAUMCharges2 = New DataColumn("AUMCharges2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges2)
            ' GST amounts are Decimal. The matching GSTFlag columns further down are Boolean.
            Me.columnGSTRevCharge = New DataColumn("GSTRevCharge", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' GSTRevCharge has a BF column and an Ovr column, like a fee, but no GSTFlag of its
            ' own.
            MyBase.Columns.Add(Me.columnGSTRevCharge)
            ' The GST amount columns are not in the same order as the GSTFlag columns further
            ' down. Here AuditorFee comes before CustodianFee and BrokerageFee follows them. Among
            ' the flags, CustodianFee comes before AuditorFee and BrokerageFee comes after
            ' LicenseFee. Pairing an amount with its flag by a fixed ordinal offset gives wrong
            ' matches, so pair them by name.
            Me.columnGSTMngFee = New DataColumn("GSTMngFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTMngFee)
            Me.columnGSTTrusteeFee = New DataColumn("GSTTrusteeFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTTrusteeFee)
            Me.columnGSTAuditorFee = New DataColumn("GSTAuditorFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAuditorFee)
            Me.columnGSTCustodianFee = New DataColumn("GSTCustodianFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTCustodianFee)
            Me.columnGSTBrokerageFee = New DataColumn("GSTBrokerageFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTBrokerageFee)
            Me.columnGSTOthCharges1 = New DataColumn("GSTOthCharges1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges1)
            Me.columnGSTOthCharges2 = New DataColumn("GSTOthCharges2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges2)
            Me.columnGSTOthCharges3 = New DataColumn("GSTOthCharges3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTOthCharges3)
            Me.columnGSTLicensesFees = New DataColumn("GSTLicensesFees", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTLicensesFees)
            Me.columnGSTPerfFee = New DataColumn("GSTPerfFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPerfFee)
            Me.columnGSTPerfFeeC = New DataColumn("GSTPerfFeeC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPerfFeeC)
            Me.columnGSTAUMCharges1 = New DataColumn("GSTAUMCharges1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAUMCharges1)
            Me.columnGSTAUMCharges2 = New DataColumn("GSTAUMCharges2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAUMCharges2)
            ' The Tax columns are independent Decimals. Lookups by name must use each string
            ' exactly as declared here, including TaxAggregrateGrossInc.
            Me.columnTaxAllowExp = New DataColumn("TaxAllowExp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAllowExp)
            Me.columnTaxGrossIncomeChrg = New DataColumn("TaxGrossIncomeChrg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxGrossIncomeChrg)
            Me.columnTaxAggregrateGrossInc = New DataColumn("TaxAggregrateGrossInc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAggregrateGrossInc)
            Me.columnTaxInc = New DataColumn("TaxInc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxInc)
            ' TaxIncToday and TaxDefToday each have an override, OvrTaxIncToday and
            ' OvrTaxDefToday. These are the only Tax columns with Ovr counterparts.
            Me.columnTaxIncToday = New DataColumn("TaxIncToday", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxIncToday)
            Me.columnTaxDefToday = New DataColumn("TaxDefToday", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDefToday)
            ' FXDivDebtors, FXDebtors and FXCreditors are stored apart from DivAccrual,
            ' TradeDebtor and TradeCreditor above. The table does not combine them.
            Me.columnFXDivDebtors = New DataColumn("FXDivDebtors", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXDivDebtors)
            Me.columnFXDebtors = New DataColumn("FXDebtors", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXDebtors)
            Me.columnFXCreditors = New DataColumn("FXCreditors", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXCreditors)
            ' TaxRate is Decimal, so it takes part in arithmetic and numeric comparison directly,
            ' unlike the String fee rates that follow.
            Me.columnTaxRate = New DataColumn("TaxRate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            ' MngFeeRate is a String of up to 300 characters, not a number. The other string rate
            ' columns are TrusteeFeeRate, CustodianFeeRate, BrokerageFeeRate, OthCharges1Rate,
            ' LicenseFeeRate, AUMCharges1Rate and AUMCharges2Rate. TaxRate, OthCharges2Rate,
            ' OthCharges3Rate, PerfFeeRate, HurdleRate and GSTFeeRate are Decimal. Arithmetic on
            ' the string ones needs parsing first. Sort, Select and Compute compare them as text,
            ' so "10" orders before "9".
            Me.columnMngFeeRate = New DataColumn("MngFeeRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnTrusteeFeeRate = New DataColumn("TrusteeFeeRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeRate)
            ' AuditorFeeAmt and CustodianFeeAmt are Decimal amounts. They sit beside the String
            ' rate columns rather than replacing them.
            Me.columnAuditorFeeAmt = New DataColumn("AuditorFeeAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' AuditorFeeAmt is Decimal and gets no MaxLength line. In this method only String
            ' columns get a MaxLength, and every String column gets one.
            MyBase.Columns.Add(Me.columnAuditorFeeAmt)
            Me.columnCustodianFeeRate = New DataColumn("CustodianFeeRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeRate)
            Me.columnCustodianFeeAmt = New DataColumn("CustodianFeeAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeAmt)
            Me.columnBrokerageFeeRate = New DataColumn("BrokerageFeeRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFeeRate)
            Me.columnOthCharges1Rate = New DataColumn("OthCharges1Rate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges1Rate)
            ' OthCharges2Rate and OthCharges3Rate are Decimal while OthCharges1Rate is String.
            ' Code that treats the three OthCharges rates alike has to branch on type.
            Me.columnOthCharges2Rate = New DataColumn("OthCharges2Rate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges2Rate)
            Me.columnOthCharges3Rate = New DataColumn("OthCharges3Rate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCharges3Rate)
            Me.columnLicenseFeeRate = New DataColumn("LicenseFeeRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseFeeRate)
            ' PerfFeeRate and HurdleRate are Decimal, so a filter such as "PerfFeeRate >
            ' HurdleRate" compares numbers. The same filter on two of the String rate columns
            ' would compare text.
            Me.columnPerfFeeRate = New DataColumn("PerfFeeRate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnHurdleRate = New DataColumn("HurdleRate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHurdleRate)
            Me.columnAUMCharges1Rate = New DataColumn("AUMCharges1Rate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges1Rate)
            Me.columnAUMCharges2Rate = New DataColumn("AUMCharges2Rate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUMCharges2Rate)
            ' There is a single GSTFeeRate per row, while GST amounts and GSTFlags exist per fee.
            Me.columnGSTFeeRate = New DataColumn("GSTFeeRate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFeeRate)
            ' OtherFeeAmt and MinTrusteeFeeAmt are stored Decimals. The table does not compare
            ' MinTrusteeFeeAmt with TrusteeFee.
            Me.columnOtherFeeAmt = New DataColumn("OtherFeeAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFeeAmt)
            Me.columnMinTrusteeFeeAmt = New DataColumn("MinTrusteeFeeAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinTrusteeFeeAmt)
            ' BenchmarkIndex is text beside the Decimal BenchReturn. The table keeps both but does
            ' not relate them.
            Me.columnBenchmarkIndex = New DataColumn("BenchmarkIndex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenchmarkIndex)
            Me.columnBuySellDiff = New DataColumn("BuySellDiff", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuySellDiff)
            ' The method columns hold short text codes. In a Select filter their values need
            ' single quotes, for example "FeeCalcMethod = 'X'". A bare word there would be read as
            ' a column name.
            Me.columnFeeCalcMethod = New DataColumn("FeeCalcMethod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeeCalcMethod)
            Me.columnTaxCalcMethod = New DataColumn("TaxCalcMethod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCalcMethod)
            Me.columnRebateMethod = New DataColumn("RebateMethod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateMethod)
            Me.columnUnitCreationMethod = New DataColumn("UnitCreationMethod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCreationMethod)
            Me.columnPerfFeeCalcMethod = New DataColumn("PerfFeeCalcMethod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeCalcMethod)
            ' The settlement lags are Int32 and required on every row.
            Me.columnUnitCreationSettLag = New DataColumn("UnitCreationSettLag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCreationSettLag)
            Me.columnUnitCancellationSettLag = New DataColumn("UnitCancellationSettLag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCancellationSettLag)
            ' CloseFlag is a String of up to 5 characters, not a Boolean. Tests on it compare
            ' text.
            Me.columnCloseFlag = New DataColumn("CloseFlag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A Select filter on CloseFlag compares strings. Unless CaseSensitive is True, values
            ' that differ only in letter case compare equal.
            MyBase.Columns.Add(Me.columnCloseFlag)
            ' PubPriceRnding is Int32 and required. The String column PublishPriceRoundOption,
            ' limited to 20 characters, is a separate required column. Each must be set on its
            ' own.
            Me.columnPubPriceRnding = New DataColumn("PubPriceRnding", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' PubPriceRnding takes any Int32. Nothing here limits it to a set of rounding choices.
            MyBase.Columns.Add(Me.columnPubPriceRnding)
            ' Every Ovr column is non-nullable, so an absent override cannot be stored as DBNull.
            ' Whatever marks "no override" has to be an ordinary value that the code reading these
            ' columns agrees on.
            Me.columnOvrMngFee = New DataColumn("OvrMngFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' The Ovr block lists the overridable amounts. It covers the fees, Distribution,
            ' TaxIncToday and TaxDefToday, GSTRevCharge, BuyPrice, MCR and the AUM charges.
            MyBase.Columns.Add(Me.columnOvrMngFee)
            Me.columnOvrMngRebate = New DataColumn("OvrMngRebate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrMngRebate)
            Me.columnOvrTrusteeFee = New DataColumn("OvrTrusteeFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTrusteeFee)
            Me.columnOvrCustodianFee = New DataColumn("OvrCustodianFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrCustodianFee)
            Me.columnOvrTaxIncToday = New DataColumn("OvrTaxIncToday", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTaxIncToday)
            Me.columnOvrTaxDefToday = New DataColumn("OvrTaxDefToday", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTaxDefToday)
            Me.columnOvrDistribution = New DataColumn("OvrDistribution", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrDistribution)
            Me.columnOvrAuditorFee = New DataColumn("OvrAuditorFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrAuditorFee)
            Me.columnOvrOthCharges1 = New DataColumn("OvrOthCharges1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges1)
            Me.columnOvrOthCharges2 = New DataColumn("OvrOthCharges2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges2)
            Me.columnOvrOthCharges3 = New DataColumn("OvrOthCharges3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrOthCharges3)
            Me.columnOvrLicenseFee = New DataColumn("OvrLicenseFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrLicenseFee)
            Me.columnOvrGSTRevCharge = New DataColumn("OvrGSTRevCharge", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrGSTRevCharge)
            Me.columnOvrBrokerageFee = New DataColumn("OvrBrokerageFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrBrokerageFee)
            Me.columnOvrPerfFee = New DataColumn("OvrPerfFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrPerfFee)
            Me.columnOvrPerfFeeC = New DataColumn("OvrPerfFeeC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrPerfFeeC)
            ' BuyPrice is the only price with an override column. There is no OvrSellPrice or
            ' OvrValPrice.
            Me.columnOvrBuyPrice = New DataColumn("OvrBuyPrice", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrBuyPrice)
            ' OvrMCR is the only Ovr column typed Double; the others are Decimal. Doubles are
            ' binary, so 0.1 is held as 0.1000000000000000055511151231257827…. Converting to
            ' Decimal rounds to 15 significant digits. With Option Strict Off, mixing it with
            ' Decimal columns compiles without an explicit conversion, so the rounding step is
            ' easy to miss.
            Me.columnOvrMCR = New DataColumn("OvrMCR", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            ' OvrMCR has no non-override MCR column in this table.
            MyBase.Columns.Add(Me.columnOvrMCR)
            Me.columnOvrAUMCharges1 = New DataColumn("OvrAUMCharges1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrAUMCharges1)
            Me.columnOvrAUMCharges2 = New DataColumn("OvrAUMCharges2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrAUMCharges2)
            ' Each GSTFlag column is a required Boolean, so every fee needs an explicit True or
            ' False on every row.
            Me.columnGSTFlagMngFee = New DataColumn("GSTFlagMngFee", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' Convert.ToBoolean accepts only the strings "True" and "False", in any case. Text
            ' such as "Y" cannot be turned into a flag that way.
            MyBase.Columns.Add(Me.columnGSTFlagMngFee)
            Me.columnGSTFlagTrusteeFee = New DataColumn("GSTFlagTrusteeFee", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagTrusteeFee)
            Me.columnGSTFlagCustodianFee = New DataColumn("GSTFlagCustodianFee", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagCustodianFee)
            Me.columnGSTFlagAuditorFee = New DataColumn("GSTFlagAuditorFee", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagAuditorFee)
            Me.columnGSTFlagOthCharges1 = New DataColumn("GSTFlagOthCharges1", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagOthCharges1)
            Me.columnGSTFlagOthCharges2 = New DataColumn("GSTFlagOthCharges2", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagOthCharges2)
            Me.columnGSTFlagOthCharges3 = New DataColumn("GSTFlagOthCharges3", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagOthCharges3)
            Me.columnGSTFlagLicenseFee = New DataColumn("GSTFlagLicenseFee", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagLicenseFee)
            Me.columnGSTFlagBrokerageFee = New DataColumn("GSTFlagBrokerageFee", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagBrokerageFee)
            Me.columnGSTFlagPerfFee = New DataColumn("GSTFlagPerfFee", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagPerfFee)
            Me.columnGSTFlagPerfFeeC = New DataColumn("GSTFlagPerfFeeC", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagPerfFeeC)
            Me.columnGSTFlagAUMCharges1 = New DataColumn("GSTFlagAUMCharges1", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagAUMCharges1)
            Me.columnGSTFlagAUMCharges2 = New DataColumn("GSTFlagAUMCharges2", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTFlagAUMCharges2)
            ' DistriStatus is String, while the Distribution amount further up is Decimal.
            Me.columnDistriStatus = New DataColumn("DistriStatus", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistriStatus)
            ' ExtFlag is Int16, so only -32,768 to 32,767 fit. UPMethod below has the same range.
            ' An Integer value of 40,000 cannot be stored in either column.
            Me.columnExtFlag = New DataColumn("ExtFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ExtFlag is a number, not a Boolean. A filter on it has to compare with numeric
            ' values.
            MyBase.Columns.Add(Me.columnExtFlag)
            ' CalcFlag is a required Boolean, unlike the String CloseFlag and the Int16 ExtFlag.
            Me.columnCalcFlag = New DataColumn("CalcFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' CalcFlag is a Boolean, so a filter on it reads "CalcFlag = True" with no quotes. The
            ' same test on CloseFlag would need a quoted string.
            MyBase.Columns.Add(Me.columnCalcFlag)
            ' RefFundCode allows 15 characters against qFundCode's 18. A fund code of 16 to 18
            ' characters is accepted as qFundCode but rejected if assigned here.
            Me.columnRefFundCode = New DataColumn("RefFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' No relation or foreign key is defined in this method. A RefFundCode value does not
            ' have to appear as any row's qFundCode.
            MyBase.Columns.Add(Me.columnRefFundCode)
            ' qCurrencyCode is not part of the key. A fund on a given date therefore has exactly
            ' one row, and so one currency code.
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            ' UnitRatio and ExchgRate are Double too, with the same binary representation and
            ' conversion rounding as OvrMCR. Multiplying them into Decimal amounts such as NAV or
            ' TotalUnits passes through that conversion.
            Me.columnUnitRatio = New DataColumn("UnitRatio", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False rules out only DBNull, so a Double column can still hold NaN or
            ' infinity. CDec(Double.NaN) throws OverflowException. Code that converts UnitRatio to
            ' Decimal fails on such a value rather than storing it.
            MyBase.Columns.Add(Me.columnUnitRatio)
            ' Double arithmetic carries binary error. 1.1 * 3 gives 3.3000000000000003. CDec of
            ' that result keeps 15 significant digits and yields 3.3, but comparing the raw
            ' Doubles for equality with 3.3 gives False.
            Me.columnExchgRate = New DataColumn("ExchgRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            ' Int16 like ExtFlag, and subject to the same range.
            Me.columnUPMethod = New DataColumn("UPMethod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMethod)
            ' Any DateTime satisfies the rule on LastCalculation, DateTime.MinValue included. Only
            ' DBNull is refused.
            Me.columnLastCalculation = New DataColumn("LastCalculation", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastCalculation)
            ' Remarks is text with no content rule. Any non-null string is accepted, however
            ' short.
            Me.columnRemarks = New DataColumn("Remarks", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            ' PublishPriceRoundOption is text, while PubPriceRnding further up is Int32. A Select
            ' filter comparing them needs a conversion.
            Me.columnPublishPriceRoundOption = New DataColumn("PublishPriceRoundOption", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPublishPriceRoundOption)
            ' BCC is text with the same unbounded length setting as Remarks.
            Me.columnBCC = New DataColumn("BCC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            ' OvrHWM and OvrHWMDate are required like the other Ovr columns, so a row always
            ' carries an override value and date here.
            Me.columnOvrHWM = New DataColumn("OvrHWM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrHWM)
            Me.columnOvrHWMDate = New DataColumn("OvrHWMDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrHWMDate)
            ' CrCnFXGainInClass is text. Filters on it need quoted values.
            Me.columnCrCnFXGainInClass = New DataColumn("CrCnFXGainInClass", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrCnFXGainInClass)
            ' EqualCreditAmt and EqualCreditUnit, like ContRedeemAmt and ContRedeemUnit, split an
            ' amount from a unit count. The table does not relate the two through any price.
            Me.columnEqualCreditAmt = New DataColumn("EqualCreditAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditAmt)
            Me.columnEqualCreditUnit = New DataColumn("EqualCreditUnit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditUnit)
            Me.columnContRedeemAmt = New DataColumn("ContRedeemAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemAmt)
            Me.columnContRedeemUnit = New DataColumn("ContRedeemUnit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemUnit)
            ' KeyInDate is a full DateTime. It keeps the time of entry as well as the date.
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing True makes this constraint the table's PrimaryKey, ordered qValDate then
            ' qFundCode. Rows.Find needs the values in that same order, as New Object() {valDate,
            ' fundCode]. A second row with an existing date and fund code pair raises
            ' ConstraintException while constraints are enforced. During
            ' BeginLoadData/EndLoadData, or with EnforceConstraints False, the check waits until
            ' it is turned back on. Unless the table's CaseSensitive is True, fund codes "abc" and
            ' "ABC" on the same date collide. The constraint can only be added after both columns
            ' are already in Columns.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqValDate, Me.columnqFundCode}, true))
            ' Being part of the primary key already forces AllowDBNull False on both key columns.
            ' These two lines keep that explicit.
            Me.columnqValDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' Assigning a string longer than MaxLength throws ArgumentException; shorter strings
            ' are kept as they are, not padded. A 19-character fund code is rejected here.
            Me.columnqFundCode.MaxLength = 18
            ' From here on every column is made non-nullable. Changing AllowDBNull or MaxLength on
            ' a table that already holds rows throws if an existing value breaks the new rule.
            Me.columnLastValDate.AllowDBNull = false
            ' Inside BeginLoadData and EndLoadData the null checks are deferred too. A row loaded
            ' with DBNull in any of these columns makes EndLoadData raise ConstraintException for
            ' the whole load.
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
            ' Setting AllowDBNull on a column in an empty table cannot conflict with existing
            ' data. During construction this block runs before any row can exist.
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
            ' The current fee columns are required like their BF counterparts. A fund with no fee
            ' of a given kind still needs a value such as 0 in each of that fee's columns.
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
            ' The 300-character limit applies to each String rate column it is set on. Each of
            ' those columns has its own MaxLength line.
            Me.columnMngFeeRate.MaxLength = 300
            Me.columnTrusteeFeeRate.AllowDBNull = false
            Me.columnTrusteeFeeRate.MaxLength = 300
            ' AuditorFeeAmt has no MaxLength line because it is Decimal.
            Me.columnAuditorFeeAmt.AllowDBNull = false
            Me.columnCustodianFeeRate.AllowDBNull = false
            Me.columnCustodianFeeRate.MaxLength = 300
            Me.columnCustodianFeeAmt.AllowDBNull = false
            Me.columnBrokerageFeeRate.AllowDBNull = false
            Me.columnBrokerageFeeRate.MaxLength = 300
            Me.columnOthCharges1Rate.AllowDBNull = false
            Me.columnOthCharges1Rate.MaxLength = 300
            ' OthCharges2Rate and OthCharges3Rate get no MaxLength line because they are Decimal.
            ' OthCharges1Rate, a String, does get one.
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
            ' BenchmarkIndex is limited to 20 characters and required.
            Me.columnBenchmarkIndex.MaxLength = 20
            ' BuySellDiff is a stored value. The table does not recompute it from BuyPrice and
            ' SellPrice.
            Me.columnBuySellDiff.AllowDBNull = false
            Me.columnFeeCalcMethod.AllowDBNull = false
            ' The method code columns each take at most 5 characters. The same limit applies to
            ' CloseFlag and DistriStatus.
            Me.columnFeeCalcMethod.MaxLength = 5
            Me.columnTaxCalcMethod.AllowDBNull = false
            Me.columnTaxCalcMethod.MaxLength = 5
            Me.columnRebateMethod.AllowDBNull = false
            Me.columnRebateMethod.MaxLength = 5
            Me.columnUnitCreationMethod.AllowDBNull = false
            Me.columnUnitCreationMethod.MaxLength = 5
            Me.columnPerfFeeCalcMethod.AllowDBNull = false
            Me.columnPerfFeeCalcMethod.MaxLength = 5
            ' Both lags are required but not range-checked. A negative or very large lag is stored
            ' as given.
            Me.columnUnitCreationSettLag.AllowDBNull = false
            Me.columnUnitCancellationSettLag.AllowDBNull = false
            Me.columnCloseFlag.AllowDBNull = false
            Me.columnCloseFlag.MaxLength = 5
            Me.columnPubPriceRnding.AllowDBNull = false
            ' Each override column is required on every row, whether or not any override applies.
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
            ' OvrMCR is required, but a stored NaN still counts as a value, for the reason given
            ' at UnitRatio.
            Me.columnOvrMCR.AllowDBNull = false
            Me.columnOvrAUMCharges1.AllowDBNull = false
            Me.columnOvrAUMCharges2.AllowDBNull = false
            ' The flags are required here in the same order they were added. As noted at the GST
            ' amounts, that order differs from the order of the amount columns.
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
            ' ExtFlag and UPMethod are required Int16 columns. Zero is an allowed value, not an
            ' absent one.
            Me.columnExtFlag.AllowDBNull = false
            Me.columnCalcFlag.AllowDBNull = false
            Me.columnRefFundCode.AllowDBNull = false
            ' MaxLength counts UTF-16 code units, the same as String.Length. A character outside
            ' the Basic Multilingual Plane counts as two, so fewer than 15 such characters can
            ' fill RefFundCode.
            Me.columnRefFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            ' Any currency code longer than 3 characters is rejected. Shorter ones are accepted,
            ' since MaxLength sets no minimum.
            Me.columnqCurrencyCode.MaxLength = 3
            ' UnitRatio and ExchgRate are required Doubles. NaN and infinity still pass this rule.
            Me.columnUnitRatio.AllowDBNull = false
            Me.columnExchgRate.AllowDBNull = false
            Me.columnUPMethod.AllowDBNull = false
            ' LastCalculation is required, so even a row not yet calculated carries a DateTime
            ' here.
            Me.columnLastCalculation.AllowDBNull = false
            Me.columnRemarks.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit. It is
            ' still non-nullable, so a row with no remark needs a non-null string. BCC below
            ' follows the same rule.
            Me.columnRemarks.MaxLength = 2147483647
            ' A 21-character option string throws ArgumentException, while one of 20 characters or
            ' fewer fits.
            Me.columnPublishPriceRoundOption.AllowDBNull = false
            Me.columnPublishPriceRoundOption.MaxLength = 20
            ' BCC must hold a non-null string on every row, even when there is nothing to put in
            ' it.
            Me.columnBCC.AllowDBNull = false
            Me.columnBCC.MaxLength = 2147483647
            ' OvrHWM and OvrHWMDate are required separately. Each needs its own value, and neither
            ' gets its value from the other or from HWM and HWMDate.
            Me.columnOvrHWM.AllowDBNull = false
            Me.columnOvrHWMDate.AllowDBNull = false
            Me.columnCrCnFXGainInClass.AllowDBNull = false
            ' CrCnFXGainInClass is a String limited to 10 characters, not a Boolean or number.
            Me.columnCrCnFXGainInClass.MaxLength = 10
            ' The equalisation and redemption amount and unit columns are required, so rows
            ' without such activity still carry a value, such as 0, in each.
            Me.columnEqualCreditAmt.AllowDBNull = false
            Me.columnEqualCreditUnit.AllowDBNull = false
            Me.columnContRedeemAmt.AllowDBNull = false
            Me.columnContRedeemUnit.AllowDBNull = false
            ' KeyInDate has no DateTimeMode set, like the other date columns. It keeps the Kind of
            ' whatever DateTime is written to it.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            ' KeyInBy takes at most 20 characters. KeyInDate is required alongside it, so every
            ' row records both.
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
    End Class
    
End Class
End Namespace
