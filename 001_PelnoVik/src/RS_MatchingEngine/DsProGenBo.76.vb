Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' Every accessor in this table carries DebuggerNonUserCode, so with Just My Code enabled
        ''' the debugger steps over these members. A breakpoint set inside one is not hit unless
        ''' that option is turned off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                ' Passing this DataColumn to the row indexer, as row(table.KeyInDateColumn),
                ' avoids the per-call lookup by name string. Using the accessor also means that
                ' removing the member turns call sites into compile errors rather than run-time
                ' failures.
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInBy and Sec_KeyInBy are two distinct DataColumn objects, so writing one in a row
        ''' leaves the other at whatever it held. Code that reads this value must pick the column it
        ''' actually means.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                ' The property has no setter, so callers cannot swap the column through it. The
                ' object it hands back is still the live column of the table, so changing its
                ' ColumnName, Caption, DefaultValue or AllowDBNull changes the table for every
                ' other caller as well.
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' To test one row for DBNull in this column without a typed row accessor, call
        ''' row.IsNull(table.Sec_qStockCodeColumn). It returns True for DBNull and False for any
        ''' stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                ' This accessor returns the same DataColumn instance on every call until the field
                ' is reassigned. Callers may therefore cache it or compare it by reference against
                ' a column taken from the Columns collection.
                Return Me.columnSec_qStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' qEqtLink, qBndLink, qCshLink and qDerLink are four separate column objects. A lookup
        ''' meant to cover all of them has to test each one, because a value or DBNull in one says
        ''' nothing about the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
            Get
                ' If columnqEqtLink has not been assigned when this runs, the property returns
                ' Nothing. Indexing a row with Nothing then throws instead of reading a value.
                Return Me.columnqEqtLink
            End Get
        End Property
        
        ''' <summary>
        ''' row(table.qBndLinkColumn, DataRowVersion.Original) reads the value as of the last
        ''' AcceptChanges, and comparing it with the current value shows whether this column was
        ''' edited. A row with RowState Added has no Original version, so that read throws
        ''' VersionNotFoundException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
            Get
                ' The returned column's Table property is this table. A column object taken from a
                ' different table instance, even one of the same class, cannot index rows here:
                ' the row indexer throws ArgumentException because the column belongs to another
                ' table.
                Return Me.columnqBndLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCshLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
            Get
                ' DataRow.SetColumnError(table.qDerLinkColumn, text) attaches a message to one row
                ' for this column. row.HasErrors then becomes True and GetColumnsInError lists the
                ' column until ClearErrors is called.
                Return Me.columnqDerLink
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Unique to True on this column makes the table refuse a second row with an equal
        ''' value. Turning it on while duplicate values already exist fails with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
            Get
                ' The column object is also what DataTable.Select, DataView filters and sort
                ' expressions resolve against. Those expressions, however, still name the column
                ' by its string, so they do not follow a rename of this property.
                Return Me.columnISINCode
            End Get
        End Property
        
        ''' <summary>
        ''' For the distinct values of this column, New DataView(table).ToTable(True,
        ''' table.qAssetClassColumn.ColumnName) returns a new table with one row per distinct value,
        ''' and rows holding DBNull collapse into one row as well. Taking the name from the column
        ''' object keeps the call correct if ColumnName changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        ''' <summary>
        ''' String comparisons in Select filters on this column follow the table's CaseSensitive
        ''' setting. With CaseSensitive False, a filter for one spelling also matches names that
        ''' differ only in letter case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        ''' <summary>
        ''' If MaxLength is set to a positive number on a string column, assigning a longer value
        ''' fails with an exception. With the default of -1, no length limit applies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' A filter that combines Sec_qProductType with qAssetClass joins the two ColumnName values
        ''' with AND. Names that contain spaces or other special characters must go in square
        ''' brackets inside the expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_qProductType
            End Get
        End Property
        
        ''' <summary>
        ''' If this column is numeric, table.Compute("Sum(" &amp; name &amp; ")", filter) totals it
        ''' over the rows the filter keeps and skips DBNull. For example, rows holding 100, DBNull
        ''' and 50 give 150. When no row matches, the result is DBNull rather than 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuedSize
            End Get
        End Property
        
        ''' <summary>
        ''' Column.Ordinal gives the column's position in Columns. Code that reads row(ordinal)
        ''' breaks silently if columns are inserted or reordered, while reads through this accessor
        ''' keep reaching the same column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIssuerCode
            End Get
        End Property
        
        ''' <summary>
        ''' Caption starts equal to ColumnName, and data-bound grids use it as the header text.
        ''' Setting Caption changes only what users see; lookups by name still use ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property
        
        ''' <summary>
        ''' Once ReadOnly is True, assigning this column on a row already in the table throws
        ''' ReadOnlyException. Values must therefore be written before the flag is set, or the flag
        ''' cleared first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_qIntSector
            End Get
        End Property
        
        ''' <summary>
        ''' Giving this column an Expression turns it into a computed column. Its values then come
        ''' from the expression, and assigning to it throws ReadOnlyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        ''' <summary>
        ''' A DataView with a RowFilter and Sort on this column stays live. Rows edited later move
        ''' into or out of the view as their StockCurrency value changes, without the view being
        ''' built again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' DataType cannot change once the table holds data in this column; setting it then throws
        ''' ArgumentException. A type change therefore means building the table again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        ''' <summary>
        ''' To leave inactive rows out, filter on this column with Select or a DataView, since
        ''' iterating Rows directly visits every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                ' Inactive is exposed as a plain column like the rest. This table does not filter
                ' out inactive rows, so Count and the indexer include them.
                Return Me.columnInactive
            End Get
        End Property
        
        ''' <summary>
        ''' Setting AllowDBNull to False while any row still holds DBNull in this column fails with
        ''' DataException, so existing nulls have to be filled first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
            Get
                ' LowCostMV and every other value column can hold DBNull for a row. The DataColumn
                ' carries AllowDBNull and DataType, which decide what Rows.Add and later edits
                ' accept.
                Return Me.columnLowCostMV
            End Get
        End Property
        
        ''' <summary>
        ''' In a Select filter, a comparison against DBNull is never true, so a row with DBNull in
        ''' ListedFlag matches neither "= value" nor "&lt;&gt; value". Wrapping the column as
        ''' IsNull(column, replacement) inside the filter gives such rows a value to compare.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListedFlag
            End Get
        End Property
        
        ''' <summary>
        ''' IslamicFlag is a column of its own beside ListedFlag. The DBNull rule for filters
        ''' applies to each of them independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslamicFlag
            End Get
        End Property
        
        ''' <summary>
        ''' If this column's DataType is DateTime, date literals in Select and RowFilter strings go
        ''' between # signs. They are read in invariant culture, with the month before the day,
        ''' whatever the user's locale.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_KeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_KeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' DEV_qDerType and DEV_DerTypeDescription are separate columns, and changing one in a row
        ''' leaves the other as it was. Whatever writes the rows has to keep the two in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_qDerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_qDerType
            End Get
        End Property
        
        ''' <summary>
        ''' DEV_CPCode and CSH_qCPCode are distinct columns, so a search by either code has to name
        ''' the right one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_CPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_CPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_ExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_Exchange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_MaturityDateColumn() As Global.System.Data.DataColumn
            Get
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
        ''' A DataView sorted ascending on this column puts rows with DBNull first, and a descending
        ''' sort puts them last.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_qRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_qRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SingleIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_SingleIssue
            End Get
        End Property
        
        ''' <summary>
        ''' NewRow fills each column with its DefaultValue, which is DBNull unless a default has
        ''' been set. A row built without writing BND_Frequency carries that value into Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_Frequency
            End Get
        End Property
        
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
                ' BND_MaturityDate and DEV_MaturityDate are distinct columns. A derivative row and
                ' a bond row each fill only their own one, and the other stays at its default or
                ' DBNull.
                Return Me.columnBND_MaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' BND_ExcelBasis, BND_HolBasis and CSH_Basis are three separate columns, and reading one
        ''' never yields another's value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_ExcelBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_ExcelBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_HolBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_HolBasis
            End Get
        End Property
        
        ''' <summary>
        ''' RejectChanges on the table or on a row puts back the Original value of every column,
        ''' this one included. On the table, it also drops rows added since the last AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SpreadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_Spread
            End Get
        End Property
        
        ''' <summary>
        ''' BND_LCDAdj and BND_LCD, like BND_NCDAdj and BND_NCD, are independent columns. Editing
        ''' one never updates its partner.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_LCDAdjColumn() As Global.System.Data.DataColumn
            Get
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_LCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_LCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_NCD
            End Get
        End Property
        
        ''' <summary>
        ''' BND_MaturityDate4NCD is a third column beside BND_MaturityDate and DEV_MaturityDate, and
        ''' like them it is read and written on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_MaturityDate4NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_MaturityDate4NCD
            End Get
        End Property
        
        ''' <summary>
        ''' GetChanges returns a copy holding only the rows added, edited or deleted since the last
        ''' AcceptChanges, so an edit to BND_qBondType alone is enough for a row to appear in it.
        ''' When nothing has changed, it returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_qBondTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_qBondType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SpecialValuationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_SpecialValuation
            End Get
        End Property
        
        ''' <summary>
        ''' If this column is numeric, Compute with Max or Min over it skips DBNull in the same way
        ''' Sum does, and it returns DBNull when no row matches the filter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_CreditScoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_CreditScore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_TermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_Term
            End Get
        End Property
        
        ''' <summary>
        ''' With ColumnMapping at its default of Element, WriteXml writes an element for this column
        ''' in each row and leaves it out when the row holds DBNull. Reading that XML back gives
        ''' DBNull again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SecuredFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_SecuredFlag
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSH_qCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_qCshTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSH_qCshType
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRelation built on this column object ties it to a column in another table of the
        ''' same DataSet. The two columns must share a DataType, or creating the relation fails.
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
                ' Like every accessor above, this returns the field directly with no null or
                ' ownership check.
                Return Me.columnCSH_Basis
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of designer property grids. It has no effect on code
        ''' that calls it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows whose RowState is Deleted until AcceptChanges removes
                ' them. A loop from 0 to Count - 1 can therefore reach deleted rows, and reading
                ' their current values throws DeletedRowInaccessibleException. An empty table
                ' returns 0.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the Default property, Item lets callers write table(i) instead of table.Item(i). Both
        ''' forms go through the same bounds and cast rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
            Get
                ' Valid indexes run from 0 to Count - 1, and any other index makes Rows(index)
                ' throw IndexOutOfRangeException. The CType cast fails with InvalidCastException
                ' if the stored row is not a pLorvoVexPositionMstHstSelectMstNProdDetailRow. Deleted
                ' rows are returned like any other row, so check RowState before reading their
                ' values.
                Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The parameter is typed, so only rows of this table's row class can be passed here. A row
        ''' made with this table's NewRow still has to be added explicitly, because creating it does
        ''' not put it in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            ' Rows.Add throws ArgumentNullException for Nothing. It throws ArgumentException when
            ' the row already belongs to this table or to another table. A value that breaks a
            ' column rule, such as DBNull in a column with AllowDBNull False, raises an exception
            ' and the row is not added. A row that is added gets RowState Added until
            ' AcceptChanges is called.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
