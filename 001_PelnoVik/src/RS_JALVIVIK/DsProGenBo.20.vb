Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors while Just My Code
            ''' is on, so stepping into one lands back in the caller. Turn Just My Code off to step
            ''' inside.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column accessor only returns the DataColumn stored in its field and
                    ' creates nothing. If that field was never assigned, it returns Nothing. The
                    ' returned object can be passed to row.Item, IsNull or a DataView sort in
                    ' place of a string name, which avoids a name lookup on every access.
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityProfitColumn hands out the table's own DataColumn object, not a copy.
            ''' Changing Caption, ReadOnly or DefaultValue through it therefore affects every row of
            ''' this table at once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataColumn belongs to exactly one table. Passing this reference to
                    ' row.Item on a row from any other table throws ArgumentException.
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            ''' <summary>
            ''' Under Option Strict Off, row.Item(qInvTypeColumn) yields an Object that is converted
            ''' at run time when it is assigned to a typed variable. A stored DBNull.Value makes
            ''' that conversion throw InvalidCastException, so call row.IsNull with this column
            ''' before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' BCCColumn holds the column object itself, so it keeps working after ColumnName is
            ''' changed. A string lookup that still uses the old name then throws ArgumentException,
            ''' while this reference reaches the same data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' row.Item(KeyInDateColumn, DataRowVersion.Original) returns the value as it stood at
            ''' the last AcceptChanges. A row in Added state has no Original version, and that call
            ''' on it throws VersionNotFoundException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Writing through this column raises the table's ColumnChanging and ColumnChanged
            ''' events with e.Column set to this same object. A handler can test e.Column Is
            ''' KeyInByColumn instead of comparing names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True on this column adds a UniqueConstraint and throws at once if
            ''' two rows already share a value. With the table's CaseSensitive set to False, "ab"
            ''' and "AB" count as duplicates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode1
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Select, Compute and DataView.RowFilter take expression text, so they refer
            ''' to this column by name, not by object. Build such strings from
            ''' qEqtLinkColumn.ColumnName.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' The column's Ordinal is its index in ItemArray and in the value array given to
            ''' LoadDataRow. That index moves if an earlier column is removed or SetOrdinal is
            ''' called, while this reference stays on the same column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            ''' <summary>
            ''' A table produced by Copy, Clone or GetChanges holds new column objects of its own.
            ''' This reference cannot index rows of that result, so look the column up by name in
            ''' the new table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Remove with this column throws ArgumentException while a constraint, a
            ''' relation or another column's Expression uses it. After a successful removal, the
            ''' column's Table property is Nothing and row access through it throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property
            
            ''' <summary>
            ''' If this column's DataType is String, setting MaxLength makes later longer writes
            ''' throw ArgumentException. For example, with MaxLength 4 a five-character value is
            ''' rejected; a MaxLength of -1 means no limit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' Setting AllowDBNull to False through this reference throws at once if any existing
            ''' row holds DBNull here. Afterwards, adding a row that leaves the column unset fails
            ''' with NoNullAllowedException unless DefaultValue supplies a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' ComplianceAssetClassColumn and qAssetClassColumn are distinct objects, and nothing
            ''' here ties their values together. One row can hold different entries in the two, so
            ''' comparing them means reading both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView sort or RowFilter on a string column follows the table's Locale and
            ''' CaseSensitive settings. Changing either setting alone can reorder or refilter rows
            ''' by this column without any data changing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' A missing value reads back as DBNull.Value, not Nothing. Under Option Strict Off,
            ''' comparing it to a string or passing it to string routines can throw, while
            ''' Convert.IsDBNull tests it without any conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' row.SetColumnError(qProductType1Column, text) attaches a message to this cell.
            ''' row.HasErrors then becomes True and stays so until ClearErrors runs, and
            ''' row.GetColumnError with the same column returns the message.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductType1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType1
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Compute aggregates this column by name and skips DBNull. Sum over 100, 250
            ''' and DBNull gives 350, and Avg over 2, 4 and DBNull gives 3, not 2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Find on this column works only when the column is in the table's PrimaryKey
            ''' array, which also forces uniqueness and forbids DBNull. Find on a table without a
            ''' primary key throws MissingPrimaryKeyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping on this column decides how WriteXml emits it. Element writes a child
            ''' element, Attribute writes an XML attribute, and Hidden leaves the column out of the
            ''' output.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            ''' <summary>
            ''' ExtendedProperties on this column can carry any metadata a caller stores. They do
            ''' not change stored values or validation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSector1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector1
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation that uses this column as parent or child needs a column of the same
            ''' DataType at the other end. Otherwise the relation cannot be created and an exception
            ''' is thrown.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' StockCurrencyColumn, qCurrencyCodeColumn, qFloatCurrencyColumn and
            ''' qCurrencyPairColumn are four separate columns. The table does no conversion or
            ''' checking between them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Another column whose Expression names this one by ColumnName recomputes from it on
            ''' every read. This column cannot be removed while such an expression refers to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            ''' <summary>
            ''' In a RowFilter on this column, a row holding DBNull matches neither "= value" nor
            ''' "&lt;&gt; value", so it drops out of both filters. Use IsNull or IS NULL in the
            ''' filter to include such rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            ''' <summary>
            ''' RejectChanges on a row restores the value this column held at the last
            ''' AcceptChanges. Rows added since then are removed rather than restored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            ''' <summary>
            ''' If this column's DataType is Double, sums carry binary rounding: 0.1 + 0.2 gives
            ''' 0.30000000000000004. With Decimal the same sum is exactly 0.3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ReadOnly to True through this reference makes later writes to rows already
            ''' in the table throw ReadOnlyException. This holds until ReadOnly is set back to
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue on this column fills it for each row later created by NewRow when the
            ''' caller leaves it unset. Rows already present keep their values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Between row.BeginEdit and EndEdit, a value written here is held as the Proposed
            ''' version. The Current version still returns the old value until EndEdit, and
            ''' CancelEdit discards the proposed one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDate1Column() As Global.System.Data.DataColumn
                Get
                    ' This column is separate from the one KeyInDateColumn returns. Both are plain
                    ' DataColumn references, so reading one in place of the other raises no error
                    ' and silently yields the wrong column's value.
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            ''' <summary>
            ''' Merge and ImportRow match columns by ColumnName, not by object. Values for this
            ''' column arrive from a source table only when that table has a column with the same
            ''' name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As Global.System.Data.DataColumn
                Get
                    ' This is a separate column from KeyInBy, with the same risk: swapping the two
                    ' accessors compiles and runs without complaint.
                    Return Me.columnKeyInBy1
                End Get
            End Property
            
            ''' <summary>
            ''' Changing Caption through this reference changes the header a bound grid shows.
            ''' ColumnName is left alone, so name-based lookups keep working.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebatableFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRebatableFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Under Option Strict Off, an operator on the Object read from a column is chosen at
            ''' run time. A stored string "5" plus 1 gives 6, while "5" &amp; 1 gives "51", so the
            ''' operator decides between arithmetic and joining text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRebateFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' Setting AutoIncrement to True, with AutoIncrementSeed 1 and AutoIncrementStep 1,
            ''' makes NewRow on an empty table fill this column with 1, 2 and 3 for three new rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDSourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIDSource
                End Get
            End Property
            
            ''' <summary>
            ''' row.IsNull(qDerLink1Column, DataRowVersion.Original) tests the value before edits
            ''' rather than the current one. This lets a caller tell a value that was cleared from
            ''' one that was always missing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLink1Column() As Global.System.Data.DataColumn
                Get
                    ' This is a separate column from qDerLink. The accessors do nothing to keep
                    ' the two values in step, so any agreement between them comes only from the
                    ' data loaded into the table.
                    Return Me.columnqDerLink1
                End Get
            End Property
            
            ''' <summary>
            ''' Object.Equals on boxed values also compares their types: a stored Integer 5 and a
            ''' Long 5 are not Equal. A late-bound = under Option Strict Off treats the two as
            ''' equal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode2Column() As Global.System.Data.DataColumn
                Get
                    ' This is a separate column from qStockCode1. Passing one where the other is
                    ' expected gives no error at run time.
                    Return Me.columnqStockCode2
                End Get
            End Property
            
            ''' <summary>
            ''' row.GetColumnsInError returns the columns that have an error set on that row.
            ''' Compare each entry with this reference using Is to see whether this column is among
            ''' them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDerType
                End Get
            End Property
            
            ''' <summary>
            ''' A ColumnChanging handler can replace e.ProposedValue to change what gets stored in
            ''' this column. Throwing from the handler cancels the write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.ToTable(True, ExchangeColumn.ColumnName) returns one row per distinct
            ''' value. Values A, B and A give two rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchange
                End Get
            End Property
            
            ''' <summary>
            ''' When a DataView sorts by this column ascending, rows holding DBNull come before
            ''' every row that holds a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate1
                End Get
            End Property
            
            ''' <summary>
            ''' Multiplying two Objects read from rows is resolved at run time under Option Strict
            ''' Off. An Integer 3 times a Double 2.5 gives the Double 7.5.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultiple1Column() As Global.System.Data.DataColumn
                Get
                    ' This column and iContractMultiple are separate. The table does not multiply
                    ' or combine them, so any product of the two has to be formed by the caller
                    ' from each row's values.
                    Return Me.columnfPriceMultiple1
                End Get
            End Property
            
            ''' <summary>
            ''' If this column's values are integers, / between two of them returns a Double while \
            ''' truncates. So 7 / 2 gives 3.5 and 7 \ 2 gives 3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iContractMultipleColumn() As Global.System.Data.DataColumn
                Get
                    ' This is a separate column from fPriceMultiple1. Reading it returns the
                    ' column object, not a value, so a row is still needed to get a number.
                    Return Me.columniContractMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' Compute("Sum(...)", filter) with a filter adds only the rows that match: two
            ''' matching rows holding 10 and 15 give 25. If no row matches, the result is
            ''' DBNull.Value, not 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpotMthDepColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnSpotMthDep
                End Get
            End Property
            
            ''' <summary>
            ''' Max and Min in Compute over this column skip DBNull, so Max over 3, DBNull and 7
            ''' gives 7.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnBackMthDepColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnBackMthDep
                End Get
            End Property
            
            ''' <summary>
            ''' An Expression such as A - B that names this column yields DBNull for any row where
            ''' either operand is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpreadDepColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnSpreadDep
                End Get
            End Property
            
            ''' <summary>
            ''' The first write through this column to an Unchanged row moves the row to Modified.
            ''' GetChanges then includes the row until AcceptChanges runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnClearingFee
                End Get
            End Property
            
            ''' <summary>
            ''' DataType cannot be changed once the table holds rows; setting it then throws
            ''' ArgumentException. A type change therefore needs an empty table or a new column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMaxContractLimitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniMaxContractLimit
                End Get
            End Property
            
            ''' <summary>
            ''' A write to this column is checked against DataType and converted when possible. A
            ''' value that cannot be converted throws ArgumentException, and the message names the
            ''' column and the expected type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_PutCallColumn() As Global.System.Data.DataColumn
                Get
                    ' This column and vaOptType_AE are two distinct columns. Each accessor returns
                    ' only its own column, so code reading both must request both.
                    Return Me.columnvaOptType_PutCall
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.IndexOf(vaOptType_AEColumn) returns this column's position in the table, or
            ''' -1 once the column has been removed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_AEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaOptType_AE
                End Get
            End Property
            
            ''' <summary>
            ''' A sort string built as ColumnName &amp; " DESC" on a DataView reverses the order of
            ''' this column. Several such terms separated by commas sort by each column in turn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fStrikePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfStrikePrice
                End Get
            End Property
            
            ''' <summary>
            ''' A ForeignKeyConstraint on this column with UpdateRule Cascade rewrites child values
            ''' when the parent key changes. With DeleteRule Cascade, child rows are deleted along
            ''' with their parent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaLinkedAssetColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaLinkedAsset
                End Get
            End Property
            
            ''' <summary>
            ''' Under Option Strict Off, assigning a fractional value from this column to an Integer
            ''' rounds to the nearest even number. CInt(2.5) gives 2 and CInt(3.5) gives 4.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fIntRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfIntRate
                End Get
            End Property
            
            ''' <summary>
            ''' If this column's DataType is DateTime, DateTimeMode governs how WriteXml serializes
            ''' its values. The mode can be changed freely only while the table has no rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtLCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columndtLCD
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds DateTime values, subtracting two of them gives a TimeSpan. Two
            ''' values 31 days apart give a TotalDays of 31.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtNCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columndtNCD
                End Get
            End Property
            
            ''' <summary>
            ''' With a DataView sorted on this column, FindRows returns every row sharing the key
            ''' value, and an empty array when none match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Select(filter, sort) returns a fixed DataRow array, so rows added later
            ''' are not in it. A DataView, by contrast, tracks later changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaFloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.RowStateFilter picks which row versions appear. With ModifiedOriginal the
            ''' view shows the pre-edit values of this column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iFrecuencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniFrecuency
                End Get
            End Property
            
            ''' <summary>
            ''' A row marked Deleted keeps its values only in the Original version. Read this column
            ''' there with DataRowVersion.Original, since the Current version throws
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property
            
            ''' <summary>
            ''' Columns(name) first looks for an exact-case match and then falls back to a match
            ''' that differs only in case. When two columns differ only by case, an exact match is
            ''' required.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFloatCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFloatCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' A Select Case on an Object read from this column compares late under Option Strict
            ''' Off. DBNull.Value there can throw InvalidCastException, so test IsNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniCalcMethod
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ColumnName to a name already used by another column of this table throws
            ''' DuplicateNameException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning DBNull.Value to this column clears it, but only while AllowDBNull is True.
            ''' Otherwise the write throws NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortYTM
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.ToTable(False, name1, name2) copies only the named columns into a new
            ''' table, in the order given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestSCColumn() As Global.System.Data.DataColumn
                Get
                    ' This column and AccIntFx are distinct columns. Nothing in this class derives
                    ' one from the other.
                    Return Me.columnAccruedInterestSC
                End Get
            End Property
            
            ''' <summary>
            ''' Bulk loads wrapped in BeginLoadData and EndLoadData suspend notifications, index
            ''' upkeep and constraints. A constraint broken on this column shows up at EndLoadData
            ''' as ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntFxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccIntFx
                End Get
            End Property
            
            ''' <summary>
            ''' With EnforceConstraints set to False on the DataSet, rows can break constraints on
            ''' this column. Setting it back to True rechecks every row and throws
            ''' ConstraintException if any row fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAccIntFxColumn() As Global.System.Data.DataColumn
                Get
                    ' This column and CrAccIntFx are separate from AccIntFx. None of the accessors
                    ' computes one from the others, so any relation among the three values exists
                    ' only in the data delivered to the table, never in this class.
                    Return Me.columnDrAccIntFx
                End Get
            End Property
            
            ''' <summary>
            ''' While this column is in the table's Columns collection, its Table property returns
            ''' this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAccIntFxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrAccIntFx
                End Get
            End Property
            
            ''' <summary>
            ''' AcceptChanges on the table makes the current values of this column the new Original
            ''' ones and drops Deleted rows. After it, RejectChanges cannot bring back earlier
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationSCColumn() As Global.System.Data.DataColumn
                Get
                    ' This column and AmortAccreFX are distinct columns. Neither is computed from
                    ' the other here.
                    Return Me.columnAmortAccreationSC
                End Get
            End Property
            
            ''' <summary>
            ''' Clear empties the rows but keeps this column and its settings, so this reference
            ''' stays usable for rows added later.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' Writing this same column again inside its ColumnChanged handler raises the events
            ''' again. Without a guard the handler keeps calling itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAmortAccreFXColumn() As Global.System.Data.DataColumn
                Get
                    ' This column and CrAmortAccreFX are separate from AmortAccreFX. No arithmetic
                    ' links them here; each accessor returns its own column.
                    Return Me.columnDrAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ItemArray writes every column at once by Ordinal. A Nothing entry in that
            ''' array leaves the matching column's value unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAmortAccreFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' NewRow raises the TableNewRow event before the row is added to the table, so a
            ''' handler can preset this column there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECLTestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnECLTest
                End Get
            End Property
            
            ''' <summary>
            ''' Outside BeginEdit, each write raises RowChanged with Action Change. Inside
            ''' BeginEdit, several writes raise it only once, at EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is Decimal, values keep their scale: 1.50D equals 1.5D, but ToString
            ''' gives "1.50" for the first and "1.5" for the second.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' Dividing by a Decimal zero throws DivideByZeroException, while a Double zero yields
            ''' Infinity or NaN. A ratio built on this column therefore fails differently depending
            ''' on its DataType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrWTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    ' This column and CrWTHTax are separate from WTHTax. The accessors neither
                    ' total nor check them against each other.
                    Return Me.columnDrWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' Arithmetic on Objects under Option Strict Off is resolved at run time and can throw
            ''' when one operand is DBNull.Value. Check IsNull before subtracting or adding values
            ''' from this column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrWTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' With a DataView sorted on this column, Find returns the index of the first matching
            ''' row, or -1 when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Merge with preserveChanges set to True keeps this column's current local value. The
            ''' incoming value goes into the Original version instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqFC
                End Get
            End Property
            
            ''' <summary>
            ''' String.StartsWith without a comparison argument compares by culture. Passing
            ''' StringComparison.Ordinal gives exact character matching on values read from this
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLPrefixColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLPrefix
                End Get
            End Property
            
            ''' <summary>
            ''' Adding this column object to another table's Columns throws ArgumentException,
            ''' because it already belongs to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' In a RowFilter, LIKE on this column accepts the * or % wildcard only at the start or
            ''' end of the pattern. A wildcard in the middle makes the filter throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFLink
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowView indexes by name or by position, not by DataColumn. In a DataView, use
            ''' drv(ValMethod1Column.ColumnName) or drv.Row(ValMethod1Column) to reach this column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethod1Column() As Global.System.Data.DataColumn
                Get
                    ' This is a separate column from ValMethod. Nothing here copies or compares
                    ' the two, so they can hold different values in the same row.
                    Return Me.columnValMethod1
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from property grids and designers. Code still reads it
            ''' normally.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The value is read from Rows on every call, so adds and removals show up at
                    ' once. It counts every row in the collection, including rows marked Deleted
                    ' but not yet accepted, and is 0 on an empty table. For example, load three
                    ' rows and delete one: the value stays 3 until AcceptChanges drops the deleted
                    ' row, and only then becomes 2.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This is the default property, so table(i) works directly. Valid positions run from 0
            ''' to Count - 1: with Count equal to 3 they are 0, 1 and 2. An empty table has no valid
            ''' position at all.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
                Get
                    ' The position indexes Rows, which keeps rows marked Deleted until
                    ' AcceptChanges runs. Such a row is still returned here, but reading its
                    ' current values throws DeletedRowInaccessibleException. A position below
                    ' zero, or at or above Count, raises IndexOutOfRangeException. The CType cast
                    ' expects every stored row to be a
                    ' pvLorvoVexPositionMstHstGetDerHoldingSelectRow, and any other row type raises
                    ' InvalidCastException.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Only the event is declared here. Handlers attach with AddHandler or through a
            ''' WithEvents field. With no handler attached, RaiseEvent does nothing, so a missing
            ''' subscription fails silently rather than throwing.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' This is a separate event from the Changing one. A handler attached to one does not
            ''' receive the other, so code that must see both stages has to subscribe to both.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
