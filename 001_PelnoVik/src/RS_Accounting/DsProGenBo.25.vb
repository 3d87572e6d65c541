Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code
            ''' is on, so a breakpoint inside one may not be hit in that mode. GeneratedCode marks
            ''' the member so code analysis tools treat it as tool-produced.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    ' Returns the shared DataColumn instance, not a value and not a copy. Changing
                    ' its AllowDBNull, DefaultValue, MaxLength or Caption affects every row of
                    ' this table and every control bound to it. Reading cells through
                    ' row(CostFCColumn) instead of row("CostFC") turns a column rename into a
                    ' build error and skips the lookup by name.
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' The property has no setter, so outside code cannot swap the column object the table
            ''' holds. A different column has to be added to Columns under a name not already used
            ''' there, or Add throws DuplicateNameException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    ' A DataColumn belongs to exactly one table. Passing this column to a row of
                    ' another table throws ArgumentException, even if that table has a column with
                    ' the same name. For the other table, look up its own column by ColumnName.
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Filter comparisons on this column follow the table's CaseSensitive setting, which is
            ''' False unless set otherwise. Text values that differ only by letter case therefore
            ''' match each other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    ' Filter strings for Select, Compute and DataView.RowFilter take the column's
                    ' name as text, not this object. Build them from StatusColumn.ColumnName so
                    ' the filter keeps working after a rename.
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' A filter of BookValueColumn.ColumnName &amp; " IS NULL" finds rows whose cell here
            ''' holds DBNull.Value. A comparison such as = 0 does not match those rows, so empty
            ''' cells need a test of their own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    ' Call row.IsNull(BookValueColumn) before reading a cell that may be empty.
                    ' DBNull.Value cannot be converted to a number, and with Option Strict Off the
                    ' failed conversion shows up only at run time, not at build.
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' DataType can be changed only while no row holds a value in this column. Once data is
            ''' present, assigning a new type throws ArgumentException, so type changes must happen
            ''' before the table is filled.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    ' Comparing two DataColumn objects with Is checks identity.
                    ' BookValue1IntColumn Is table.Columns("BookValue1Int") is True only when that
                    ' name lookup finds this same instance.
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    ' Setting a cell through row(MarketValueSCColumn) = value raises the table's
                    ' ColumnChanging and ColumnChanged events. Their event arguments carry this
                    ' same column object in Column.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' During an edit opened with BeginEdit, row(MarketValueFCColumn,
            ''' DataRowVersion.Proposed) reads the value not yet committed. EndEdit makes it the
            ''' Current value, and CancelEdit drops it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    ' row(MarketValueFCColumn, DataRowVersion.Original) gives the value as it was
                    ' before the pending edit. A newly added row has no Original version and
                    ' throws, so test row.HasVersion(DataRowVersion.Original) first.
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' On a modified row, RejectChanges puts this column's cell back to its Original value.
            ''' AcceptChanges instead makes the Current value the new Original, after which the
            ''' earlier value can no longer be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    ' Reading through row.Field(Of Decimal?)(RefMarketValueFCColumn) from
                    ' System.Data.DataSetExtensions gives Nothing for an empty cell instead of
                    ' throwing, provided the column's DataType is Decimal. The type argument has
                    ' to match that DataType.
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Select with a filter built on LastMarketValueColumn.ColumnName returns an
            ''' array snapshot. Rows added later are missing from it, but the rows in it are the
            ''' table's own objects, so edits to them show through.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' Sort strings for DataView.Sort and Select take the column name followed by ASC or
            ''' DESC, for example ExchgRateColumn.ColumnName &amp; " DESC". With neither word the
            ''' order is ascending.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    ' Compute("Sum(" & ExchgRateColumn.ColumnName & ")", filter) returns an
                    ' Object. When no row matches the filter the result is DBNull.Value, so test
                    ' for it before converting to a number.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' With ReadOnly set to True, this cell can still be filled on a row made by NewRow
            ''' before it is added. Assigning to it on a row already in the table throws
            ''' ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    ' Removing this column from Columns while another column's Expression names it
                    ' throws ArgumentException. Expressions that use it have to be cleared first.
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True adds a UniqueConstraint on this column. While
            ''' EnforceConstraints is on, adding or editing a row so that a value repeats here
            ''' throws ConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    ' MaxLength is checked only for text columns. If this column holds strings and
                    ' MaxLength is 10, storing an 11-character value throws ArgumentException. A
                    ' MaxLength of -1 means no limit.
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' NewRow copies DefaultValue into this cell. Code that reads the cell before assigning
            ''' it gets that default, or DBNull.Value when DefaultValue was never set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    ' A row from NewRow accepts reads and writes here before Rows.Add. Until it is
                    ' added its RowState is Detached, and it appears in neither Count nor any
                    ' Select result.
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' When AutoIncrement is on, each new row gets the next value from AutoIncrementSeed in
            ''' steps of AutoIncrementStep. With seed 1 and step 1 in an empty table, the first
            ''' three rows get 1, 2 and 3.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    ' ColumnMapping decides how WriteXml writes this column. Element writes a
                    ' child element of the row, Attribute writes an attribute on it, and Hidden
                    ' leaves the value out.
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml writes this column's values as text, and ReadXml turns the text back into
            ''' the column's DataType. Data read into the table must therefore hold text that
            ''' converts to that type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    ' ExtendedProperties on this column holds caller-defined entries per column
                    ' object. A column of another table with the same name does not share them.
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' Merge matches columns by ColumnName, not by object, so merging rows from another
            ''' table fills this column only where that table has a column of the same name.
            ''' MissingSchemaAction controls what happens to the other columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    ' Without a primary key, Merge appends incoming rows instead of matching them
                    ' to existing ones. Merging the same data twice then doubles every row, this
                    ' column included.
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges returns a new table holding only added, modified or deleted rows. Its
            ''' column objects are new, so index its rows by ColumnName or through its own Columns,
            ''' not by ValGainsColumn.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    ' Between BeginLoadData and EndLoadData, notifications, index upkeep and
                    ' constraint checks are off. A value that breaks a constraint on this column
                    ' is reported only when EndLoadData runs.
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' LoadDataRow takes its values in ordinal order, so the array has to line up with
            ''' column positions. With fAcceptChanges True the loaded row ends up Unchanged rather
            ''' than Added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowComparer.Default from System.Data.DataSetExtensions compares rows cell by
            ''' cell, this one included. Distinct treats two rows as one only when every column
            ''' holds equal values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    ' For Each over this table yields typed rows, because TypedTableBase
                    ' implements IEnumerable of the row class. A loop reaches this column's cell
                    ' through row(RatioColumn) without casting the row.
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' row.SetColumnError(PriceCurrColumn, text) marks an error on this cell. Bound grids
            ''' can show it next to the cell, and the row's HasErrors stays True until ClearErrors
            ''' removes it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    ' GetColumnsInError on a row returns each column that has an error set. A
                    ' check can compare each entry with Is PriceCurrColumn to find errors on this
                    ' column.
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Namespace and Prefix on this column only change how its value is named in XML
            ''' output. Reads and writes through rows are not affected by them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    ' If this column is made part of PrimaryKey, Rows.Find takes its value,
                    ' AllowDBNull becomes False and repeated values are refused. Existing
                    ' duplicates or empty cells then make setting the key throw.
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Find searches the PrimaryKey columns only and returns Nothing when no row
            ''' matches. Finding rows by this column when it is not in the key needs Select or a
            ''' DataView instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    ' DataColumn.Table gives the owning table while this column is in its Columns
                    ' collection, and Nothing once it has been removed.
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' With Option Strict Off, a String can be assigned to row(AccruedInterestColumn). The
            ''' column converts it to its DataType as it is stored, and throws ArgumentException
            ''' when the text does not convert.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' ISNULL(name, 0) in an Expression or filter replaces empty cells of this column with
            ''' 0 before the comparison, for example so an empty cell counts as zero in a total.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' In a filter, string values go in single quotes with any quote inside doubled,
            ''' numbers stand bare, and date values go between # signs. A value of the wrong form
            ''' for this column's type makes the filter fail when it is applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' LIKE in a filter on this column allows the wildcards * and % only at the start or
            ''' end of the pattern. A wildcard in the middle is refused.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' IN in a filter tests this column against a list. For example, name &amp; " IN (1, 2,
            ''' 3)" matches rows holding any of the three values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView with RowFilter on this column stays live and filters rows again as they
            ''' change, unlike the fixed array that Select returns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.ToTable(True, DiminutionColumn.ColumnName) copies out only that column and
            ''' keeps one row for each distinct value found in it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' A ColumnChanging handler can replace e.ProposedValue to change what is stored in
            ''' this cell, or throw to refuse the new value, before the row holds it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' row(CRDiminutionColumn, DataRowVersion.Original) still reads this cell on a row
            ''' marked Deleted. This is how deleted values are read before AcceptChanges removes the
            ''' row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Clone gives a table with new column objects that carry the same names and settings
            ''' but no rows, and Copy adds the rows too. In both, this column's counterpart is a
            ''' different object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' SetOrdinal moves this column to another position. That changes the order of
            ''' ItemArray and of any code reading by index, but not reads through this property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' Bound grid columns name their source by ColumnName in DataPropertyName. Renaming
            ''' this column breaks grid columns that were set up with the old name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' DataColumn holds no display format. How values of this column appear on screen is
            ''' set by the bound control, not here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' DataColumn has no precision or scale setting, so if this column is Decimal it keeps
            ''' every digit it is given. Any rounding has to happen before the value is stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds DateTime values, DateTimeMode decides whether their Kind is
            ''' kept through XML. It can be changed freely only while the table has no rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' IIF(condition, a, b) in an Expression chooses per row between this column and
            ''' another value. For example, IIF(name IS NULL, 0, name) replaces empty cells.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' CONVERT(name, 'System.String') in an expression turns this column's value into text,
            ''' which lets LIKE be used on a column that does not hold text.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' Changing the value of a cell here on an Unchanged row moves its RowState to
            ''' Modified. GetChanges and a data adapter's Update will then include the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    ' Ordinal gives a column's position, which follows the order columns were
                    ' added to the table. Code that reads cells by ordinal breaks if columns are
                    ' added or moved. Reading through these properties does not.
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            ''' <summary>
            ''' SetAdded and SetModified change RowState only on Unchanged rows and throw on others.
            ''' They mark the row without touching this column's value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' DataRow.ItemArray returns a new Object array each time it is read. Changing that
            ''' array does nothing to this column's cell until the array is assigned back to
            ''' ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is Boolean, a filter can test it as name = True or name = False.
            ''' DBNull cells match neither.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' Object.Equals on two cells compares type as well as value. A Decimal 1 and an
            ''' Integer 1 are not Equal, even though a late-bound = under Option Strict Off treats
            ''' them as equal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.IndexOf(iMultiEvtFlagColumn) gives this column's ordinal in the table. It
            ''' returns -1 if the object is not in Columns, such as a column belonging to a cloned
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Column names in filters that contain spaces or special characters must go in square
            ''' brackets. Wrapping every name taken from ColumnName in brackets keeps a filter valid
            ''' whatever the name is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            ''' <summary>
            ''' A DataColumn does not record when or by whom a cell was set. Any such tracking has
            ''' to be written into cells like this one by the code that edits the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.FindRows, with Sort set to this column's name, returns every row whose
            ''' value matches. It uses the view's index instead of scanning the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr1Column() As DataColumn
                Get
                    ' If a column's Expression is set, its value is computed from other columns
                    ' and assigning to it throws. Check Expr1Column.Expression before writing
                    ' through this column.
                    Return Me.columnExpr1
                End Get
            End Property
            
            ''' <summary>
            ''' Child and Parent in an Expression reach columns of related tables through a
            ''' DataRelation of the DataSet, as in Sum(Child.name). They work only where such a
            ''' relation exists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation between two columns requires both to have the same DataType. Creating
            ''' one with this column and a column of another type throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            ''' <summary>
            ''' If a ForeignKeyConstraint uses this column, deleting or changing a parent value
            ''' follows its DeleteRule and UpdateRule, which can cascade to child rows or throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Select(filter, sort, DataViewRowState.Deleted) searches rows marked
            ''' Deleted, using their Original values for this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds strings, Len(name) and Trim(name) in an expression work on its
            ''' text, so a filter can test length or ignore padding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.RowStateFilter limits a view to rows in given states. A view on this table
            ''' can show only Added or only Modified rows while also filtering on this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    ' Bound grids use Caption as the header text. Caption falls back to ColumnName
                    ' until it is set, so a caption change here alters every grid bound to this
                    ' table.
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr2Column() As DataColumn
                Get
                    ' An expression column's value is recalculated whenever a column it names
                    ' changes, so reading it after an edit gives the updated result without any
                    ' call.
                    Return Me.columnExpr2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    ' If this column holds Int64 or Decimal values, converting a cell to Integer
                    ' under Option Strict Off throws OverflowException for any value above
                    ' 2,147,483,647.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    ' A filter of name = 'value' compares the whole text of this column. LIKE
                    ' 'value*' matches values that begin with it.
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    ' Filter and Compute syntax has no GROUP BY. Counting rows per value of this
                    ' column needs a loop, LINQ GroupBy over AsEnumerable, or DataView.ToTable
                    ' with distinct values followed by one Compute per value.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr3Column() As DataColumn
                Get
                    ' Expression text is parsed when it is set. An expression naming a column that
                    ' does not exist throws at that moment, not later when rows are read.
                    Return Me.columnExpr3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    ' AsEnumerable().Where(...) reads this column row by row in LINQ, and
                    ' CopyToDataTable turns the result back into a table. CopyToDataTable throws
                    ' when the sequence holds no rows.
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    ' DataView.Sort on a text column orders values by the rules of the table's
                    ' Locale. Sort order can therefore differ between machines with different
                    ' cultures.
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    ' Each DataView with a Sort or RowFilter on this column builds an index of its
                    ' own. Many long-lived views over one table cost memory and slow down every
                    ' row change.
                    Return Me.columnInactive
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr4Column() As DataColumn
                Get
                    ' An Expression may not refer to itself, either directly or through other
                    ' expression columns. A cycle throws when the Expression is set.
                    Return Me.columnExpr4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr5Column() As DataColumn
                Get
                    Return Me.columnExpr5
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr6Column() As DataColumn
                Get
                    Return Me.columnExpr6
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    ' On another table, Columns.Contains(qCPCodeColumn.ColumnName) tells whether
                    ' that table has a column of this name. Checking first avoids the
                    ' ArgumentException from a failed name lookup.
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTypeColumn() As DataColumn
                Get
                    Return Me.columnqCshType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignBnkColumn() As DataColumn
                Get
                    ' Rows.Remove takes a row out at once, with no Deleted state, so its values
                    ' here cannot be read back afterwards. Delete, by contrast, keeps the row's
                    ' Original version until AcceptChanges.
                    Return Me.columnForeignBnk
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As DataColumn
                Get
                    ' Clear removes every row without marking any as Deleted. GetChanges
                    ' afterwards reports none of the values this column held.
                    Return Me.columnBasis
                End Get
            End Property
            
            ''' <summary>
            ''' The column properties end here. Count and Item below read the Rows collection rather
            ''' than any column, so they see every row whatever its values in these columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As DataColumn
                Get
                    ' Every column property in this class returns a stored field, so reading one
                    ' has no side effects and always gives the same object for this table
                    ' instance.
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps Count out of the Windows Forms property grid and designer
            ''' lists. It has no effect on code that reads the property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the Rows collection, including rows whose RowState is
                    ' Deleted but not yet accepted. A row made with NewRow and not yet added is
                    ' not counted. An empty table gives 0, so a loop from 0 to Count - 1 runs no
                    ' times. DataTable only supports concurrent reads, so the count and the
                    ' indexer can disagree if another thread adds or removes rows between the two
                    ' calls.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This is the default property, so table(i) reads row i directly. Rows marked Deleted
            ''' are still returned until AcceptChanges removes them. Reading their current column
            ''' values then throws DeletedRowInaccessibleException, so check RowState before using a
            ''' row reached by index after deletions.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetCashHoldingSelectRow
                Get
                    ' Index is a position in the Rows collection, not a key and not a sort order.
                    ' Positions shift when an earlier row is removed. An index below zero, or
                    ' equal to or above Count, throws from the Rows indexer. CType is a checked
                    ' conversion, so a row in this collection that is not of the typed row class
                    ' raises InvalidCastException here instead of returning Nothing.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Changing is the earlier event of the pair for this table. Handlers are held by this
            ''' table instance only. A table made with Copy or Clone is a new object with no
            ''' subscribers, so handlers must be attached to it again.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetCashHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' Uses the same handler type as the Changing event, so one method can be attached to
            ''' both. Keep the two subscriptions apart by event name when attaching and detaching
            ''' them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetCashHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
