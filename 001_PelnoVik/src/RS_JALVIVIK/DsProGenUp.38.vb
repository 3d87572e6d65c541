Option Strict Off
Option Explicit On


Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingTrnRow)
        
        ''' <summary>
        ''' Each accessor returns the table's DataColumn object itself, never a row value. Passing
        ''' it to a row's indexer or to IsNull reaches the column without a lookup by name string,
        ''' so a mistyped name fails to build instead of failing at run time. DebuggerNonUserCode
        ''' makes the debugger step over these getters by default. GeneratedCode marks them as
        ''' produced by the TypedDataSetGenerator, and code-analysis tools use that mark to skip
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecCostBFColumn() As Global.System.Data.DataColumn
            Get
                ' Every accessor in this table has the same shape. The property is the column name
                ' plus "Column", and it returns the field named "column" plus the column name. A
                ' column added to the table needs both a field and an accessor in this form before
                ' callers can reach it through a typed property.
                Return Me.columnSecCostBF
            End Get
        End Property
        
        ''' <summary>
        ''' SecCost sits between SecCostBF, which comes first, and SecCostTran. TotalUnits has the
        ''' opposite order, with its BF column after it. Code that assumes a BF column always
        ''' follows its partner, or always precedes it, picks the wrong neighbour for one of these
        ''' two pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecCostColumn() As Global.System.Data.DataColumn
            Get
                ' The getter reads the field and does nothing else: no lookup in the Columns
                ' collection, no lock and no check. If columnSecCost holds Nothing, Nothing is
                ' returned, and the failure appears later, where the caller passes the result to a
                ' row indexer or to IsNull.
                Return Me.columnSecCost
            End Get
        End Property
        
        ''' <summary>
        ''' SecCostTran has no BF, Dollar or GST partner. It closes the SecCost group and is the
        ''' last column before the Check block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecCostTranColumn() As Global.System.Data.DataColumn
            Get
                ' The field is returned by reference. Two calls with no change to
                ' columnSecCostTran in between give the same instance, so the results compare
                ' equal with Is.
                Return Me.columnSecCostTran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckZeroAllColumn() As Global.System.Data.DataColumn
            Get
                ' The five Check columns sit together in one block. None of them has a BF, Dollar
                ' or GST counterpart.
                Return Me.columnCheckZeroAll
            End Get
        End Property
        
        ''' <summary>
        ''' CheckTB and CheckBFTB differ by a BF placed in the middle of the name. Every other BF
        ''' column here carries BF as a suffix, so a search for names ending in BF misses CheckBFTB.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckTBColumn() As Global.System.Data.DataColumn
            Get
                ' DataColumn is a class, so this returns a reference to the column object. A
                ' change made through it, such as setting Caption or DefaultValue, is seen by
                ' every other holder of columnCheckTB.
                Return Me.columnCheckTB
            End Get
        End Property
        
        ''' <summary>
        ''' In declaration order the block runs CheckZeroAll, CheckTB, CheckBS, CheckBFTB, CheckVal.
        ''' CheckBS therefore separates CheckBFTB from CheckTB, the name that CheckBFTB extends.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBS
            End Get
        End Property
        
        ''' <summary>
        ''' CheckBFTB is the only BF column with no same-named partner once BF is removed. Stripping
        ''' BF gives CheckTB, and CheckTB is the column immediately before CheckBS.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBFTBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBFTB
            End Get
        End Property
        
        ''' <summary>
        ''' CheckVal ends the Check block. TotalUnits follows directly, with no other accessor in
        ''' between.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckVal
            End Get
        End Property
        
        ''' <summary>
        ''' TotalUnits and TotalUnitsBF are the only units columns with a BF partner. None of the
        ''' four movement columns that follow has a BF column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalUnitsBFColumn() As Global.System.Data.DataColumn
            Get
                ' TotalUnitsBF is the BF partner of TotalUnits and sits directly after it.
                Return Me.columnTotalUnitsBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsCreatedColumn() As Global.System.Data.DataColumn
            Get
                ' The four unit-movement columns, UnitsCreated, UnitsReInvest, UnitsRedeem and
                ' UnitsBonus, are matched in the same order by DollarCreated, DollarReinvest,
                ' DollarRedeem and DollarBonus. The casing differs between UnitsReInvest and
                ' DollarReinvest. VB matches identifiers without regard to case, but XML written
                ' from the DataSet uses column names, and XML is case-sensitive.
                Return Me.columnUnitsCreated
            End Get
        End Property
        
        ''' <summary>
        ''' VB code can reach UnitsReInvestColumn under any casing, because identifier matching in
        ''' VB ignores case. The column's name string is whatever the field holds, so it is not
        ''' derived from the property name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsReInvestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsReInvest
            End Get
        End Property
        
        ''' <summary>
        ''' UnitsRedeem is third among the units movements and lines up with DollarRedeem, third
        ''' among the dollar movements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsRedeemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsRedeem
            End Get
        End Property
        
        ''' <summary>
        ''' UnitsBonus ends the units movements. The dollar movements start at the next accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsBonus
            End Get
        End Property
        
        ''' <summary>
        ''' None of the four Dollar columns has a BF or GST partner. They are the last columns
        ''' before the GAV and NAV group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDollarCreated
            End Get
        End Property
        
        ''' <summary>
        ''' DollarReinvest is second among the dollar movements, the same position UnitsReInvest
        ''' holds among the units movements. Code that pairs the two blocks by position reaches the
        ''' right partner despite the different casing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarReinvestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDollarReinvest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarRedeemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDollarRedeem
            End Get
        End Property
        
        ''' <summary>
        ''' DollarBonus ends the movement block. GAV follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDollarBonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GAVColumn() As Global.System.Data.DataColumn
            Get
                ' GAV and NAV each have an x variant next to them, and NAV also has NAVAdj. The
                ' three NAV columns are distinct columns, so reading one does not read the others.
                Return Me.columnGAV
            End Get
        End Property
        
        ''' <summary>
        ''' GAVx and NAVx are the only columns whose names end in a lowercase x, and each sits
        ''' directly after its base column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GAVxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGAVx
            End Get
        End Property
        
        ''' <summary>
        ''' NAV is followed by two columns, NAVx and NAVAdj, while GAV is followed only by GAVx. The
        ''' GAV and NAV groups therefore differ in size, two against three.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVx
            End Get
        End Property
        
        ''' <summary>
        ''' NAVAdj is the last of the NAV group. The asset columns start at EquityLoc, the next
        ''' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EquityLocColumn() As Global.System.Data.DataColumn
            Get
                ' Equity and Bond each come as a Loc and FXN pair, and Cash comes as Cash and
                ' CashFX. The suffixes differ between the asset pairs and the cash pair, so a
                ' search for "FXN" does not find CashFX.
                Return Me.columnEquityLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EquityFXNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquityFXN
            End Get
        End Property
        
        ''' <summary>
        ''' The Bond pair repeats the Equity pair's order, with Loc first and FXN second. The four
        ''' columns run EquityLoc, EquityFXN, BondLoc, BondFXN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BondLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BondFXNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondFXN
            End Get
        End Property
        
        ''' <summary>
        ''' Trusts, Repo, DevMV and OthersMV have no Loc and FXN split. DevMV and OthersMV carry an
        ''' MV suffix, and Trusts and Repo carry none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrustsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RepoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevMV
            End Get
        End Property
        
        ''' <summary>
        ''' OthersMV is a different column from Others further down, and the two share only a
        ''' prefix. A prefix search for "Others" returns both. A search for "Oth" also returns
        ''' OthDebtor, OthCreditor, the OthCharges columns and their BF and GST forms.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthersMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthersMV
            End Get
        End Property
        
        ''' <summary>
        ''' Cash and CashFX follow the MV columns and come before the debtor block. Unlike Equity
        ''' and Bond, the base cash column has no Loc suffix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDebtorColumn() As Global.System.Data.DataColumn
            Get
                ' Debtor and creditor columns come in pairs for Trade, Mngt and Oth, all in the
                ' singular. The FX versions further down are plural, FXDebtors and FXCreditors,
                ' and FXDivDebtors has no creditor partner. A search for "Debtor" matches both
                ' spellings, but an exact-name match does not.
                Return Me.columnTradeDebtor
            End Get
        End Property
        
        ''' <summary>
        ''' TradeCreditor sits directly after TradeDebtor. Each debtor and creditor pair here lists
        ''' the debtor first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeCreditorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeCreditor
            End Get
        End Property
        
        ''' <summary>
        ''' MngtDebtor and MngtCreditor use the prefix Mngt, while the fee columns use Mng, as in
        ''' MngFee and MngRebate. A search for "MngFee" does not find the Mngt pair, and a search
        ''' for "Mngt" finds no fee column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngtDebtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngtDebtor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngtCreditorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngtCreditor
            End Get
        End Property
        
        ''' <summary>
        ''' DivAccrual stands alone between the Mngt pair and DivTaxRec and has no creditor column.
        ''' It and DivTaxRec are the only Div columns before FXDivDebtors near the end.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DivAccrualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivAccrual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DivTaxRecColumn() As Global.System.Data.DataColumn
            Get
                ' DivTaxRec sits between DivAccrual and the Oth pair and has no creditor
                ' counterpart.
                Return Me.columnDivTaxRec
            End Get
        End Property
        
        ''' <summary>
        ''' The Oth pair closes the debtor and creditor block. ProTax follows, so the block holds
        ''' three pairs plus the two unpaired Div columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthDebtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthDebtor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCreditorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCreditor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProTaxColumn() As Global.System.Data.DataColumn
            Get
                ' ProTax, ProDefTax and ProDistri form one group of three, while the tax block
                ' near the end holds a separate TaxDefToday. The two sets share no column, so
                ' updating one leaves the other untouched.
                Return Me.columnProTax
            End Get
        End Property
        
        ''' <summary>
        ''' ProDefTax puts Def before Tax. TaxDefToday, in the later tax block, puts Tax first, so a
        ''' search for "DefTax" finds only this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProDefTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProDefTax
            End Get
        End Property
        
        ''' <summary>
        ''' ProDistri and Distribution are different columns in different blocks, and neither
        ''' accessor refers to the other's field. A value written through one does not show in the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProDistriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProDistri
            End Get
        End Property
        
        ''' <summary>
        ''' Others and SumCF sit between the Pro group and the BF fee block. Neither has a BF, GST
        ''' or Dollar partner.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthers
            End Get
        End Property
        
        ''' <summary>
        ''' SumCF is the last column before the BF fee block, which begins with MngFeeBF.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SumCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeBFColumn() As Global.System.Data.DataColumn
            Get
                ' This block holds fourteen BF fee columns. Each one has a same-named column
                ' without the BF suffix in the block that follows, from MngFee through
                ' GSTRevCharge. Keep the two lists in step when a fee is added or removed, because
                ' a BF column with no current-day partner breaks the pairing that the rest of the
                ' table follows.
                Return Me.columnMngFeeBF
            End Get
        End Property
        
        ''' <summary>
        ''' MngRebate is the only fee with a BF column but no GST column. Code that builds a GST
        ''' name from each BF name finds nothing for MngRebateBF.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngRebateBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngRebateBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFeeBF
            End Get
        End Property
        
        ''' <summary>
        ''' AUMCharges1BF and AUMCharges2BF sit early in the BF block but near the end of the
        ''' current-day block. Counting from zero, position 3 holds AUMCharges1BF in the BF block
        ''' and Distribution in the current-day block, and the positions already disagree from
        ''' TrusteeFeeBF at position 2. Removing the trailing BF from each of the fourteen names
        ''' gives an existing current-day name, so match by name, not by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges1BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUMCharges1BF
            End Get
        End Property
        
        ''' <summary>
        ''' AUMCharges2BF is followed by AuditorFeeBF. In the current-day block, AUMCharges2 is
        ''' followed by GSTRevCharge instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges2BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUMCharges2BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuditorFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditorFeeBF
            End Get
        End Property
        
        ''' <summary>
        ''' CustodianFeeBF and BrokerageFeeBF have current-day partners that are each followed by a
        ''' OneDay column. A BF index and a current-day index therefore drift further apart after
        ''' each of these fees.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianFeeBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerageFeeBF
            End Get
        End Property
        
        ''' <summary>
        ''' The three OthCharges columns are contiguous in all three blocks. The number comes before
        ''' BF in the BF names and after GST in the GST names, as in OthCharges1BF and
        ''' GSTOthCharges1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges1BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges1BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges2BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges2BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges3BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges3BF
            End Get
        End Property
        
        ''' <summary>
        ''' LicensesFeesBF has both words plural, and its current-day and GST forms keep that
        ''' spelling, as LicensesFees and GSTLicensesFees.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicensesFeesBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensesFeesBF
            End Get
        End Property
        
        ''' <summary>
        ''' PerfFeeBF pairs with PerfFee only. PerfFeeC has no BF column, so stripping BF never
        ''' produces PerfFeeC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeeBF
            End Get
        End Property
        
        ''' <summary>
        ''' GSTRevChargeBF is the last BF column and the only one with a GST prefix. Stripping BF
        ''' gives GSTRevCharge, the last column of the current-day block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRevChargeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRevChargeBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeColumn() As Global.System.Data.DataColumn
            Get
                ' The current-day fee block has five columns with no BF partner: OneDayMngRebate,
                ' Distribution, OneDayCustodianFee, OneDayBrokerageFee and PerfFeeC. Code that
                ' walks BF and current-day columns side by side must not assume the two blocks
                ' have the same length. Here the counts are 14 and 19.
                Return Me.columnMngFee
            End Get
        End Property
        
        ''' <summary>
        ''' MngRebate has a BF column and a OneDay column but no GST column. Among the current-day
        ''' fees it is the only one with that mix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngRebateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngRebate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OneDayMngRebateColumn() As Global.System.Data.DataColumn
            Get
                ' Only three fees have a OneDay column: MngRebate, CustodianFee and BrokerageFee.
                ' Each OneDay column sits directly after its fee column.
                Return Me.columnOneDayMngRebate
            End Get
        End Property
        
        ''' <summary>
        ''' Distribution and PerfFeeC are the only current-day columns without a BF partner that are
        ''' not OneDay columns. Distribution also has no GST column, while PerfFeeC has GSTPerfFeeC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistribution
            End Get
        End Property
        
        ''' <summary>
        ''' TrusteeFee has a BF column and a GST column but no OneDay column, and the same holds for
        ''' AuditorFee, which follows it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuditorFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditorFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianFee
            End Get
        End Property
        
        ''' <summary>
        ''' OneDay and GST are both prefixes, and no column combines them. The three OneDay columns
        ''' have no GST form, so a loop that adds GST to every current-day name fails on them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OneDayCustodianFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOneDayCustodianFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerageFee
            End Get
        End Property
        
        ''' <summary>
        ''' OneDayBrokerageFee is the last of the three OneDay columns. The OthCharges columns
        ''' follow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OneDayBrokerageFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOneDayBrokerageFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges3
            End Get
        End Property
        
        ''' <summary>
        ''' LicensesFees sits between OthCharges3 and PerfFee, the same neighbours it has in the BF
        ''' block and in the GST block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicensesFeesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicensesFees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeColumn() As Global.System.Data.DataColumn
            Get
                ' PerfFee and PerfFeeC are separate columns backed by separate fields,
                ' columnPerfFee and columnPerfFeeC. The C suffix is part of the name and is not a
                ' variant of the same column.
                Return Me.columnPerfFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeCColumn() As Global.System.Data.DataColumn
            Get
                ' PerfFeeC is paired with GSTPerfFeeC but has no BF column, unlike PerfFee, which
                ' has both PerfFeeBF and GSTPerfFee.
                Return Me.columnPerfFeeC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges1Column() As Global.System.Data.DataColumn
            Get
                ' AUMCharges1 and AUMCharges2 come after PerfFeeC here and in the GST block, but
                ' come right after TrusteeFeeBF in the BF block.
                Return Me.columnAUMCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges2Column() As Global.System.Data.DataColumn
            Get
                ' AUMCharges2 is the last fee before GSTRevCharge closes the current-day block.
                Return Me.columnAUMCharges2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRevChargeColumn() As Global.System.Data.DataColumn
            Get
                ' GSTRevCharge carries no fee name after the GST prefix, and it is the only GST
                ' column that also has a BF column, GSTRevChargeBF. Matching code that strips
                ' "GST" to find the related fee finds nothing for it.
                Return Me.columnGSTRevCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTMngFeeColumn() As Global.System.Data.DataColumn
            Get
                ' Thirteen GST columns follow, each named GST plus a fee column. MngRebate,
                ' Distribution and the three OneDay columns have no GST column. None of these GST
                ' columns has a BF partner. GSTRevCharge stands apart, because it has a BF column
                ' and no fee column of its own.
                Return Me.columnGSTMngFee
            End Get
        End Property
        
        ''' <summary>
        ''' The GST block follows the current-day order, skipping the five columns that have no GST
        ''' form. It does not follow the BF order, which is why GSTTrusteeFee comes second even
        ''' though TrusteeFeeBF is third among the BF columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTTrusteeFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTTrusteeFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAuditorFeeColumn() As Global.System.Data.DataColumn
            Get
                ' Each GST accessor returns its own field, columnGST plus the fee name. No GST
                ' column shares a DataColumn object with its fee column.
                Return Me.columnGSTAuditorFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTCustodianFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTCustodianFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTBrokerageFeeColumn() As Global.System.Data.DataColumn
            Get
                ' GSTBrokerageFee is fifth in the GST block. The next three are GSTOthCharges1 to
                ' GSTOthCharges3, contiguous as in the other fee blocks.
                Return Me.columnGSTBrokerageFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTOthCharges1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTOthCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTOthCharges2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTOthCharges2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTOthCharges3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTOthCharges3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTLicensesFeesColumn() As Global.System.Data.DataColumn
            Get
                ' GSTLicensesFees keeps the plural spelling of LicensesFees, so a name built by
                ' adding GST to the fee name matches it exactly.
                Return Me.columnGSTLicensesFees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTPerfFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTPerfFee
            End Get
        End Property
        
        ''' <summary>
        ''' Stripping GST from GSTPerfFeeC gives PerfFeeC, and adding BF to that gives a name with
        ''' no column. For the other twelve GST columns here, the same two steps reach an existing
        ''' BF column, such as GSTMngFee to MngFee to MngFeeBF.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTPerfFeeCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTPerfFeeC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAUMCharges1Column() As Global.System.Data.DataColumn
            Get
                ' GSTAUMCharges1 and GSTAUMCharges2 end the GST block. The income-tax block begins
                ' at the next accessor.
                Return Me.columnGSTAUMCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAUMCharges2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAUMCharges2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAllowExpColumn() As Global.System.Data.DataColumn
            Get
                ' TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday and
                ' TaxDefToday form the income-tax block. The name TaxAggregrateGrossInc must be
                ' used exactly as spelled here, because the accessor and any row lookup both
                ' depend on it.
                Return Me.columnTaxAllowExp
            End Get
        End Property
        
        ''' <summary>
        ''' TaxGrossIncomeChrg shortens Charge to Chrg, while GSTRevCharge and the OthCharges
        ''' columns spell it out. A search for "Charge" misses this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxGrossIncomeChrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxGrossIncomeChrg
            End Get
        End Property
        
        ''' <summary>
        ''' TaxAggregrateGrossInc shortens Income to Inc, while TaxGrossIncomeChrg spells it out. A
        ''' search for "GrossIncome" finds only TaxGrossIncomeChrg, and a search for "GrossInc"
        ''' finds both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAggregrateGrossIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAggregrateGrossInc
            End Get
        End Property
        
        ''' <summary>
        ''' TaxInc has a Today form, TaxIncToday. TaxDefToday has no TaxDef column without Today, so
        ''' the two Today columns are not built the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxIncTodayColumn() As Global.System.Data.DataColumn
            Get
                ' TaxIncToday and TaxDefToday are the only columns with a Today suffix. They are
                ' separate from TaxInc, and a value written to one does not appear in the other.
                Return Me.columnTaxIncToday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxDefTodayColumn() As Global.System.Data.DataColumn
            Get
                ' TaxDefToday closes the income-tax block, and FXDivDebtors follows.
                Return Me.columnTaxDefToday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXDivDebtorsColumn() As Global.System.Data.DataColumn
            Get
                ' FXDivDebtors, FXDebtors and FXCreditors come after the tax block rather than
                ' with the other debtor and creditor pairs, so the table's column order does not
                ' group them together.
                Return Me.columnFXDivDebtors
            End Get
        End Property
        
        ''' <summary>
        ''' FXDebtors and FXCreditors form a pair and list the debtor first, like the earlier pairs.
        ''' FXDivDebtors, before them, stands alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXDebtorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXDebtors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXCreditorsColumn() As Global.System.Data.DataColumn
            Get
                ' FXCreditors is the only plural creditor column. TaxRate and MngFeeRate follow.
                Return Me.columnFXCreditors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                ' TaxRate and MngFeeRate are the only rate columns in the table. These getters
                ' return the column without looking at any value, so they apply no range check to
                ' what rows hold.
                Return Me.columnTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeRateColumn() As Global.System.Data.DataColumn
            Get
                ' MngFeeRate is the last column accessor, and the table's own column list ends
                ' here.
                Return Me.columnMngFeeRate
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
