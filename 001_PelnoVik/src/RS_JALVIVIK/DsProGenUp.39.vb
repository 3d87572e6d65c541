' Exposes each column of the BoAAAUPricingTrnDataTable, the table class nested in the DsProGenUp
' typed DataSet, through a read-only accessor, and adds a row count, an integer indexer and two
' row-change events. Every column accessor returns a DataColumn reference held in a field of the
' same partial class, so callers reach a column without looking it up by name. Count and Item both
' read through the table's Rows collection, so they see the same rows in the same order. Option
' Strict Off lets code in this class use implicit narrowing conversions and late binding. Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits DataSet
    
    Partial Public Class BoAAAUPricingTrnDataTable
        Inherits TypedTableBase(Of BoAAAUPricingTrnRow)
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this getter while Just My Code is
        ''' enabled. GeneratedCode records the tool name and version given in its arguments. The
        ''' same pair of attributes is repeated on every column accessor that follows, so stepping
        ''' through caller code does not land inside them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeRateColumn() As DataColumn
            Get
                ' Returns the field's current reference instead of searching Columns by name, so
                ' each call is a plain field read and yields the same DataColumn object until the
                ' field is reassigned. Passing it to a row indexer, as in
                ' row(table.TrusteeFeeRateColumn), reads the cell without a string lookup.
                Return Me.columnTrusteeFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuditorFeeAmtColumn() As DataColumn
            Get
                ' ReadOnly only stops callers from replacing the column reference through this
                ' property. The DataColumn it hands out is still mutable, so setting its Caption,
                ' DefaultValue or AllowDBNull changes that column for every row of the table.
                Return Me.columnAuditorFeeAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeRateColumn() As DataColumn
            Get
                ' If the backing field holds Nothing when this is read, the property returns
                ' Nothing, and indexing a row with that value raises ArgumentNullException instead
                ' of returning data.
                Return Me.columnCustodianFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeAmtColumn() As DataColumn
            Get
                ' The returned column belongs to this table alone. Indexing a row of another
                ' DataTable with it raises ArgumentException, even when that table has a column
                ' with the same ColumnName.
                Return Me.columnCustodianFeeAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeRateColumn() As DataColumn
            Get
                ' Code that keeps this reference stays valid if the column's ColumnName is changed
                ' later, because the object is the same one; a string lookup by the old name would
                ' then fail.
                Return Me.columnBrokerageFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges1RateColumn() As DataColumn
            Get
                ' OthCharges1Rate, OthCharges2Rate and OthCharges3Rate are three separate columns
                ' with three separate fields. The accessors enforce no relation between their
                ' values, so any total or ordering across them has to be kept by callers.
                Return Me.columnOthCharges1Rate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges2RateColumn() As DataColumn
            Get
                Return Me.columnOthCharges2Rate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges3RateColumn() As DataColumn
            Get
                ' Numbered members must be matched by their exact digit and prefix:
                ' OthCharges3RateColumn and OvrOthCharges3Column are distinct accessors that
                ' return distinct columns, and nothing here checks that a caller picked the
                ' intended one.
                Return Me.columnOthCharges3Rate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicenseFeeRateColumn() As DataColumn
            Get
                ' Reading a cell through this column on a row whose RowState is Deleted throws
                ' DeletedRowInaccessibleException unless the Original version is requested, as in
                ' row(LicenseFeeRateColumn, DataRowVersion.Original).
                Return Me.columnLicenseFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeRateColumn() As DataColumn
            Get
                ' DataRow.IsNull takes this column directly and is the way to test for DBNull
                ' before converting. Under Option Strict Off, assigning a DBNull cell straight to
                ' a Double compiles but throws InvalidCastException when it runs.
                Return Me.columnPerfFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HurdleRateColumn() As DataColumn
            Get
                ' Each accessor yields the column itself, never a cell value, so reading
                ' HurdleRate also needs a row. For example, table(0)(table.HurdleRateColumn)
                ' fetches the cell from the first row.
                Return Me.columnHurdleRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges1RateColumn() As DataColumn
            Get
                ' The 1 and 2 numbering used here for AUMCharges recurs in OvrAUMCharges1/2 and
                ' GSTFlagAUMCharges1/2 below. All six are separate columns behind separate fields,
                ' so renaming or retyping one leaves the other five unchanged.
                Return Me.columnAUMCharges1Rate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges2RateColumn() As DataColumn
            Get
                Return Me.columnAUMCharges2Rate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFeeRateColumn() As DataColumn
            Get
                ' GSTFeeRateColumn is a single column. No accessor in the GSTFlag or Ovr groups
                ' uses the GSTFeeRate stem, so it has no per-fee counterpart among them.
                Return Me.columnGSTFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeAmtColumn() As DataColumn
            Get
                ' OtherFeeAmt uses the Other spelling while the numbered charge columns use Oth.
                ' The names differ by more than case, so VB's case-insensitive binding will not
                ' map one onto the other.
                Return Me.columnOtherFeeAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinTrusteeFeeAmtColumn() As DataColumn
            Get
                ' MinTrusteeFeeAmt shares a stem with TrusteeFeeRate, but the link exists only in
                ' the names. Each accessor reads its own field, and neither property consults the
                ' other.
                Return Me.columnMinTrusteeFeeAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BenchmarkIndexColumn() As DataColumn
            Get
                ' BenchmarkIndex and BuySellDiff carry no Rate, Amt or Flag suffix. The column's
                ' DataType, not its name, is the guide to what values it accepts.
                Return Me.columnBenchmarkIndex
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuySellDiffColumn() As DataColumn
            Get
                Return Me.columnBuySellDiff
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FeeCalcMethodColumn() As DataColumn
            Get
                ' FeeCalcMethod opens a run of five method columns that ends with
                ' PerfFeeCalcMethod. The accessors reveal no allowed values, so check the column's
                ' DataType, MaxLength and any table constraints before writing into them.
                Return Me.columnFeeCalcMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxCalcMethodColumn() As DataColumn
            Get
                Return Me.columnTaxCalcMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateMethodColumn() As DataColumn
            Get
                Return Me.columnRebateMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitCreationMethodColumn() As DataColumn
            Get
                Return Me.columnUnitCreationMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeCalcMethodColumn() As DataColumn
            Get
                Return Me.columnPerfFeeCalcMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitCreationSettLagColumn() As DataColumn
            Get
                ' UnitCreationSettLag and UnitCancellationSettLag are a pair by name only.
                ' Changing how one is stored, for example its DataType, does not carry over to the
                ' other.
                Return Me.columnUnitCreationSettLag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitCancellationSettLagColumn() As DataColumn
            Get
                Return Me.columnUnitCancellationSettLag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseFlagColumn() As DataColumn
            Get
                ' CloseFlag, like ExtFlag and CalcFlag further down, is handed out as a plain
                ' DataColumn with no Boolean wrapper here. The type of its cells is whatever the
                ' column's DataType is.
                Return Me.columnCloseFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PubPriceRndingColumn() As DataColumn
            Get
                ' PubPriceRndingColumn and PublishPriceRoundOptionColumn, further down, are two
                ' different columns. Choosing between them by their similar names returns a
                ' different DataColumn object and reads a different cell.
                Return Me.columnPubPriceRnding
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrMngFeeColumn() As DataColumn
            Get
                ' The Ovr-prefixed accessors start here and run to OvrAUMCharges2. The prefix adds
                ' no behaviour in this class, so any link between an Ovr column and the column
                ' with the same stem is not kept by these properties.
                Return Me.columnOvrMngFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrMngRebateColumn() As DataColumn
            Get
                Return Me.columnOvrMngRebate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrTrusteeFeeColumn() As DataColumn
            Get
                Return Me.columnOvrTrusteeFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrCustodianFeeColumn() As DataColumn
            Get
                Return Me.columnOvrCustodianFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrTaxIncTodayColumn() As DataColumn
            Get
                ' OvrTaxIncToday and OvrTaxDefToday have no matching GSTFlag accessor, unlike most
                ' Ovr stems. This matters to any code that pairs the two groups by name.
                Return Me.columnOvrTaxIncToday
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrTaxDefTodayColumn() As DataColumn
            Get
                Return Me.columnOvrTaxDefToday
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrDistributionColumn() As DataColumn
            Get
                Return Me.columnOvrDistribution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrAuditorFeeColumn() As DataColumn
            Get
                Return Me.columnOvrAuditorFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrOthCharges1Column() As DataColumn
            Get
                Return Me.columnOvrOthCharges1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrOthCharges2Column() As DataColumn
            Get
                Return Me.columnOvrOthCharges2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrOthCharges3Column() As DataColumn
            Get
                Return Me.columnOvrOthCharges3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrLicenseFeeColumn() As DataColumn
            Get
                Return Me.columnOvrLicenseFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrGSTRevChargeColumn() As DataColumn
            Get
                ' OvrGSTRevCharge has no GSTFlag counterpart. It is an Ovr column like its
                ' neighbours and returns only its own field.
                Return Me.columnOvrGSTRevCharge
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrBrokerageFeeColumn() As DataColumn
            Get
                Return Me.columnOvrBrokerageFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrPerfFeeColumn() As DataColumn
            Get
                Return Me.columnOvrPerfFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrPerfFeeCColumn() As DataColumn
            Get
                ' OvrPerfFeeC and OvrPerfFee differ only by a trailing C yet return different
                ' columns, as do GSTFlagPerfFeeC and GSTFlagPerfFee below. A slip between them
                ' compiles and reads the wrong cell without any error.
                Return Me.columnOvrPerfFeeC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrBuyPriceColumn() As DataColumn
            Get
                Return Me.columnOvrBuyPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrMCRColumn() As DataColumn
            Get
                Return Me.columnOvrMCR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrAUMCharges1Column() As DataColumn
            Get
                Return Me.columnOvrAUMCharges1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrAUMCharges2Column() As DataColumn
            Get
                Return Me.columnOvrAUMCharges2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagMngFeeColumn() As DataColumn
            Get
                ' The GSTFlag accessors start here and run to GSTFlagAUMCharges2. There are
                ' thirteen of them against twenty in the Ovr block above, in the same relative
                ' order for the stems they share. Pairing the two blocks by position therefore
                ' goes out of step right after the first pair, where OvrMngRebate meets
                ' GSTFlagTrusteeFee.
                Return Me.columnGSTFlagMngFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagTrusteeFeeColumn() As DataColumn
            Get
                Return Me.columnGSTFlagTrusteeFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagCustodianFeeColumn() As DataColumn
            Get
                Return Me.columnGSTFlagCustodianFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagAuditorFeeColumn() As DataColumn
            Get
                Return Me.columnGSTFlagAuditorFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagOthCharges1Column() As DataColumn
            Get
                Return Me.columnGSTFlagOthCharges1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagOthCharges2Column() As DataColumn
            Get
                Return Me.columnGSTFlagOthCharges2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagOthCharges3Column() As DataColumn
            Get
                Return Me.columnGSTFlagOthCharges3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagLicenseFeeColumn() As DataColumn
            Get
                Return Me.columnGSTFlagLicenseFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagBrokerageFeeColumn() As DataColumn
            Get
                Return Me.columnGSTFlagBrokerageFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagPerfFeeColumn() As DataColumn
            Get
                Return Me.columnGSTFlagPerfFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagPerfFeeCColumn() As DataColumn
            Get
                Return Me.columnGSTFlagPerfFeeC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagAUMCharges1Column() As DataColumn
            Get
                Return Me.columnGSTFlagAUMCharges1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTFlagAUMCharges2Column() As DataColumn
            Get
                Return Me.columnGSTFlagAUMCharges2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistriStatusColumn() As DataColumn
            Get
                Return Me.columnDistriStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtFlagColumn() As DataColumn
            Get
                Return Me.columnExtFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CalcFlagColumn() As DataColumn
            Get
                Return Me.columnCalcFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefFundCodeColumn() As DataColumn
            Get
                Return Me.columnRefFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
            Get
                ' The accessor keeps the lowercase q prefix of its field. Because VB is
                ' case-insensitive, QCurrencyCodeColumn also binds to this member, and no other
                ' member of the class may differ from this name only by case.
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitRatioColumn() As DataColumn
            Get
                Return Me.columnUnitRatio
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As DataColumn
            Get
                ' row(ExchgRateColumn) returns Object. With Option Strict Off, assigning it to a
                ' Decimal converts at run time, so a non-numeric or DBNull cell fails with
                ' InvalidCastException there rather than at compile time; the UnitRatio column
                ' above behaves the same way.
                Return Me.columnExchgRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPMethodColumn() As DataColumn
            Get
                Return Me.columnUPMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastCalculationColumn() As DataColumn
            Get
                Return Me.columnLastCalculation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PublishPriceRoundOptionColumn() As DataColumn
            Get
                Return Me.columnPublishPriceRoundOption
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As DataColumn
            Get
                Return Me.columnBCC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrHWMColumn() As DataColumn
            Get
                ' OvrHWM and OvrHWMDate are declared apart from the main Ovr block. The order of
                ' property declarations has no effect on the order of the table's Columns
                ' collection, which follows the order in which columns are added, so moving these
                ' accessors changes nothing at run time.
                Return Me.columnOvrHWM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OvrHWMDateColumn() As DataColumn
            Get
                Return Me.columnOvrHWMDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrCnFXGainInClassColumn() As DataColumn
            Get
                Return Me.columnCrCnFXGainInClass
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EqualCreditAmtColumn() As DataColumn
            Get
                ' EqualCreditAmt and EqualCreditUnit, like ContRedeemAmt and ContRedeemUnit below,
                ' form Amt/Unit pairs of independent columns. None of these accessors converts or
                ' reconciles one member of a pair with the other.
                Return Me.columnEqualCreditAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EqualCreditUnitColumn() As DataColumn
            Get
                Return Me.columnEqualCreditUnit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContRedeemAmtColumn() As DataColumn
            Get
                Return Me.columnContRedeemAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContRedeemUnitColumn() As DataColumn
            Get
                Return Me.columnContRedeemUnit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides Count from designer property grids, which would otherwise list it
        ''' among the table's design-time properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows whose RowState is Deleted until AcceptChanges removes
                ' them, so Count can exceed the number of live rows. An empty table returns 0.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based over the same Rows collection that Count reads. With three rows,
        ''' Item(0) to Item(2) are valid and Item(3) throws IndexOutOfRangeException. As the Default
        ''' property, table(i) is shorthand for table.Item(i).
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAUPricingTrnRow
            Get
                ' CType casts the untyped DataRow to BoAAAUPricingTrnRow and throws
                ' InvalidCastException if the collection holds a row of another class. Deleted
                ' rows are returned too, so check RowState before reading cells.
                Return CType(Me.Rows(index),BoAAAUPricingTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Both events use the BoAAAUPricingTrnRowChangeEventHandler delegate, so one handler
        ''' method with that signature can be attached to either. Subscribing to one with AddHandler
        ''' or Handles does not subscribe to the other.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingTrnRowChanging As BoAAAUPricingTrnRowChangeEventHandler
        
        ''' <summary>
        ''' An attached handler is held by this table through the event's delegate, which keeps the
        ''' subscribing object reachable for as long as the table is. Detach with RemoveHandler when
        ''' the subscriber's lifetime is shorter than the table's.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingTrnRowChanged As BoAAAUPricingTrnRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
