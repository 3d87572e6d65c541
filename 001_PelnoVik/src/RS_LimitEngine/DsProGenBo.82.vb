Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class v_LorvoVexPositionMstHstDataTable
            Inherits TypedTableBase(Of v_LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' The debugger attribute lets a debugger step over this getter when only user code is
            ''' being debugged. The generated-code attribute marks it as output of the typed DataSet
            ''' generator. Hand-written additions belong in another part of this partial class,
            ''' where the generator does not write. Every column getter below carries the same pair
            ''' of attributes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    ' Returns the DataColumn object, not a cell value. Callers can index a row by
                    ' this object instead of by a name string. A misspelled name string would only
                    ' fail at run time, with an ArgumentException; a misspelled property name
                    ' fails at compile time. Every column getter below returns its field directly,
                    ' with no null guard.
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' PurchaseDate, MarketValueDate and MaturityDate are three separate column objects, so
            ''' a comparison between any two of those dates has to read each cell through its own
            ''' getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    ' An empty cell read through row(PurchaseDateColumn) gives DBNull.Value, not
                    ' Nothing, so test row.IsNull(PurchaseDateColumn) before converting the value.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' The column object also serves versioned reads. For example,
            ''' row(MarketValueDateColumn, DataRowVersion.Original) returns the value as it stood at
            ''' the last AcceptChanges, even after an edit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    ' Code that holds this object keeps working if ColumnName is changed. Filter
                    ' strings for DataTable.Select or DataView.RowFilter still name the column as
                    ' text, so build them from MarketValueDateColumn.ColumnName rather than from a
                    ' literal.
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    ' DataView.Sort takes column names only, not column objects, so a sort on this
                    ' column is written as MaturityDateColumn.ColumnName plus " ASC" or " DESC".
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' In ColumnChanging and ColumnChanged handlers, e.Column can be compared by reference
            ''' with qFundCodeColumn, so that a handler reacts only to edits of this cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' The object belongs to this table alone. Passing it to the indexer of a row
                    ' from another table makes the DataRow indexer throw an ArgumentException.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' All rows of the table share one column object. A setting made on it, such as
                    ' ReadOnly or MaxLength, therefore applies to every row at once.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    ' Once StockNameColumn.ReadOnly is set to True, writes through
                    ' row(StockNameColumn) throw a ReadOnlyException, while reads still work.
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    ' ParcelIDColumn.Ordinal gives the column's position in the Columns
                    ' collection. That position can move when columns are added or removed, but
                    ' the object returned here stays the same.
                    Return Me.columnParcelID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    ' After the table holds data, setting UnitFaceValueColumn.DataType throws, so
                    ' any change of type must come before rows are added.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    ' CostSC and CostFC are two separate columns. These getters do no conversion
                    ' between them, so code that needs both must read both columns from the row.
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Compute also takes its expression as text, for example "Sum(" &amp;
            ''' CostFCColumn.ColumnName &amp; ")". Rows whose cell is DBNull are left out of such an
            ''' aggregate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    ' Convert.ToDecimal(DBNull.Value) throws InvalidCastException, so check IsNull
                    ' on this cell before any arithmetic on it.
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    ' The getter places no rule on which values the Status cell may hold. Any
                    ' limit comes from the column's own settings, such as AllowDBNull or
                    ' MaxLength.
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' BookValue and BookValue1Int are two distinct columns. Reading one tells nothing
            ''' about the other, and nothing here keeps them in step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    ' If BookValueColumn.AllowDBNull is False, assigning DBNull.Value to the cell
                    ' throws a NoNullAllowedException.
                    Return Me.columnBookValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    ' The name is used exactly as BookValue1Int, and the field that backs it is
                    ' columnBookValue1Int. The property name and the field name differ only by the
                    ' Column suffix and the column prefix.
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    ' MarketValueSC and MarketValueFC are likewise two separate columns, and
                    ' RefMarketValueFC further down is a third one. None of these getters derives
                    ' one value from another.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    ' As with the SC column above, a DBNull here must be handled apart from a
                    ' zero. Treating DBNull as 0 changes any total built from it.
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    ' LastMarketValue sits next to the SC and FC market value columns, but it is
                    ' one more independent cell. A change to either of those columns does not
                    ' update it.
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    ' Any product or quotient built with the ExchgRate cell is left to the caller.
                    ' When this cell is zero or DBNull, a division by it needs its own guard.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' Each gain, accrual, amortisation, diminution and tax figure in this table comes as a
            ''' group of three columns: a base column, a DR column and a CR column. Examples are
            ''' UnrealisedGainsStock with DRGainsStock and CRGainsStock, and AccruedInterest with
            ''' DRAccruedInt and CRAccruedInt. The getters link none of them. Any netting or summing
            ''' of the three is left to the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    ' To net one triple, read the base, DR and CR cells one by one, and test each
                    ' with IsNull first. A single DBNull among the three stops a plain conversion
                    ' to a number.
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    ' A write to DRGainsStockColumn raises ColumnChanging and ColumnChanged for
                    ' this column only. The base and CR cells of the group are not touched.
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    ' The CR member of the group comes from its own field, columnCRGainsStock, and
                    ' so can be bound, filtered or sorted on its own.
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    ' UnrealisedGainsExchg opens a second base, DR and CR triple. It stands apart
                    ' from the stock triple just above, and the two groups share no column.
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    ' When a row is edited, RowState moves to Modified as a whole. To see whether
                    ' this particular cell changed, compare its Current and Original versions.
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    ' The CR cell of the second triple is read the same way as the others. Nothing
                    ' here adds or subtracts it against the DR or base cell.
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    ' If ValGainsColumn is given an Expression, its values are computed from other
                    ' columns and direct writes to it throw. Without one, it is a plain stored
                    ' cell.
                    Return Me.columnValGains
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    ' CheckValReturn is one more independent column. The getter does not check or
                    ' compare it against any other value in the row.
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    ' Any division that produces or uses the Ratio cell is left to the caller.
                    ' This property only hands back the column object.
                    Return Me.columnRatio
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    ' PriceCurr is reached only through this object or through its name string. No
                    ' converting accessor for it exists at table level.
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    ' PurchaseYTM, ValueYTM and AmortYTM, which appears further down, are three
                    ' unrelated columns from the table's point of view. Read each one directly.
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    ' Because the getter returns the object and not a value, the same call serves
                    ' reads, writes, filters and change-event checks on ValueYTM.
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' AccruedInterest has a sibling AccruedInterestSC near the end of the table, and a
            ''' sibling AccIntFx with its own Dr and Cr columns. Pick the column explicitly; no
            ''' getter here picks one on the caller's behalf.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    ' Reading the wrong sibling raises no error, since each of the three columns
                    ' returns a value of its own. Check the getter name carefully when editing
                    ' interest code.
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    ' The DR interest cell changes only when it is written directly. The getter
                    ' keeps no link to AccruedInterest.
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    ' For the CR interest cell, as for the DR one, a DataRowVersion argument on
                    ' the row indexer can read the value before an edit, as long as that version
                    ' exists.
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' The column name keeps the spelling AmortAccreation. Its DR and CR partners are
            ''' shortened to AmortAccre, and the FX group further down uses AmortAccreFX. Match
            ''' these names exactly when adding new code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    ' A misspelled name string passed to the Columns collection returns Nothing
                    ' rather than throwing, so referring to the property avoids a silent miss.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    ' The field name, columnDRAmortAccre, keeps the shortened spelling as well, so
                    ' the property and its backing field match.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    ' Use the name exactly as CRAmortAccre, shortened, in any filter or Compute
                    ' string that names this column.
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    ' Diminution starts a fourth base, DR and CR triple, laid out like the gains
                    ' and interest groups above.
                    Return Me.columnDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    ' A null DR cell and a zero DR cell are different states.
                    ' row.IsNull(DRDiminutionColumn) tells the two apart.
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    ' The three diminution cells may each be DBNull on their own, so code that
                    ' totals them has to treat each one separately.
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    ' qIntSector is returned like any other column. Its name is used as it stands
                    ' in filters and sorts.
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    ' When qRank is used to order rows, the order comes from a DataView.Sort that
                    ' names this column. Row positions in the table itself do not change.
                    Return Me.columnqRank
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    ' Setting Unique to True on BoardColumn would add a UniqueConstraint, and
                    ' repeated values would then throw a ConstraintException. As shown, the getter
                    ' sets nothing.
                    Return Me.columnBoard
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' KeyInDate and KeyInBy form a pair of separate cells. Writing one does not
                    ' fill in the other.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' A DefaultValue set on KeyInByColumn applies only to rows created after it is
                    ' set. Existing rows keep their current cell values.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    ' FundName and qFundCode are separate columns. Looking one up does not fill in
                    ' the other.
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KLSESectorNameColumn() As DataColumn
                Get
                    ' KLSESectorName is read and written through this object like the other
                    ' text-named columns. No lookup on it happens here.
                    Return Me.columnKLSESectorName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PlaceFlagColumn() As DataColumn
                Get
                    ' PlaceFlag is handed back as a plain column. Any meaning given to its values
                    ' is decided by the code that reads it.
                    Return Me.columnPlaceFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    ' StockCurrency is its own cell. The SC and FC amount columns do not read it,
                    ' and no conversion ties them together.
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    ' The DataColumn.Caption of qAssetClassColumn, which defaults to the column
                    ' name, is what some grids show as a header. Changing the caption leaves
                    ' ColumnName untouched.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SpecialValuationColumn() As DataColumn
                Get
                    ' SpecialValuation and ValuationMethod, which appears further down, are two
                    ' independent columns. No getter chooses between them.
                    Return Me.columnSpecialValuation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As DataColumn
                Get
                    ' UTFlag comes back like any other flag column here. A DBNull in it still has
                    ' to be told apart from a set or cleared value.
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    ' Description is returned as a column object. Length limits, if any, come from
                    ' MaxLength on that object, not from this getter.
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qManagerCodeColumn() As DataColumn
                Get
                    ' qManagerCode is reached by reference through this property, so renaming the
                    ' column does not break code that uses it.
                    Return Me.columnqManagerCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    ' An IssuedSize cell may be DBNull. Guard any division by it against both
                    ' DBNull and zero.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshTypeDescColumn() As DataColumn
                Get
                    ' CshTypeDesc is used exactly as spelled. Filter strings must name it the same
                    ' way.
                    Return Me.columnCshTypeDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    ' Filtering on Inactive is done by name in Select or RowFilter. Deleted rows
                    ' are left out of Select unless a DataViewRowState that includes them is
                    ' passed.
                    Return Me.columnInactive
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    ' qCountryID is one more independent key column, returned directly.
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    ' CloseCycle is a plain column. No cycle logic runs when it is read or set.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    ' RefMarketValueFC is independent of MarketValueFC. Edits to one never reach
                    ' the other.
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FG1Column() As DataColumn
                Get
                    ' FG1 is returned as it stands, with no meaning assigned to it here.
                    Return Me.columnFG1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    ' qCPCode and CPName form a code and name pair that are stored apart. Editing
                    ' one leaves the other as it was.
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPNameColumn() As DataColumn
                Get
                    ' CPName, like the other text columns, returns DBNull.Value when empty. It
                    ' does not return an empty string.
                    Return Me.columnCPName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValuationMethodColumn() As DataColumn
                Get
                    ' ValuationMethod is read like any other cell. No dispatch on its value
                    ' happens in this table class.
                    Return Me.columnValuationMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' qMasterFlag is given out as a column object, so handlers can match e.Column
                    ' against it by reference.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    ' iMultiEvtFlag, with its lower-case prefix, is used exactly as written, both
                    ' in code and in name strings.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    ' fPriceMultiple and fRefPrice are separate cells. Any product of the two is
                    ' worked out by the caller.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    ' When fRefPrice is DBNull, a calculation that uses it must skip the row or
                    ' supply a value of its own. The getter offers no fallback.
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    ' iDelta is returned unchanged, with no scaling or sign applied.
                    Return Me.columniDelta
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    ' vaHedgeTagKey is an independent column. Grouping rows by it means sorting or
                    ' filtering on its name.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' qBankAccNo is returned like the other code columns, with no formatting
                    ' applied.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    ' TestValue is a stored column like its neighbours. This getter does no test
                    ' or comparison.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    ' qIssuerCode and qIssuerGrpCode are two separate cells. One is not filled in
                    ' from the other.
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerGrpCodeColumn() As DataColumn
                Get
                    ' To group rows by qIssuerGrpCode, sort a DataView on its name and walk the
                    ' sorted rows.
                    Return Me.columnqIssuerGrpCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' ISINCode is returned as a plain column, and no format check runs here.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnGnLColumn() As DataColumn
                Get
                    ' UnGnL is its own column, separate from the UnrealisedGains triples above.
                    ' Pick the one that matches the figure needed.
                    Return Me.columnUnGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortYTMColumn() As DataColumn
                Get
                    ' AmortYTM is the third yield column, after PurchaseYTM and ValueYTM, and is
                    ' read on its own.
                    Return Me.columnAmortYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntFxColumn() As DataColumn
                Get
                    ' AccIntFx is the base of the last interest triple, and its DR and CR partners
                    ' follow below.
                    Return Me.columnAccIntFx
                End Get
            End Property
            
            ''' <summary>
            ''' This group writes its prefixes as Dr and Cr, while the earlier groups use DR and CR.
            ''' Visual Basic names ignore case, so a new member that differs from an existing one
            ''' only in case would clash with it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAccIntFxColumn() As DataColumn
                Get
                    ' A new column named DRAccIntFx, for example, would clash with this existing
                    ' member, because the two names differ only in case.
                    Return Me.columnDrAccIntFx
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAccIntFxColumn() As DataColumn
                Get
                    ' CrAccIntFx is independent of CRAccruedInt above. Each belongs to its own
                    ' triple.
                    Return Me.columnCrAccIntFx
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreFXColumn() As DataColumn
                Get
                    ' AmortAccreFX uses upper-case FX, while AccIntFx uses Fx. Copy each name
                    ' exactly as written.
                    Return Me.columnAmortAccreFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAmortAccreFXColumn() As DataColumn
                Get
                    ' The Dr member of the FX amortisation triple follows the same mixed-case rule
                    ' as the AccIntFx group.
                    Return Me.columnDrAmortAccreFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAmortAccreFXColumn() As DataColumn
                Get
                    ' Like every partner column, CrAmortAccreFX changes only when it is written
                    ' directly.
                    Return Me.columnCrAmortAccreFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxColumn() As DataColumn
                Get
                    ' WTHTax is the base of a tax triple, and its Dr and Cr partners come next.
                    Return Me.columnWTHTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrWTHTaxColumn() As DataColumn
                Get
                    ' DrWTHTax holds its own value. Netting it against WTHTax or CrWTHTax is up to
                    ' the caller.
                    Return Me.columnDrWTHTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrWTHTaxColumn() As DataColumn
                Get
                    ' CrWTHTax closes the tax triple. Test it for DBNull like the other two cells
                    ' before any sum.
                    Return Me.columnCrWTHTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationSCColumn() As DataColumn
                Get
                    ' AmortAccreationSC keeps the full spelling AmortAccreation and adds SC. It
                    ' has no DR or CR partner among these getters.
                    Return Me.columnAmortAccreationSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestSCColumn() As DataColumn
                Get
                    ' AccruedInterestSC is the SC sibling of AccruedInterest. Nothing here copies
                    ' or converts between the two.
                    Return Me.columnAccruedInterestSC
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps this property out of designer property grids. It is not meant
            ''' as a bound field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This is the same number as the inherited Rows.Count. Rows marked Deleted
                    ' stay in Rows until AcceptChanges removes them, so this count includes them.
                    ' Check RowState before treating every counted row as live.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Lookup is by position, not by key. The index is zero-based and must lie between 0
            ''' and Count - 1. Because the property is Default, callers can write table(i).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_LorvoVexPositionMstHstRow
                Get
                    ' An index outside that range makes the row collection throw. The cast expects
                    ' every row in the table to be of the typed row class; a row of any other
                    ' class would raise an InvalidCastException here. Positions shift when an
                    ' earlier row is removed, so an index kept across removals may point at a
                    ' different row.
                    Return CType(Me.Rows(index),v_LorvoVexPositionMstHstRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
