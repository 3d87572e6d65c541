Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateDataTable
        Inherits TypedTableBase(Of pBoAAAUPricingTrnSelectByCompanyByStateRow)
        
        ''' <summary>
        ''' Each property in this table returns the DataColumn object for one field, not a value
        ''' from any row. Pass it to a row's indexer or to IsNull to reach that field in a given
        ''' row. Indexing by the DataColumn avoids the name lookup that a string index needs.
        ''' DebuggerNonUserCode makes Step Into pass over these getters when Just My Code is on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsReInvestColumn() As DataColumn
            Get
                ' The property is ReadOnly, so callers can read the column but cannot swap it; the
                ' set of columns belongs to the table.
                Return Me.columnUnitsReInvest
            End Get
        End Property
        
        ''' <summary>
        ''' This getter hands back the table's own DataColumn object, not a copy. Changing a
        ''' property on it, such as DefaultValue, AllowDBNull or Caption, changes that column for
        ''' every row in this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsRedeemColumn() As DataColumn
            Get
                ' The field is returned as it stands, with no check. If it was never assigned,
                ' callers get Nothing and the failure shows up later, where the column is used.
                Return Me.columnUnitsRedeem
            End Get
        End Property
        
        ''' <summary>
        ''' UnitsBonus and DollarBonus are two separate columns. No getter here converts a unit
        ''' count into a dollar amount or back; any such link is made by whatever code fills or
        ''' reads the rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsBonusColumn() As DataColumn
            Get
                ' Each call returns the same object reference. An Is comparison between two calls
                ' is therefore True, which lets code check which column it was given without
                ' comparing names.
                Return Me.columnUnitsBonus
            End Get
        End Property
        
        ''' <summary>
        ''' DollarCreated is read and written through the row indexer with this object. Assigning a
        ''' value raises the table's ColumnChanging and ColumnChanged events for this column, in
        ''' that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarCreatedColumn() As DataColumn
            Get
                ' The getter reads no row, so it returns the same object whether the table holds
                ' no rows or many.
                Return Me.columnDollarCreated
            End Get
        End Property
        
        ''' <summary>
        ''' To get the value a row held before its last AcceptChanges, pass this column with
        ''' DataRowVersion.Original to the row indexer. A row added since the last AcceptChanges has
        ''' no Original version, so that read throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarReinvestColumn() As DataColumn
            Get
                Return Me.columnDollarReinvest
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Select, Compute and DataView.Sort take string expressions rather than
        ''' DataColumn objects. Build those strings from DollarRedeemColumn.ColumnName, so a change
        ''' to the schema name carries through.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarRedeemColumn() As DataColumn
            Get
                ' A row marked Deleted throws DeletedRowInaccessibleException when its current
                ' value is read through this column. Only its Original version can still be read.
                Return Me.columnDollarRedeem
            End Get
        End Property
        
        ''' <summary>
        ''' A field holding DBNull cannot be turned into a number. Option Strict Off in this file
        ''' lets a conversion such as CDec on the raw Object compile, but it throws
        ''' InvalidCastException at run time, so test IsNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarBonusColumn() As DataColumn
            Get
                Return Me.columnDollarBonus
            End Get
        End Property
        
        ''' <summary>
        ''' GAV and GAVx are two distinct columns, as are NAV and NAVx below. A change to one is not
        ''' reflected in the other through these getters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GAVColumn() As DataColumn
            Get
                ' Like every getter in this table, this is a single return of a private field. No
                ' search of the Columns collection happens at call time.
                Return Me.columnGAV
            End Get
        End Property
        
        ''' <summary>
        ''' GAVx is the counterpart of GAV. The row indexer must be given this column object to
        ''' reach it; passing GAVColumn reads the other field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GAVxColumn() As DataColumn
            Get
                Return Me.columnGAVx
            End Get
        End Property
        
        ''' <summary>
        ''' Rows of another table instance, including one made by Copy or Clone of this DataSet, own
        ''' different column objects. Indexing such a row with this table's NAVColumn throws
        ''' ArgumentException, so fetch the column from that row's own table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVColumn() As DataColumn
            Get
                ' The returned object keeps its identity for the life of the table. It is safe to
                ' cache in a local variable across a loop over many rows.
                Return Me.columnNAV
            End Get
        End Property
        
        ''' <summary>
        ''' NAVx can hold a value that differs from NAV in the same row. Nothing in this getter
        ''' keeps the two in step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVxColumn() As DataColumn
            Get
                Return Me.columnNAVx
            End Get
        End Property
        
        ''' <summary>
        ''' Equity and bond each have a Loc column and an FXN column. All four are separate, and any
        ''' total across them is left to callers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EquityLocColumn() As DataColumn
            Get
                Return Me.columnEquityLoc
            End Get
        End Property
        
        ''' <summary>
        ''' To sum EquityFXN over all rows, use the table's Compute with "Sum(" &amp;
        ''' EquityFXNColumn.ColumnName &amp; ")" and an empty filter. For example, rows holding 100
        ''' and 250 give 350.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EquityFXNColumn() As DataColumn
            Get
                Return Me.columnEquityFXN
            End Get
        End Property
        
        ''' <summary>
        ''' BondLoc pairs with BondFXN below, as EquityLoc pairs with EquityFXN above. The getters
        ''' do not tie the pairs together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BondLocColumn() As DataColumn
            Get
                Return Me.columnBondLoc
            End Get
        End Property
        
        ''' <summary>
        ''' Setting a field to DBNull.Value through this column throws NoNullAllowedException when
        ''' the column's AllowDBNull is False. Check that property before clearing a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BondFXNColumn() As DataColumn
            Get
                Return Me.columnBondFXN
            End Get
        End Property
        
        ''' <summary>
        ''' Trusts, Repo and Cash are separate columns. None of these getters computes a total from
        ''' them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrustsColumn() As DataColumn
            Get
                Return Me.columnTrusts
            End Get
        End Property
        
        ''' <summary>
        ''' Whether Repo accepts a given value is decided by the DataColumn's DataType and
        ''' constraints. This getter only exposes the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RepoColumn() As DataColumn
            Get
                Return Me.columnRepo
            End Get
        End Property
        
        ''' <summary>
        ''' Cash and CashFX below are two columns. A change to one leaves the other as it was.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashColumn() As DataColumn
            Get
                Return Me.columnCash
            End Get
        End Property
        
        ''' <summary>
        ''' DevMV and OthersMV are separate columns. OthersMV is also distinct from the plain Others
        ''' column further down.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevMVColumn() As DataColumn
            Get
                Return Me.columnDevMV
            End Get
        End Property
        
        ''' <summary>
        ''' Using OthersMVColumn and OthersColumn in place of each other reads a different field
        ''' with no error, since both belong to this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthersMVColumn() As DataColumn
            Get
                Return Me.columnOthersMV
            End Get
        End Property
        
        ''' <summary>
        ''' The row indexer returns Object. Convert to the numeric type only after ruling out
        ''' DBNull, as for any other column here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashFXColumn() As DataColumn
            Get
                Return Me.columnCashFX
            End Get
        End Property
        
        ''' <summary>
        ''' The getters from here to MngtCreditor alternate between Trade and Mngt, and between
        ''' debtor and creditor. Pick the right one by its full name; a near name reads another
        ''' field without any error.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeCreditorColumn() As DataColumn
            Get
                Return Me.columnTradeCreditor
            End Get
        End Property
        
        ''' <summary>
        ''' The order of these properties in the source says nothing about a column's position. Read
        ''' Ordinal from the column object when a position is needed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngtDebtorColumn() As DataColumn
            Get
                Return Me.columnMngtDebtor
            End Get
        End Property
        
        ''' <summary>
        ''' TradeDebtor sits between MngtDebtor and MngtCreditor in the source. It is a separate
        ''' column from TradeCreditor above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDebtorColumn() As DataColumn
            Get
                Return Me.columnTradeDebtor
            End Get
        End Property
        
        ''' <summary>
        ''' MngtCreditor is distinct from MngtDebtor, although both share the Mngt prefix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngtCreditorColumn() As DataColumn
            Get
                Return Me.columnMngtCreditor
            End Get
        End Property
        
        ''' <summary>
        ''' DivAccrual and DivTaxRec are separate columns. Neither getter derives one value from the
        ''' other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DivAccrualColumn() As DataColumn
            Get
                Return Me.columnDivAccrual
            End Get
        End Property
        
        ''' <summary>
        ''' If this column is removed from the table's Columns collection, the getter still returns
        ''' the same object. Its Table is then Nothing and its Ordinal is -1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DivTaxRecColumn() As DataColumn
            Get
                Return Me.columnDivTaxRec
            End Get
        End Property
        
        ''' <summary>
        ''' OthDebtor and OthCreditor pair by name with the Trade and Mngt debtor and creditor
        ''' columns above. They are read on their own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthDebtorColumn() As DataColumn
            Get
                Return Me.columnOthDebtor
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning to a column whose ReadOnly property is True throws ReadOnlyException once the
        ''' row is in the table. This getter neither sets nor checks that flag.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCreditorColumn() As DataColumn
            Get
                Return Me.columnOthCreditor
            End Get
        End Property
        
        ''' <summary>
        ''' ProTax, ProDefTax and ProDistri are three columns reached by three getters. Nothing here
        ''' sums or links them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProTaxColumn() As DataColumn
            Get
                Return Me.columnProTax
            End Get
        End Property
        
        ''' <summary>
        ''' ProDefTax is separate from ProTax above. Read each with its own column object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProDefTaxColumn() As DataColumn
            Get
                Return Me.columnProDefTax
            End Get
        End Property
        
        ''' <summary>
        ''' ProDistri is a different column from Distribution, OvrDistribution and DistriStatus
        ''' further down.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProDistriColumn() As DataColumn
            Get
                Return Me.columnProDistri
            End Get
        End Property
        
        ''' <summary>
        ''' Others is not OthersMV. The two getters return different column objects of this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthersColumn() As DataColumn
            Get
                Return Me.columnOthers
            End Get
        End Property
        
        ''' <summary>
        ''' SumCF is stored as its own column. Nothing in this getter recomputes it from the other
        ''' columns when they change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SumCFColumn() As DataColumn
            Get
                Return Me.columnSumCF
            End Get
        End Property
        
        ''' <summary>
        ''' The BF columns from here to BrokerageFeeBF are separate columns from the same-named fee
        ''' columns without the suffix, such as MngFee and TrusteeFee. Code that needs both must
        ''' read each one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeBFColumn() As DataColumn
            Get
                ' To find which rows changed this field since the last AcceptChanges, compare the
                ' Current and Original versions read through this column. GetChanges on the table
                ' gives the changed rows themselves.
                Return Me.columnMngFeeBF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngRebateBFColumn() As DataColumn
            Get
                ' MngRebateBF is separate from MngRebate, OneDayMngRebate and OvrMngRebate. All
                ' four are read through different column objects.
                Return Me.columnMngRebateBF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeBFColumn() As DataColumn
            Get
                ' TrusteeFeeBF has counterparts TrusteeFee, TrusteeFeeRate, MinTrusteeFeeAmt and
                ' OvrTrusteeFee elsewhere in this table. Each is its own field.
                Return Me.columnTrusteeFeeBF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuditorFeeBFColumn() As DataColumn
            Get
                ' The auditor fee appears in five columns: AuditorFeeBF, AuditorFee,
                ' AuditorFeeAmt, OvrAuditorFee and this one's name stem. Choose the one the
                ' calculation needs by its exact name.
                Return Me.columnAuditorFeeBF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeBFColumn() As DataColumn
            Get
                ' CustodianFeeBF is distinct from CustodianFee, OneDayCustodianFee,
                ' CustodianFeeRate and OvrCustodianFee.
                Return Me.columnCustodianFeeBF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeBFColumn() As DataColumn
            Get
                ' BrokerageFeeBF is distinct from BrokerageFee, OneDayBrokerageFee and
                ' BrokerageFeeRate below.
                Return Me.columnBrokerageFeeBF
            End Get
        End Property
        
        ''' <summary>
        ''' MngFee links by name to MngFeeBF, MngFeeRate and OvrMngFee. This getter returns only the
        ''' MngFee column itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeColumn() As DataColumn
            Get
                ' Reads through this column during BeginEdit see the Proposed value until EndEdit
                ' or CancelEdit ends the edit.
                Return Me.columnMngFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngRebateColumn() As DataColumn
            Get
                ' MngRebate is returned on its own. The OneDay and Ovr variants need their own
                ' getters.
                Return Me.columnMngRebate
            End Get
        End Property
        
        ''' <summary>
        ''' The OneDay columns for management rebate, custodian fee and brokerage fee are separate
        ''' from MngRebate, CustodianFee and BrokerageFee. None of these getters derives one from
        ''' the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OneDayMngRebateColumn() As DataColumn
            Get
                ' A DataView sorted or filtered on this column takes
                ' OneDayMngRebateColumn.ColumnName in its Sort or RowFilter string, not the
                ' object.
                Return Me.columnOneDayMngRebate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistributionColumn() As DataColumn
            Get
                ' Distribution and OvrDistribution are separate columns. DistriStatus further down
                ' is a third, separate column.
                Return Me.columnDistribution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeColumn() As DataColumn
            Get
                ' TrusteeFee and MinTrusteeFeeAmt are separate columns. No floor or limit is
                ' applied by this getter.
                Return Me.columnTrusteeFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuditorFeeColumn() As DataColumn
            Get
                ' AuditorFee is distinct from AuditorFeeAmt and OvrAuditorFee. Writing to one does
                ' not update the others.
                Return Me.columnAuditorFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeColumn() As DataColumn
            Get
                ' CustodianFee is separate from OneDayCustodianFee, which follows.
                Return Me.columnCustodianFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OneDayCustodianFeeColumn() As DataColumn
            Get
                ' OneDayCustodianFee is read through its own column object. CustodianFeeColumn
                ' reaches a different field.
                Return Me.columnOneDayCustodianFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeColumn() As DataColumn
            Get
                ' BrokerageFee is separate from OneDayBrokerageFee, which follows.
                Return Me.columnBrokerageFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OneDayBrokerageFeeColumn() As DataColumn
            Get
                ' OneDayBrokerageFee stands beside BrokerageFee. It does not replace it.
                Return Me.columnOneDayBrokerageFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAllowExpColumn() As DataColumn
            Get
                ' The Tax columns from here to TaxDefToday are separate fields. No getter in this
                ' run computes one from another.
                Return Me.columnTaxAllowExp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxGrossIncomeChrgColumn() As DataColumn
            Get
                ' TaxGrossIncomeChrg is read with its own column object. The aggregate column that
                ' follows is a different field.
                Return Me.columnTaxGrossIncomeChrg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAggregrateGrossIncColumn() As DataColumn
            Get
                ' The property name keeps this exact spelling. String lookups in Columns, Select
                ' or Compute must match it as written.
                Return Me.columnTaxAggregrateGrossInc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxIncColumn() As DataColumn
            Get
                ' TaxInc is distinct from TaxIncToday below and from OvrTaxIncToday.
                Return Me.columnTaxInc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxIncTodayColumn() As DataColumn
            Get
                ' TaxIncToday and OvrTaxIncToday are separate. Which one counts is decided by the
                ' code that reads both.
                Return Me.columnTaxIncToday
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxDefTodayColumn() As DataColumn
            Get
                ' TaxDefToday is distinct from ProDefTax above and from OvrTaxDefToday.
                Return Me.columnTaxDefToday
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXDivDebtorsColumn() As DataColumn
            Get
                ' FXDivDebtors is a separate column from FXDebtors below.
                Return Me.columnFXDivDebtors
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXDebtorsColumn() As DataColumn
            Get
                ' FXDebtors and FXCreditors are two columns. Neither getter nets one against the
                ' other.
                Return Me.columnFXDebtors
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXCreditorsColumn() As DataColumn
            Get
                ' FXCreditors is read on its own column object.
                Return Me.columnFXCreditors
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxRateColumn() As DataColumn
            Get
                ' TaxRate begins the rate columns. Rates and the amount columns they may relate to
                ' are reached through different getters.
                Return Me.columnTaxRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeRateColumn() As DataColumn
            Get
                ' MngFeeRate is a separate field from MngFee. This getter performs no
                ' multiplication.
                Return Me.columnMngFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeRateColumn() As DataColumn
            Get
                ' TrusteeFeeRate is distinct from TrusteeFee and MinTrusteeFeeAmt.
                Return Me.columnTrusteeFeeRate
            End Get
        End Property
        
        ''' <summary>
        ''' AuditorFeeAmt sits among the fee rate columns but is named as an amount, as are
        ''' OtherFeeAmt and MinTrusteeFeeAmt. Treating it as a rate alongside its neighbours would
        ''' mix the two kinds of value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuditorFeeAmtColumn() As DataColumn
            Get
                ' AuditorFeeAmt is returned without reference to AuditorFee or OvrAuditorFee.
                Return Me.columnAuditorFeeAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeRateColumn() As DataColumn
            Get
                ' CustodianFeeRate is separate from the CustodianFee amount columns.
                Return Me.columnCustodianFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeRateColumn() As DataColumn
            Get
                ' BrokerageFeeRate is separate from BrokerageFee and OneDayBrokerageFee.
                Return Me.columnBrokerageFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeAmtColumn() As DataColumn
            Get
                ' OtherFeeAmt is its own column. It is not the Others or OthCharges columns.
                Return Me.columnOtherFeeAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinTrusteeFeeAmtColumn() As DataColumn
            Get
                ' MinTrusteeFeeAmt is a stored value. Nothing here compares it with TrusteeFee.
                Return Me.columnMinTrusteeFeeAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BenchmarkIndexColumn() As DataColumn
            Get
                ' BenchmarkIndex is exposed like the rest. The column's DataType decides what it
                ' can hold.
                Return Me.columnBenchmarkIndex
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuySellDiffColumn() As DataColumn
            Get
                ' BuySellDiff is read and written only through the row indexer with this object.
                Return Me.columnBuySellDiff
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FeeCalcMethodColumn() As DataColumn
            Get
                ' The method columns from here to UnitCreationMethod hold values that select a
                ' method. This getter does not interpret them; any branch on them happens in code
                ' that reads the row.
                Return Me.columnFeeCalcMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxCalcMethodColumn() As DataColumn
            Get
                ' TaxCalcMethod is separate from FeeCalcMethod. Each row carries its own value for
                ' both.
                Return Me.columnTaxCalcMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateMethodColumn() As DataColumn
            Get
                ' RebateMethod is exposed like the other method columns. Its meaning is settled by
                ' whatever reads it.
                Return Me.columnRebateMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitCreationMethodColumn() As DataColumn
            Get
                ' UnitCreationMethod is distinct from UnitCreationSettLag and
                ' UnitCancellationSettLag.
                Return Me.columnUnitCreationMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitCreationSettLagColumn() As DataColumn
            Get
                ' UnitCreationSettLag and UnitCancellationSettLag are two columns. Nothing here
                ' links them.
                Return Me.columnUnitCreationSettLag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitCancellationSettLagColumn() As DataColumn
            Get
                ' UnitCancellationSettLag is returned on its own column object.
                Return Me.columnUnitCancellationSettLag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseFlagColumn() As DataColumn
            Get
                ' CloseFlag is tested per row through this column. Check IsNull before converting
                ' it, as with the numeric columns.
                Return Me.columnCloseFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PubPriceRndingColumn() As DataColumn
            Get
                ' PubPriceRnding is only exposed here. No rounding is applied by this getter.
                Return Me.columnPubPriceRnding
            End Get
        End Property
        
        ''' <summary>
        ''' Each Ovr column shares a name with another column in this table: MngFee, MngRebate,
        ''' TrusteeFee, CustodianFee, TaxIncToday, TaxDefToday, Distribution, AuditorFee,
        ''' OthCharges1, OthCharges2 and GSTRevCharge. The getters return each column on its own and
        ''' never combine a pair. Any choice between a value and its Ovr counterpart is made by the
        ''' code that reads both.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrMngFeeColumn() As DataColumn
            Get
                ' OvrMngFee is returned by itself. Reading MngFee needs MngFeeColumn.
                Return Me.columnOvrMngFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrMngRebateColumn() As DataColumn
            Get
                ' OvrMngRebate pairs with MngRebate. The getter keeps them apart.
                Return Me.columnOvrMngRebate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrTrusteeFeeColumn() As DataColumn
            Get
                ' OvrTrusteeFee pairs with TrusteeFee. The two are read through separate column
                ' objects.
                Return Me.columnOvrTrusteeFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrCustodianFeeColumn() As DataColumn
            Get
                ' OvrCustodianFee pairs with CustodianFee. Neither is derived from the other here.
                Return Me.columnOvrCustodianFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrTaxIncTodayColumn() As DataColumn
            Get
                ' OvrTaxIncToday pairs with TaxIncToday. Each has its own column object.
                Return Me.columnOvrTaxIncToday
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrTaxDefTodayColumn() As DataColumn
            Get
                ' OvrTaxDefToday pairs with TaxDefToday. Each has its own column object.
                Return Me.columnOvrTaxDefToday
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrDistributionColumn() As DataColumn
            Get
                ' OvrDistribution pairs with Distribution. DistriStatus, which follows, is a
                ' third, separate column.
                Return Me.columnOvrDistribution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistriStatusColumn() As DataColumn
            Get
                ' DistriStatus is read per row. This getter sets no status.
                Return Me.columnDistriStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastCalculationColumn() As DataColumn
            Get
                ' LastCalculation is a stored column. Reading it through this object does not
                ' trigger any calculation.
                Return Me.columnLastCalculation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As DataColumn
            Get
                ' If Remarks is a string column with MaxLength set, assigning a longer string
                ' throws ArgumentException. Check MaxLength on this object before writing.
                Return Me.columnRemarks
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                ' KeyInDate and KeyInBy below are separate columns. Neither getter fills them in.
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                ' KeyInBy is written only when code assigns it through the row indexer.
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges1Column() As DataColumn
            Get
                ' OthCharges1 pairs with OthCharges1Rate and OvrOthCharges1. Each is its own
                ' column.
                Return Me.columnOthCharges1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges2Column() As DataColumn
            Get
                ' OthCharges2 pairs with OthCharges2Rate and OvrOthCharges2. Each is its own
                ' column.
                Return Me.columnOthCharges2
            End Get
        End Property
        
        ''' <summary>
        ''' The amount column is named LicensesFees, while the rate is LicenseFeeRate and the Ovr
        ''' column is OvrLicenseFee. A search by one of these spellings will not find the others.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicensesFeesColumn() As DataColumn
            Get
                ' LicensesFees is read only through this object. String lookups must use this
                ' exact spelling.
                Return Me.columnLicensesFees
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRevChargeColumn() As DataColumn
            Get
                ' GSTRevCharge pairs with GSTFeeRate and OvrGSTRevCharge. Each is its own column.
                Return Me.columnGSTRevCharge
            End Get
        End Property
        
        ''' <summary>
        ''' OthCharges1Rate and OthCharges2Rate pair by name with the OthCharges1 and OthCharges2
        ''' amount columns above. LicenseFeeRate and GSTFeeRate follow the same pattern for their
        ''' amount columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges1RateColumn() As DataColumn
            Get
                ' OthCharges1Rate is returned on its own column object.
                Return Me.columnOthCharges1Rate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges2RateColumn() As DataColumn
            Get
                ' OthCharges2Rate is returned on its own column object.
                Return Me.columnOthCharges2Rate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicenseFeeRateColumn() As DataColumn
            Get
                ' LicenseFeeRate is separate from LicensesFees and OvrLicenseFee.
                Return Me.columnLicenseFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFeeRateColumn() As DataColumn
            Get
                ' GSTFeeRate is separate from GSTRevCharge.
                Return Me.columnGSTFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrAuditorFeeColumn() As DataColumn
            Get
                ' OvrAuditorFee pairs with AuditorFee. AuditorFeeAmt and AuditorFeeBF are further,
                ' separate columns.
                Return Me.columnOvrAuditorFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrOthCharges1Column() As DataColumn
            Get
                ' OvrOthCharges1 pairs with OthCharges1. The getter keeps them apart.
                Return Me.columnOvrOthCharges1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrOthCharges2Column() As DataColumn
            Get
                ' OvrOthCharges2 pairs with OthCharges2. The getter keeps them apart.
                Return Me.columnOvrOthCharges2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrLicenseFeeColumn() As DataColumn
            Get
                ' OvrLicenseFee is read with its own column object.
                Return Me.columnOvrLicenseFee
            End Get
        End Property
        
        ''' <summary>
        ''' OvrGSTRevCharge is the last accessor in this table. A new column needs its own property
        ''' here, following the same pattern as the ones above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrGSTRevChargeColumn() As DataColumn
            Get
                ' Like the getters above, this returns the private field unchanged and reads no
                ' row.
                Return Me.columnOvrGSTRevCharge
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
