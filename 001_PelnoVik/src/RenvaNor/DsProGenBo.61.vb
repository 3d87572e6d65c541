Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' Indexing a row by its DataColumn, as in row(table.KeyInDateColumn), skips the lookup
            ''' by name. It also keeps working if the column's ColumnName changes, which a string
            ''' index would not. With Just My Code on, DebuggerNonUserCode makes the debugger step
            ''' over these accessors.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property

            ''' <summary>
            ''' Select, DataView.RowFilter and DataView.Sort take strings, so build those strings
            ''' from KeyInByColumn.ColumnName instead of a typed-in name. The expression then names
            ''' whatever the column is called at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' The column belongs to this table instance only. Indexing a row of a
                    ' different table with it throws ArgumentException, even when that table is
                    ' another instance of this same class.
                    Return Me.columnKeyInBy
                End Get
            End Property

            ''' <summary>
            ''' Sec_qStockCode and the four link columns that follow are read like any other column.
            ''' Nothing in this table ties their values to one another, so consistency between them
            ''' depends on the rows loaded.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qStockCodeColumn() As DataColumn
                Get
                    ' Reading row(table.Sec_qStockCodeColumn) returns Object. A null cell comes
                    ' back as DBNull.Value, not Nothing, so check row.IsNull with this column
                    ' before converting the value.
                    Return Me.columnSec_qStockCode
                End Get
            End Property

            ''' <summary>
            ''' Because Option Strict is Off, assigning row(table.qEqtLinkColumn) to a typed
            ''' variable converts at run time. A cell holding DBNull.Value then throws
            ''' InvalidCastException when the line runs, not when it compiles.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    Return Me.columnqEqtLink
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    ' In ColumnChanging and ColumnChanged handlers, the test e.Column Is
                    ' table.qCshLinkColumn picks out edits to this column. During ColumnChanging,
                    ' e.ProposedValue holds the incoming value before it is stored.
                    Return Me.columnqBndLink
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    ' row(table.qDerLinkColumn, DataRowVersion.Original) reads the value as it
                    ' stood at the last AcceptChanges. A row still in the Added state has no
                    ' Original version, so that read throws VersionNotFoundException.
                    Return Me.columnqDerLink
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' Writing row(table.ISINCodeColumn) = value converts the value to the column's
                    ' DataType. A value that cannot be converted throws ArgumentException at the
                    ' assignment.
                    Return Me.columnISINCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    ' If this column holds strings and has MaxLength set, writing a longer value
                    ' throws ArgumentException. A MaxLength of -1 means there is no limit.
                    Return Me.columnqAssetClass
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    ' When StockName holds strings, DataView.Sort and Select comparisons on it
                    ' follow the table's CaseSensitive setting, so the same filter can match
                    ' different rows if that setting changes.
                    Return Me.columnStockName
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    ' After Columns.Remove takes a column out of the table, it no longer belongs
                    ' there. Indexing a row with that DataColumn object then throws
                    ' ArgumentException.
                    Return Me.columnDescription
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qProductTypeColumn() As DataColumn
                Get
                    ' Columns.IndexOf(table.Sec_qProductTypeColumn) and the column's Ordinal give
                    ' its position, and row.ItemArray follows that same order. The position moves
                    ' when a column ahead of it is removed.
                    Return Me.columnSec_qProductType
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    ' A column's DataType cannot be changed once the table holds data. Setting it
                    ' at that point throws ArgumentException, so type changes must happen before
                    ' rows are loaded.
                    Return Me.columnIssuedSize
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    ' Compute expressions and column Expression strings refer to qIssuerCode by
                    ' ColumnName. They resolve when they are evaluated, not when they are written.
                    Return Me.columnqIssuerCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qIntSectorColumn() As DataColumn
                Get
                    ' Sec_qIntSector and qKLSESector are read from separate fields. A row can hold
                    ' a value in one and DBNull.Value in the other, and reading either one never
                    ' falls back to the other.
                    Return Me.columnSec_qIntSector
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    ' A DataView filtered on StockCurrencyColumn.ColumnName checks rows again as
                    ' they change. A row whose value is edited joins or leaves the view without
                    ' the view being rebuilt.
                    Return Me.columnStockCurrency
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    ' row.IsNull(table.qCountryIDColumn) and IsDBNull(row(table.qCountryIDColumn))
                    ' both detect a null cell in this column.
                    Return Me.columnqCountryID
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    ' No accessor here filters rows on Inactive. Item returns, and Count counts,
                    ' every row whatever this column holds, so leave rows out through Select or a
                    ' DataView.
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
                    ' If LowCostMV holds numbers, table.Compute("Sum(" &
                    ' LowCostMVColumn.ColumnName & ")", "") skips null cells. On an empty table,
                    ' or one whose cells are all null, it returns DBNull.Value.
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

            ''' <summary>
            ''' ListedFlag and IslamicFlag come from two separate fields, so each flag is its own
            ''' cell on a row and is read and written on its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_KeyInDateColumn() As DataColumn
                Get
                    ' Sec_KeyInDateColumn returns a different field from KeyInDateColumn, and
                    ' Sec_KeyInByColumn a different one from KeyInByColumn. Each pair is two cells
                    ' that can hold different values on the same row.
                    Return Me.columnSec_KeyInDate
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_KeyInByColumn() As DataColumn
                Get
                    Return Me.columnSec_KeyInBy
                End Get
            End Property

            ''' <summary>
            ''' The DEV_ accessors, like all the others, never return a copy. Changing a property on
            ''' the returned column changes it for this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_qDerTypeColumn() As DataColumn
                Get
                    ' Every row in the table has a cell for each DEV_ column, so a loop over Rows
                    ' can index any row with these columns. The cell may still hold DBNull.Value.
                    Return Me.columnDEV_qDerType
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_CPCodeColumn() As DataColumn
                Get
                    ' DEV_CPCode and CSH_qCPCode are separate fields. Reading one never returns
                    ' the value stored in the other.
                    Return Me.columnDEV_CPCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_ExchangeColumn() As DataColumn
                Get
                    Return Me.columnDEV_Exchange
                End Get
            End Property

            ''' <summary>
            ''' When a RowFilter compares this column against a date literal, the literal goes
            ''' between # signs after the column name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_MaturityDateColumn() As DataColumn
                Get
                    ' DEV_MaturityDate, BND_MaturityDate and BND_MaturityDate4NCD are three
                    ' separate fields. Code that wants whichever date is filled must test each one
                    ' with IsNull itself.
                    Return Me.columnDEV_MaturityDate
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_DerTypeDescriptionColumn() As DataColumn
                Get
                    Return Me.columnDEV_DerTypeDescription
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_qRankColumn() As DataColumn
                Get
                    ' A DataView sorted on BND_qRankColumn.ColumnName orders by the column's
                    ' DataType. If the column holds strings, "10" sorts before "9".
                    Return Me.columnBND_qRank
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SingleIssueColumn() As DataColumn
                Get
                    Return Me.columnBND_SingleIssue
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_FrequencyColumn() As DataColumn
                Get
                    ' The column is returned whether or not any row holds a value in it. An empty
                    ' table still has the column, and Count is then 0.
                    Return Me.columnBND_Frequency
                End Get
            End Property

            ''' <summary>
            ''' BND_Coupon and the other BND_ columns may be null on rows that have no such detail.
            ''' Test with the row's IsNull check before reading one through a typed property, or the
            ''' read can throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_CouponColumn() As DataColumn
                Get
                    ' Reading row(table.BND_CouponColumn) on a row marked Deleted throws
                    ' DeletedRowInaccessibleException. Pass DataRowVersion.Original to read a
                    ' deleted row's last accepted value.
                    Return Me.columnBND_Coupon
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnBND_MaturityDate
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_ExcelBasisColumn() As DataColumn
                Get
                    Return Me.columnBND_ExcelBasis
                End Get
            End Property

            ''' <summary>
            ''' BND_ExcelBasis and BND_HolBasis are independent columns. Writing a cell in one
            ''' raises ColumnChanging and ColumnChanged only for that column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_HolBasisColumn() As DataColumn
                Get
                    Return Me.columnBND_HolBasis
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SpreadColumn() As DataColumn
                Get
                    ' Writing a value equal to the current one still raises the column events and
                    ' moves an Unchanged row to Modified, so GetChanges will include that row.
                    Return Me.columnBND_Spread
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_LCDAdjColumn() As DataColumn
                Get
                    Return Me.columnBND_LCDAdj
                End Get
            End Property

            ''' <summary>
            ''' BND_LCDAdj and BND_LCD, like BND_NCDAdj and BND_NCD, come from separate fields. No
            ''' accessor here derives one of a pair from the other, so each is written on its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_NCDAdjColumn() As DataColumn
                Get
                    Return Me.columnBND_NCDAdj
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_LCDColumn() As DataColumn
                Get
                    Return Me.columnBND_LCD
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_NCDColumn() As DataColumn
                Get
                    Return Me.columnBND_NCD
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_MaturityDate4NCDColumn() As DataColumn
                Get
                    Return Me.columnBND_MaturityDate4NCD
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_qBondTypeColumn() As DataColumn
                Get
                    ' If a UniqueConstraint or DataRelation key uses this column, a duplicate
                    ' write to an attached row throws ConstraintException when the cell is set.
                    Return Me.columnBND_qBondType
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SpecialValuationColumn() As DataColumn
                Get
                    Return Me.columnBND_SpecialValuation
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_CreditScoreColumn() As DataColumn
                Get
                    ' table.Select with a filter on BND_CreditScoreColumn.ColumnName returns a new
                    ' array. Later edits to the table do not add rows to that array or remove rows
                    ' from it.
                    Return Me.columnBND_CreditScore
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_TermColumn() As DataColumn
                Get
                    Return Me.columnBND_Term
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SecuredFlagColumn() As DataColumn
                Get
                    ' Between BeginEdit and EndEdit, a read of this column returns the proposed
                    ' value, and row.HasVersion(DataRowVersion.Proposed) is True. CancelEdit drops
                    ' the proposed value.
                    Return Me.columnBND_SecuredFlag
                End Get
            End Property

            ''' <summary>
            ''' EQT_PaidUpCapital and EQT_UnitTrust are plain columns. Their types and null rules
            ''' are set on the DataColumn, not in this accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQT_PaidUpCapitalColumn() As DataColumn
                Get
                    ' GetChanges copies the rows that are not Unchanged into a new table. This
                    ' column comes along on each of those rows, whether or not it was edited.
                    Return Me.columnEQT_PaidUpCapital
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQT_UnitTrustColumn() As DataColumn
                Get
                    Return Me.columnEQT_UnitTrust
                End Get
            End Property

            ''' <summary>
            ''' The CSH_ accessors return the column only. Whether a value exists for a given row
            ''' depends on what the row was loaded with.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_qCPCodeColumn() As DataColumn
                Get
                    ' RejectChanges on a row puts this column back to its last accepted value,
                    ' along with every other column of that row. A row in the Added state is
                    ' removed instead.
                    Return Me.columnCSH_qCPCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_qCshTypeColumn() As DataColumn
                Get
                    Return Me.columnCSH_qCshType
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_ForeignBnkColumn() As DataColumn
                Get
                    ' AcceptChanges makes the current value the Original one. After that,
                    ' RejectChanges can no longer bring back the earlier value.
                    Return Me.columnCSH_ForeignBnk
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_BasisColumn() As DataColumn
                Get
                    ' Setting a column's DefaultValue fills that column in rows created by NewRow
                    ' from then on. Rows that already exist keep the values they hold.
                    Return Me.columnCSH_Basis
                End Get
            End Property

            ''' <summary>
            ''' Browsable(false) keeps Count out of property grids, where it would only repeat
            ''' Rows.Count. Code can still call it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count still counts rows marked Deleted until AcceptChanges runs. With
                    ' five loaded rows and one Delete() call the count stays 5, then drops to 4
                    ' after AcceptChanges. A row still in the Added state is removed at once by
                    ' Delete(), so the count drops right away for it. An empty table returns 0.
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Default property, so table(i) returns the typed row without naming Item and without
            ''' a cast at the call site.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
                Get
                    ' Valid indexes run from 0 to Count - 1. With Count = 3, Item(3) throws
                    ' IndexOutOfRangeException. The index follows the order of the Rows
                    ' collection, not any sort applied through a DataView. Positions shift when a
                    ' row is removed, so an index should not be kept across edits. The CType cast
                    ' throws InvalidCastException if Rows ever holds a row of another type.
                    Return CType(Me.Rows(index), pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                End Get
            End Property





            ''' <summary>
            ''' Constraints are checked while Rows.Add runs, so fill every column before calling
            ''' this. Setting a key column after the add checks it again at that point, and any
            ''' exception is raised there instead of here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                ' The row must have come from this table's NewRow and must not be in any table
                ' yet. A null row throws ArgumentNullException. A row that already belongs to this
                ' or another table throws ArgumentException. A duplicate key or unique value
                ' throws ConstraintException. A null in a column that disallows nulls throws
                ' NoNullAllowedException. On success the row is in the Added state until
                ' AcceptChanges.
                Me.Rows.Add(row)
            End Sub

        End Class

    End Class

End Namespace
