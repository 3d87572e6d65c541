Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' This returns the stored field as it is, with no check or copy, and every Column property
        ''' below follows the same shape. DebuggerNonUserCode makes the debugger step over these
        ''' getters under Just My Code, so set breakpoints in the calling code instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                ' Each call hands back the same DataColumn instance this table holds. A reference
                ' test such as e.Column Is KeyInDateColumn inside a ColumnChanging or
                ' ColumnChanged handler therefore picks out edits to this one column.
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInBy is a separate column from Sec_KeyInBy. Pick by the exact name, because the two
        ''' are not interchangeable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                ' Passing the column object to a row, as in row(KeyInByColumn), skips the name
                ' lookup that row("KeyInBy") performs. Using it with a row of a different table
                ' throws ArgumentException, because the column belongs only to this table.
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Select and DataView filters take column names, not column objects. Build them from
        ''' Sec_qStockCodeColumn.ColumnName wrapped in brackets, as in "[" &amp; name &amp; "] =
        ''' 'X'", so that a name with unusual characters still parses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_qStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' qEqtLink, qBndLink, qCshLink and qDerLink are four independent columns, each with its
        ''' own DataColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
            Get
                ' A cell that was left unset or assigned DBNull.Value reads back as DBNull, not
                ' Nothing. Test row.IsNull(qEqtLinkColumn) first, because converting DBNull to a
                ' String or a numeric type throws InvalidCastException.
                Return Me.columnqEqtLink
            End Get
        End Property
        
        ''' <summary>
        ''' Setting AllowDBNull to False on the returned object applies to every row of the table.
        ''' If any existing row already holds DBNull here, that assignment throws. Afterwards,
        ''' storing DBNull.Value in this column throws NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBndLink
            End Get
        End Property
        
        ''' <summary>
        ''' Reading row(qCshLinkColumn, DataRowVersion.Original) gives the value from before the
        ''' last AcceptChanges. A row still in the Added state has no Original version, so that read
        ''' throws VersionNotFoundException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCshLink
            End Get
        End Property
        
        ''' <summary>
        ''' Values written to this column are converted to the column's DataType. A value that
        ''' cannot be converted throws ArgumentException, so check input before writing through
        ''' qDerLinkColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDerLink
            End Get
        End Property
        
        ''' <summary>
        ''' To sort a DataView by this column, set view.Sort = ISINCodeColumn.ColumnName &amp; "
        ''' ASC". In ascending order, rows whose cell is DBNull come before all other values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISINCode
            End Get
        End Property
        
        ''' <summary>
        ''' String comparisons in Select and RowFilter on this column follow the table's
        ''' CaseSensitive setting. That setting is False by default, so a filter for 'abc' also
        ''' matches 'ABC'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        ''' <summary>
        ''' StockName and Description are separate columns, so filling one leaves the other
        ''' untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                ' Changing ColumnName on the returned object renames the column for every row and
                ' for all later name-based lookups. After that, row("StockName") no longer
                ' resolves, while access through StockNameColumn keeps working.
                Return Me.columnStockName
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal gives this column's zero-based position in Columns, and ItemArray uses the same
        ''' order. For a row that is not deleted, row.ItemArray(DescriptionColumn.Ordinal) equals
        ''' row(DescriptionColumn).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' Setting ReadOnly on the returned object makes any later write to this cell, in a row
        ''' already added to the table, throw ReadOnlyException. A detached row from NewRow can
        ''' still be filled before it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_qProductType
            End Get
        End Property
        
        ''' <summary>
        ''' Compute("Sum([" &amp; IssuedSizeColumn.ColumnName &amp; "])", filter) totals this column
        ''' over the rows that pass the filter. When no rows match, the result is DBNull rather than
        ''' zero, so check it before converting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuedSize
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Unique to True adds a UniqueConstraint on this column. If two rows already hold
        ''' the same value, for example both hold "A1", the assignment throws and no constraint is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIssuerCode
            End Get
        End Property
        
        ''' <summary>
        ''' A column whose Expression is set computes its cells from other columns, and writing to
        ''' such a cell throws. Check the Expression property of qKLSESectorColumn before assigning
        ''' values to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property
        
        ''' <summary>
        ''' DataType cannot be changed once the table holds data. Assigning
        ''' Sec_qIntSectorColumn.DataType after rows exist throws ArgumentException, so any type
        ''' change must happen before the first row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_qIntSector
            End Get
        End Property
        
        ''' <summary>
        ''' Inside a ColumnChanging handler for this column, e.ProposedValue can be read or replaced
        ''' before it is stored. During that handler, row(qAssetAccTypeColumn) still returns the old
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        ''' <summary>
        ''' SetColumnError(StockCurrencyColumn, text) on a row attaches a message to this one cell.
        ''' The row then reports HasErrors as True until ClearErrors is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit, writes to this column go to the Proposed version.
        ''' CancelEdit discards them and restores the values the row held before BeginEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        ''' <summary>
        ''' A DefaultValue set on this column fills the cell of each row made by NewRow from then
        ''' on. Rows created earlier keep whatever they already held.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        ''' <summary>
        ''' ImportRow copies values by ColumnName, not by this object. A source column named
        ''' StockCycle fills this cell, and when the source has no column of that name, the cell
        ''' keeps its default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property
        
        ''' <summary>
        ''' When comparing cells of this column across rows, note that
        ''' DBNull.Value.Equals(DBNull.Value) is True. Two empty cells therefore count as equal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowCostMV
            End Get
        End Property
        
        ''' <summary>
        ''' ColumnMapping decides how WriteXml emits this column. Element is the default, Attribute
        ''' places the value on the row element, and Hidden leaves ListedFlag out of the output
        ''' entirely.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListedFlag
            End Get
        End Property
        
        ''' <summary>
        ''' ExtendedProperties on the returned object form a name-value store that travels with the
        ''' schema. Entries there never change row values or how this column is read or written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslamicFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Sec_KeyInDate and Sec_KeyInBy are distinct columns from KeyInDate and KeyInBy, even
        ''' though the names share a stem. Reading one never yields the value of the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                ' If this column's DataType is DateTime, date literals in Select or RowFilter go
                ' between # signs in invariant M/d/yyyy form.
                Return Me.columnSec_KeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Select applies its filter only to current rows, so rows marked Deleted are skipped by
        ''' default. That differs from Item and Count, which still include those rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_KeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' GetChanges returns a new table holding only Added, Modified and Deleted rows. Editing
        ''' this column in that copy does not reach the rows of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_qDerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_qDerType
            End Get
        End Property
        
        ''' <summary>
        ''' DEV_CPCode and CSH_qCPCode are separate columns despite the similar names. Choose the
        ''' one that matches the prefix group being read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_CPCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Reading row(DEV_CPCodeColumn) on a row marked Deleted throws
                ' DeletedRowInaccessibleException. Read row(DEV_CPCodeColumn,
                ' DataRowVersion.Original) instead to see the value the deleted row held.
                Return Me.columnDEV_CPCode
            End Get
        End Property
        
        ''' <summary>
        ''' MaxLength applies to string columns, and the default of -1 means no limit. With a limit
        ''' of 10, storing an 11-character string in this column throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_ExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_Exchange
            End Get
        End Property
        
        ''' <summary>
        ''' DEV_MaturityDate, BND_MaturityDate and BND_MaturityDate4NCD are three separate columns,
        ''' and a value set in one is not reflected in the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                ' A DataView with a RowFilter on this column stays live. Editing a row so its cell
                ' no longer matches removes it from the view at once, whereas an array returned by
                ' Select keeps the rows it already returned.
                Return Me.columnDEV_MaturityDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_DerTypeDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_DerTypeDescription
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Remove and RemoveAt take a row out at once, without a Deleted state. No Original
        ''' value of this column survives for GetChanges to report.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_qRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_qRank
            End Get
        End Property
        
        ''' <summary>
        ''' Compute("Count([name])", filter) counts only cells here that are not DBNull. With 5 rows
        ''' where 2 hold DBNull, it returns 3, which is lower than Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SingleIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_SingleIssue
            End Get
        End Property
        
        ''' <summary>
        ''' Min and Max through Compute also skip DBNull cells. If every cell in this column is
        ''' DBNull, the result is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_Frequency
            End Get
        End Property
        
        ''' <summary>
        ''' Avg through Compute divides by the number of non-null cells. Cells holding 2, 4 and
        ''' DBNull average to 3, not 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_CouponColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_Coupon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_MaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' BND_ExcelBasis, BND_HolBasis and CSH_Basis are three separate columns that only share
        ''' part of a name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_ExcelBasisColumn() As Global.System.Data.DataColumn
            Get
                ' RejectChanges on a Modified row puts this column back to its Original value. On
                ' an Added row it removes the row from the table, lowering Count by one.
                Return Me.columnBND_ExcelBasis
            End Get
        End Property
        
        ''' <summary>
        ''' AcceptChanges copies each current value, including this column's, into the Original
        ''' version and marks the row Unchanged. A later read with DataRowVersion.Original then
        ''' returns the accepted value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_HolBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_HolBasis
            End Get
        End Property
        
        ''' <summary>
        ''' row.IsNull(BND_SpreadColumn, DataRowVersion.Original) checks the value from before the
        ''' edit. This tells a cell that an edit cleared apart from one that was empty from the
        ''' start.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SpreadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_Spread
            End Get
        End Property
        
        ''' <summary>
        ''' BND_LCDAdj and BND_LCD are separate columns, as are BND_NCDAdj and BND_NCD. Updating one
        ''' of a pair does not change its partner.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_LCDAdjColumn() As Global.System.Data.DataColumn
            Get
                ' A loop that gathers this column's values from Rows must skip rows marked
                ' Deleted, or read them through DataRowVersion.Original. Otherwise the loop throws
                ' on the first deleted row.
                Return Me.columnBND_LCDAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_NCDAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_NCDAdj
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRelation that uses BND_LCDColumn needs a parent column of the same DataType. If
        ''' the types differ, creating the relation throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_LCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_LCD
            End Get
        End Property
        
        ''' <summary>
        ''' view.ToTable(True, BND_NCDColumn.ColumnName) returns a new table with one row per
        ''' distinct value in this column. Three rows holding 1, 1 and 2 give two rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_NCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_MaturityDate4NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_MaturityDate4NCD
            End Get
        End Property
        
        ''' <summary>
        ''' Calling Select with a filter and a sort string, such as name &amp; " DESC", returns an
        ''' array ordered by this column. The table's own row order stays unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_qBondTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_qBondType
            End Get
        End Property
        
        ''' <summary>
        ''' Load with LoadOption.OverwriteChanges replaces both the Current and Original values of
        ''' this column. Upsert changes only Current, and PreserveChanges changes only Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SpecialValuationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_SpecialValuation
            End Get
        End Property
        
        ''' <summary>
        ''' Copy builds a table with its own column objects. The object returned here cannot index
        ''' rows of that copy, so fetch the copy's column by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_CreditScoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_CreditScore
            End Get
        End Property
        
        ''' <summary>
        ''' Clone copies only the schema, and the same rule applies. Look up the clone's BND_Term
        ''' column by name rather than reusing this object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_TermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_Term
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SecuredFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_SecuredFlag
            End Get
        End Property
        
        ''' <summary>
        ''' CDec, CDbl and Convert.ToDecimal all throw InvalidCastException when given DBNull. Guard
        ''' reads of this column with IsNull before any numeric conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EQT_PaidUpCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQT_PaidUpCapital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EQT_UnitTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQT_UnitTrust
            End Get
        End Property
        
        ''' <summary>
        ''' row(CSH_qCPCodeColumn) returns Object. In a caller compiled with Option Strict Off,
        ''' assigning it to a typed variable converts late, so a mismatch fails at run time rather
        ''' than at compile time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSH_qCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.Find on a view sorted by this column returns the index of the first row
        ''' matching the key, or -1 when none matches. This avoids parsing a filter on every lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_qCshTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSH_qCshType
            End Get
        End Property
        
        ''' <summary>
        ''' Throwing from a ColumnChanging handler for this column stops the assignment and leaves
        ''' the old value in place. ColumnChanged fires only after the value has been stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_ForeignBnkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSH_ForeignBnk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_BasisColumn() As Global.System.Data.DataColumn
            Get
                ' The returned object's Table property points back to this table while the column
                ' is in Columns. It becomes Nothing once the column is removed, so a cached
                ' reference can be checked that way.
                Return Me.columnCSH_Basis
            End Get
        End Property
        
        ''' <summary>
        ''' Count mirrors Rows.Count, which counts every row attached to the table, including rows
        ''' marked Deleted. Loading 5 unchanged rows and calling Delete on one leaves Count at 5
        ''' until AcceptChanges, after which it is 4. A row still in the Added state is removed at
        ''' once when deleted, so Count drops immediately. Rows made by NewRow but never added are
        ''' not counted. A loop that deletes rows while indexing up to Count therefore behaves
        ''' differently depending on each row's state. Browsable(false) hides the property only from
        ''' designer property grids; it is still usable from code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count is read from Rows on every call, so it reflects Add, Remove and Clear at
                ' once. A VB For loop evaluates its bound only once, so For i = 0 To Count - 1
                ' starting at Count 3 still stops at i = 2 even if rows are added inside the loop.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based over Rows, so it is valid only from 0 to Count - 1. With Count =
        ''' 3, Item(2) is the last row, and Item(3) or Item(-1) throws IndexOutOfRangeException
        ''' rather than returning Nothing. Rows that were deleted but not yet accepted are still
        ''' reachable here, and reading their current values throws DeletedRowInaccessibleException,
        ''' so check RowState before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
            Get
                ' Rows(index) hands back the row object held by the table, so writes through it
                ' change the table directly. CType is a checked cast, so a row in Rows that is not
                ' of this typed class throws InvalidCastException rather than yielding Nothing.
                ' Removing an earlier row shifts every later index down by one, so a saved index
                ' can end up pointing at a different row.
                Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must be a detached row created by this table. A row from another table's NewRow,
        ''' or one already added, throws ArgumentException, and Nothing throws
        ''' ArgumentNullException. Adding sets RowState to Added and raises the table's changing and
        ''' changed notifications with the Add action. When EnforceConstraints is on, the table's
        ''' constraints are checked here, so a violation throws and the row is not kept. Set every
        ''' needed column before calling, because a value left unset takes the column default or
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            ' After a successful Add, the row sits at the end of Rows: with Count at 4, it becomes
            ' Item(4) and Count rises to 5. AcceptChanges then marks it Unchanged, while
            ' RejectChanges before that takes it out again. A plain DataRow must be cast to the
            ' typed row before it can be passed here.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
