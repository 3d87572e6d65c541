Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Members marked with GeneratedCode come from the TypedDataSetGenerator, and the class
            ''' is Partial. Hand-written additions therefore go in a separate partial class file
            ''' rather than here. DebuggerNonUserCode makes the debugger step over these getters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    ' Every call returns the same DataColumn object held in the field. Passing
                    ' that object to a row indexer, or to DataRow.IsNull, skips the lookup by
                    ' column name.
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityProfitColumn returns the column object, not a value. To read the value,
            ''' index a row with it, as row(table.MaturityProfitColumn). An empty cell gives
            ''' DBNull.Value, not Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    ' The object returned here belongs to this table instance. A table made with
                    ' Copy or Clone has its own DataColumn objects. Passing this one to a row of
                    ' that copy throws ArgumentException, because the column does not belong to
                    ' that row's table.
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            ''' <summary>
            ''' This file sets Option Strict Off, so assigning row(qInvTypeColumn) straight to a
            ''' String or numeric variable compiles and is converted at run time. An empty cell
            ''' holds DBNull.Value, and that conversion throws InvalidCastException, so test IsNull
            ''' first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    ' Writing through row(qInvTypeColumn) = value on a row that is in the table
                    ' raises the table's ColumnChanging and ColumnChanged events. It also moves an
                    ' Unchanged row to Modified, so the row then appears in GetChanges.
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' BCCColumn.ColumnName is the text to use in Select filters, DataView.RowFilter and
            ''' Sort strings. String comparisons in those filters follow the table's CaseSensitive
            ''' setting, which is False unless changed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    ' Reading row(BCCColumn, DataRowVersion.Original) gives the value as it stood
                    ' at the last AcceptChanges. A row in the Added state has no Original version,
                    ' so for it the call throws VersionNotFoundException.
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' This column is separate from KeyInDate1. A DataTable cannot hold two columns with
            ''' the same name, so the two always have distinct values slots.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' Passing this column object, rather than the text "KeyInDate", skips the
                    ' search of the Columns collection. That search tries an exact name match
                    ' first and then a case-insensitive one.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' This column is separate from KeyInBy1. Writing one never updates the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' SetColumnError(KeyInByColumn, text) attaches an error to this cell only.
                    ' Errors on KeyInBy1 and the row's RowError are kept apart from it, and the
                    ' row's HasErrors stays True while any of them is set.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' qStockCode1 and qStockCode2 are two independent columns. Code that needs a single
            ''' stock code must pick one explicitly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode1Column() As DataColumn
                Get
                    ' If this column's Unique property is True, adding a second row with an equal
                    ' qStockCode1 value throws ConstraintException. The constraint looks only at
                    ' this column.
                    Return Me.columnqStockCode1
                End Get
            End Property
            
            ''' <summary>
            ''' The getters for qEqtLink, qBndLink, qCshLink and the qDerLink pair follow one
            ''' pattern. Each hands back its own field and does no lookup, conversion or null check,
            ''' so any checking is left to the code that reads the cells.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    ' If AllowDBNull is False on this column, assigning DBNull.Value through it
                    ' throws NoNullAllowedException. With the default of True, the same assignment
                    ' leaves the cell empty.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' In DataTable.Compute, Sum and Avg over this column's name ignore cells that hold
            ''' DBNull. Empty cells therefore do not count as zero in an average.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    ' A DataView sorted ascending on this column's name places rows with DBNull in
                    ' this cell before rows that have a value.
                    Return Me.columnqBndLink
                End Get
            End Property
            
            ''' <summary>
            ''' A value of another type assigned through this column is converted to the column's
            ''' DataType. A value that cannot be converted throws ArgumentException naming the
            ''' column and the value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    ' DataColumn.Ordinal on the returned object gives its position in Columns, and
                    ' row.ItemArray uses the same order. So ItemArray(qCshLinkColumn.Ordinal)
                    ' reads the same cell as row(qCshLinkColumn).
                    Return Me.columnqCshLink
                End Get
            End Property
            
            ''' <summary>
            ''' This column is separate from qDerLink1. The two can hold different values in the
            ''' same row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    ' Field(Of T) from the LINQ DataRow extensions accepts this column object.
                    ' With a reference type or a Nullable T it returns Nothing for an empty cell,
                    ' while a non-nullable value type throws InvalidCastException.
                    Return Me.columnqDerLink
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds strings and its MaxLength is set, storing longer text through
            ''' it throws ArgumentException. A MaxLength of -1, the default, sets no limit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' If this column's ReadOnly flag is True, assigning through it to a row
                    ' already added to the table throws ReadOnlyException. The value can still be
                    ' set on a new row before Rows.Add.
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' If an Expression is set on this column, each cell is computed from other columns and
            ''' assigning to it throws. Without an Expression, each row stores its own value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    ' NewRow fills this cell from the column's DefaultValue, which is DBNull.Value
                    ' unless the schema sets another. A row added without assigning qAssetClass
                    ' therefore holds that default.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' qAssetClass and ComplianceAssetClass are two separate columns. Nothing in these
            ''' getters copies a value from one to the other, so code that needs them to agree must
            ''' set both.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
                Get
                    ' With the default ColumnMapping of Element, WriteXml writes this cell under
                    ' an element named by ColumnName, and ReadXml maps it back by that name.
                    ' Renaming the column stops saved XML from loading into it.
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' In a Select or RowFilter string, a text value compared with this column goes in
            ''' single quotes, as StockName = 'x'. A single quote inside the value must be doubled,
            ''' or the filter fails to parse.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    ' When a DataAdapter fills this table, result columns are matched to columns
                    ' by ColumnName. Under the default MissingSchemaAction of Add, a result column
                    ' with no match is added as a new column, and its data never reaches this one.
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' SetField(column, Nothing) from the LINQ DataRow extensions stores DBNull.Value,
            ''' which clears this cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    ' In a ColumnChanging handler, compare e.Column with this object using Is to
                    ' react only to Description edits. e.ProposedValue holds the incoming value,
                    ' and the handler may change it before it is stored.
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' For an unknown name, Columns(name) returns Nothing while row(name) throws
            ''' ArgumentException. A misspelt qProductType1 therefore fails at different points
            ''' depending on which accessor is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductType1Column() As DataColumn
                Get
                    Return Me.columnqProductType1
                End Get
            End Property
            
            ''' <summary>
            ''' row.IsNull(IssuedSizeColumn) reads the Current version of the cell. Testing it
            ''' before reading avoids the DBNull conversion errors that Option Strict Off lets
            ''' through at compile time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    ' The getter returns the same object on every call, so Is comparisons against
                    ' it hold. Keeping it in a local variable before a loop over Rows saves only
                    ' the property call.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.FindRows needs the view's Sort to start with this column's name. It returns
            ''' every matching row, or an empty array when none matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    ' Rows.Find searches only the PrimaryKey columns, and it throws
                    ' MissingPrimaryKeyException when the table has no primary key. To search on
                    ' qIssuerCode alone, use a Select filter or a DataView.
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Select returns a new array that holds the table's own row objects. Editing
            ''' a cell of this column through those rows changes this table directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    ' GetChanges returns a new table with copied rows, and that table's columns
                    ' are different objects from this one. Read those rows by column name, not
                    ' through this property.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSector1Column() As DataColumn
                Get
                    ' Rows still holds Deleted rows, while a DataView with the default
                    ' RowStateFilter of CurrentRows leaves them out. A view can therefore read
                    ' this column across rows without running into Deleted rows.
                    Return Me.columnqIntSector1
                End Get
            End Property
            
            ''' <summary>
            ''' Changing DataType on this column throws ArgumentException once the table holds data.
            ''' In practice the column's type is fixed after the first row is loaded.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    ' Between BeginEdit and EndEdit, a value written to this cell is held as the
                    ' Proposed version, and CancelEdit discards it. RowChanging and RowChanged
                    ' fire at EndEdit.
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' StockCurrency, qCurrencyCode, qFloatCurrency and qCurrencyPair are separate columns,
            ''' each with its own getter. None of these getters reconciles their values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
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
            
            ''' <summary>
            ''' Inactive is an ordinary column here. Count and Item in this class do not filter on
            ''' it, so they include every row whatever its Inactive value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            ''' <summary>
            ''' Merge matches columns by ColumnName. If the source table's StockCycle column has a
            ''' different DataType, Merge raises the DataSet's MergeFailed event, and it throws when
            ''' no handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            ''' <summary>
            ''' Values read through this column come back typed as Object. Under Option Strict Off,
            ''' arithmetic on them is late-bound and is resolved at run time against the stored
            ''' type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            ''' <summary>
            ''' ListedFlag, IslamicFlag and RebatableFlag are read and written like any other
            ''' column. The values they accept depend on each column's DataType and constraints,
            ''' which these getters do not check.
            ''' </summary>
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
            
            ''' <summary>
            ''' The trailing 1 is needed because DataTable column names must be unique within the
            ''' table (case-insensitive by default). This column is not an alias of KeyInDate, and
            ''' code must read the one it means.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDate1Column() As DataColumn
                Get
                    ' ImportRow copies values by column name. KeyInDate and KeyInDate1 each land
                    ' in the same-named column of the target, never in each other's.
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            ''' <summary>
            ''' This column is distinct from KeyInBy under the same column-name uniqueness rule.
            ''' Renaming either one to drop or add the suffix would collide with the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As DataColumn
                Get
                    ' row.GetColumnsInError returns the DataColumn objects that carry errors.
                    ' Comparing each one with this return value, using Is, tells KeyInBy1 apart
                    ' from KeyInBy.
                    Return Me.columnKeyInBy1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebatableFlagColumn() As DataColumn
                Get
                    ' RejectChanges on the table puts this cell back to its Original value in
                    ' Modified rows and removes Added rows entirely.
                    Return Me.columnRebatableFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateFeeRateColumn() As DataColumn
                Get
                    ' AcceptChanges makes the current value of this cell the new Original. After
                    ' that, RejectChanges cannot bring back the earlier value.
                    Return Me.columnRebateFeeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDSourceColumn() As DataColumn
                Get
                    ' row.HasVersion(DataRowVersion.Original) tells whether row(IDSourceColumn,
                    ' DataRowVersion.Original) can be read. It is False for rows in the Added
                    ' state.
                    Return Me.columnIDSource
                End Get
            End Property
            
            ''' <summary>
            ''' This column is distinct from qDerLink. Reading one through the other's DataColumn
            ''' returns a different value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLink1Column() As DataColumn
                Get
                    Return Me.columnqDerLink1
                End Get
            End Property
            
            ''' <summary>
            ''' This column is distinct from qStockCode1. Its name differs only by the trailing
            ''' digit, so check which one a caller expects.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode2Column() As DataColumn
                Get
                    Return Me.columnqStockCode2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerTypeColumn() As DataColumn
                Get
                    Return Me.columnqDerType
                End Get
            End Property
            
            ''' <summary>
            ''' When this table is bound through a BindingSource, an edit made in a grid is written
            ''' through this same column. ColumnChanging handlers see those edits as well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' The getter returns the column, not the rows for any one Exchange value. To work on a
            ''' subset of rows, filter them with Select or a DataView.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeColumn() As DataColumn
                Get
                    Return Me.columnExchange
                End Get
            End Property
            
            ''' <summary>
            ''' No column named MaturityDate is exposed in this table. Code that looks the column up
            ''' by name must use MaturityDate1, or the lookup finds nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate1Column() As DataColumn
                Get
                    ' Because the digit is part of the name, DataView.Sort must list MaturityDate1
                    ' with the digit. Sorting on a name the table does not hold throws
                    ' IndexOutOfRangeException.
                    Return Me.columnMaturityDate1
                End Get
            End Property
            
            ''' <summary>
            ''' Only the suffixed name fPriceMultiple1 is exposed here. Name-based access must
            ''' include the trailing 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultiple1Column() As DataColumn
                Get
                    ' A RowFilter or Select string that names fPriceMultiple without the digit
                    ' throws EvaluateException, unless the table also holds a column with exactly
                    ' that name.
                    Return Me.columnfPriceMultiple1
                End Get
            End Property
            
            ''' <summary>
            ''' iContractMultiple, mnSpotMthDep, mnBackMthDep, mnSpreadDep, mnClearingFee and
            ''' iMaxContractLimit have one getter each here. An Expression combining them, such as
            ''' mnSpotMthDep + mnBackMthDep, yields DBNull for any row where either operand is
            ''' empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iContractMultipleColumn() As DataColumn
                Get
                    Return Me.columniContractMultiple
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpotMthDepColumn() As DataColumn
                Get
                    Return Me.columnmnSpotMthDep
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnBackMthDepColumn() As DataColumn
                Get
                    Return Me.columnmnBackMthDep
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpreadDepColumn() As DataColumn
                Get
                    Return Me.columnmnSpreadDep
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnClearingFeeColumn() As DataColumn
                Get
                    Return Me.columnmnClearingFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMaxContractLimitColumn() As DataColumn
                Get
                    Return Me.columniMaxContractLimit
                End Get
            End Property
            
            ''' <summary>
            ''' vaOptType_PutCall and vaOptType_AE are two columns. The underscore is part of each
            ''' name, and filter strings can use it without brackets.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_PutCallColumn() As DataColumn
                Get
                    Return Me.columnvaOptType_PutCall
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_AEColumn() As DataColumn
                Get
                    Return Me.columnvaOptType_AE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fStrikePriceColumn() As DataColumn
                Get
                    Return Me.columnfStrikePrice
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation can use vaLinkedAsset as its child column. GetParentRow then matches
            ''' this cell's value against the parent column, and a row whose value has no match gets
            ''' Nothing back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaLinkedAssetColumn() As DataColumn
                Get
                    Return Me.columnvaLinkedAsset
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fIntRateColumn() As DataColumn
                Get
                    Return Me.columnfIntRate
                End Get
            End Property
            
            ''' <summary>
            ''' If this column stores DateTime, its DateTimeMode controls how WriteXml and ReadXml
            ''' handle time-zone offsets. DateTimeMode can be changed only while the table is empty,
            ''' unless the change is between Unspecified and UnspecifiedLocal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtLCDColumn() As DataColumn
                Get
                    Return Me.columndtLCD
                End Get
            End Property
            
            ''' <summary>
            ''' dtLCD and dtNCD are independent columns. Nothing here orders one before the other,
            ''' so code that needs them in a given order must check both.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtNCDColumn() As DataColumn
                Get
                    Return Me.columndtNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaFloatIndexColumn() As DataColumn
                Get
                    Return Me.columnvaFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' The name is iFrecuency, spelt as shown. Lookups by any other spelling fail to find
            ''' the column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iFrecuencyColumn() As DataColumn
                Get
                    Return Me.columniFrecuency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFloatCurrencyColumn() As DataColumn
                Get
                    Return Me.columnqFloatCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Returning the stored object means callers can read column settings such as DataType,
            ''' AllowDBNull and DefaultValue from it before writing a value through it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iCalcMethodColumn() As DataColumn
                Get
                    Return Me.columniCalcMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            ''' <summary>
            ''' An Expression column elsewhere in the table may name AmortYTM as an operand. Each
            ''' change to a cell here then recomputes that expression for the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortYTMColumn() As DataColumn
                Get
                    Return Me.columnAmortYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestSCColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterestSC
                End Get
            End Property
            
            ''' <summary>
            ''' AccIntFx, DrAccIntFx and CrAccIntFx are three separate columns. Nothing in these
            ''' getters makes one the sum or difference of the others, so code that relies on such a
            ''' link must compute it itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntFxColumn() As DataColumn
                Get
                    Return Me.columnAccIntFx
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAccIntFxColumn() As DataColumn
                Get
                    Return Me.columnDrAccIntFx
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAccIntFxColumn() As DataColumn
                Get
                    Return Me.columnCrAccIntFx
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationSCColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreationSC
                End Get
            End Property
            
            ''' <summary>
            ''' AmortAccreFX, DrAmortAccreFX and CrAmortAccreFX are likewise three independent
            ''' columns. Writing one leaves the other two unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnDrAmortAccreFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnCrAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.ToTable(distinct, "ECLTest") copies only this column into a new table,
            ''' keeping one row per distinct value when distinct is True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECLTestColumn() As DataColumn
                Get
                    Return Me.columnECLTest
                End Get
            End Property
            
            ''' <summary>
            ''' This column is separate from ValMethod1, and the two are read independently.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As DataColumn
                Get
                    ' ValMethod is the unsuffixed name, so Columns("ValMethod") returns this
                    ' object and never ValMethod1.
                    Return Me.columnValMethod
                End Get
            End Property
            
            ''' <summary>
            ''' WTHTax, DrWTHTax and CrWTHTax follow the same pattern as the other three-column
            ''' groups. Each getter returns only its own column and computes nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxColumn() As DataColumn
                Get
                    Return Me.columnWTHTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrWTHTaxColumn() As DataColumn
                Get
                    Return Me.columnDrWTHTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrWTHTaxColumn() As DataColumn
                Get
                    Return Me.columnCrWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' Clone copies this column's definition into a new empty table. Copy also copies the
            ''' data, but in both cases the new table's column objects are distinct from this one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As DataColumn
                Get
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Contains("PreAcqFC") tests for the name without throwing, which is useful
            ''' before name-based access where the schema may differ.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqFCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqFC
                End Get
            End Property
            
            ''' <summary>
            ''' In a ColumnChanged handler, e.Row(GLPrefixColumn) already returns the new value,
            ''' while e.Row(GLPrefixColumn, DataRowVersion.Original) still returns the last accepted
            ''' one, unless the row is Added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLPrefixColumn() As DataColumn
                Get
                    Return Me.columnGLPrefix
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers of the table's RowChanged event see e.Action as Change after an edit
            ''' through this column is committed, and as Add when a new row is first inserted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFLinkColumn() As DataColumn
                Get
                    Return Me.columnqUTFLink
                End Get
            End Property
            
            ''' <summary>
            ''' This column is distinct from ValMethod because column names in a DataTable must be
            ''' unique. Its value does not follow ValMethod.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethod1Column() As DataColumn
                Get
                    ' Count and Item below work on whole rows. They report the same rows whichever
                    ' of these column getters a caller has used.
                    Return Me.columnValMethod1
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property grids, so it does not appear
            ''' as an editable table property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every row in the Rows collection, including rows marked Deleted
                    ' that have not yet been removed by AcceptChanges. Detached rows, created but
                    ' never added, are not counted. An empty table gives 0, so a loop to Count - 1
                    ' runs zero times.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This is the Default property, so table(i) returns the typed row without a cast at
            ''' the call site. The valid index range is 0 to Count - 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
                Get
                    ' Rows(index) throws IndexOutOfRangeException for a negative index or one at
                    ' or past Count. A row in the Deleted state is still returned here, but
                    ' reading its current values throws DeletedRowInaccessibleException, so check
                    ' RowState first when deletions are pending.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                End Get
            End Property
            
            
            
        End Class
        
    End Class
    
End Namespace
