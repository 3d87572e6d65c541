Option Strict Off
Option Explicit On

Imports System
Imports System.Data
#Region "Service Reference Partials"
Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors while Just My Code is
        ''' on, and breakpoints inside them are not hit until that option is turned off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the object held in the field, not a copy, so a change made through the
                ' result reaches every holder of the same reference. If the field has not been
                ' assigned, the result is Nothing.
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Passing the column this property yields to a row's indexer, as row(table.KeyInByColumn),
        ''' reads the same cell as indexing by the column's ColumnName string. It skips the lookup
        ''' by name and still works after the column is renamed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                ' With no setter, callers cannot swap which column this property names. Through
                ' the result they can only adjust the column object's own settings, such as
                ' Caption or DefaultValue.
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Before reading a cell of this column into a typed variable, row.IsNull(column) tells
        ''' whether the cell holds DBNull.Value. A CType of DBNull.Value to a value type such as
        ''' Integer throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_qStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Select and DataView.RowFilter expressions refer to the column's ColumnName,
        ''' not to this property's name. After a rename, a filter string written with the old name
        ''' throws EvaluateException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEqtLink
            End Get
        End Property
        
        ''' <summary>
        ''' row(column, DataRowVersion.Original) reads this cell as it stood before the current
        ''' edits. A newly added row has no Original version, so that read throws
        ''' VersionNotFoundException until AcceptChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBndLink
            End Get
        End Property
        
        ''' <summary>
        ''' Setting ReadOnly to True on the returned column makes later assignments to this cell on
        ''' rows already in the table throw ReadOnlyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCshLink
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal gives this column's position in Columns, so row(column.Ordinal) reaches the same
        ''' cell. The position shifts when an earlier column is removed or SetOrdinal reorders the
        ''' columns, so keeping the column object is steadier than keeping the number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDerLink
            End Get
        End Property
        
        ''' <summary>
        ''' Setting AllowDBNull to False on this column throws DataException if any row already
        ''' holds DBNull in it. After that, a row that leaves this cell empty throws
        ''' NoNullAllowedException when it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
            Get
                ' The result is the column itself, not a value; reading a value needs a row as
                ' well, as row(table.ISINCodeColumn).
                Return Me.columnISINCode
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Unique to True adds a UniqueConstraint over this column to the table's
        ''' Constraints. The assignment throws if two rows already share a value, and a later
        ''' duplicate throws ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        ''' <summary>
        ''' MaxLength limits the text a string column accepts, and a longer value assigned to this
        ''' cell then throws ArgumentException. The limit is ignored for columns of other types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        ''' <summary>
        ''' Caption is the display text that bound grids show for this column. It equals ColumnName
        ''' until it is set, and changing it leaves filter and sort strings untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.Sort takes ColumnName text, for example view.Sort =
        ''' table.Sec_qProductTypeColumn.ColumnName &amp; " ASC". Building the string from this
        ''' property keeps the sort in step with the column's current name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_qProductType
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Compute evaluates an aggregate such as Sum over this column, written with its
        ''' ColumnName inside the expression. The second argument is a filter that limits which rows
        ''' take part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuedSize
            End Get
        End Property
        
        ''' <summary>
        ''' When DefaultValue is set on this column, each row made afterward by NewRow starts with
        ''' that value in this cell instead of DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIssuerCode
            End Get
        End Property
        
        ''' <summary>
        ''' Changing DataType on this column throws ArgumentException once the column holds data, so
        ''' a type change has to happen before any rows are loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property
        
        ''' <summary>
        ''' Giving this column an Expression makes its cells computed from other columns. The column
        ''' then becomes read-only, so assigning a cell directly throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_qIntSector
            End Get
        End Property
        
        ''' <summary>
        ''' In ColumnChanging and ColumnChanged handlers, e.Column Is table.Sec_qIntSectorColumn
        ''' tells whether the change touched this column, since both refer to the same DataColumn
        ''' object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        ''' <summary>
        ''' row.SetColumnError(column, text) attaches a message to this cell. row.HasErrors then
        ''' turns True and GetColumnsInError lists the column until ClearErrors runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                ' The same column object can be passed to row.GetColumnError to read back the
                ' message set for this cell.
                Return Me.columnStockCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' When this column is used as parent or child in a DataRelation or ForeignKeyConstraint,
        ''' its DataType must match the column on the other side, or creating the relation throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        ''' <summary>
        ''' Columns.Remove fails for this column while a constraint, a relation or another column's
        ''' Expression still refers to it. Columns.CanRemove reports this in advance, so those links
        ''' must be dropped first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        ''' <summary>
        ''' ColumnMapping sets how WriteXml writes this column: MappingType.Element writes a child
        ''' element and MappingType.Attribute writes an XML attribute on the row element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Find searches only the table's PrimaryKey and throws MissingPrimaryKeyException
        ''' when no key is set. A value from this column finds a row only if the column is part of
        ''' that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowCostMV
            End Get
        End Property
        
        ''' <summary>
        ''' row(column, DataRowVersion.Proposed) exists only between BeginEdit and EndEdit. It shows
        ''' the pending value of this cell, while the Current version still holds the old one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListedFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Calling row.HasVersion(DataRowVersion.Original) before reading an older value of this
        ''' cell avoids the exception thrown for rows that have no such version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslamicFlag
            End Get
        End Property
        
        ''' <summary>
        ''' If this column's DataType is DateTime, its DateTimeMode decides whether values are
        ''' treated as local, UTC or unspecified time when the data is written or read as XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_KeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' ExtendedProperties on the returned column is a PropertyCollection for custom key-value
        ''' data. Its entries are written with the column into the DataSet's XML schema output.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_KeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' The Table property of the returned column gives back this table while the column stays
        ''' in Columns. It becomes Nothing after the column is removed, which callers can test
        ''' before using it further.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_qDerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_qDerType
            End Get
        End Property
        
        ''' <summary>
        ''' Each call yields the same DataColumn object, so two reads compare equal with Is. A
        ''' column of the same name from another table is a different object, and indexing this
        ''' table's rows with it throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_CPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_CPCode
            End Get
        End Property
        
        ''' <summary>
        ''' AllowDBNull is True unless it is changed, so rows may leave this cell empty and readers
        ''' need the IsNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_ExchangeColumn() As Global.System.Data.DataColumn
            Get
                ' The same reference suits DataRow.IsNull, SetColumnError and the row indexer
                ' alike, so one read of this property can serve several calls.
                Return Me.columnDEV_Exchange
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Select with a sort argument, such as this column's ColumnName followed by "
        ''' DESC", returns rows ordered by the column without changing the order of Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_MaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' Namespace and Prefix on the returned column set the XML namespace its element or
        ''' attribute uses in WriteXml output; the namespace follows the table's until it is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_DerTypeDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_DerTypeDescription
            End Get
        End Property
        
        ''' <summary>
        ''' AutoIncrement fills each new row's cell in this column from AutoIncrementSeed, stepping
        ''' by AutoIncrementStep. For example, seed 1 and step 1 give 1, 2 and 3 to three rows added
        ''' in turn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_qRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_qRank
            End Get
        End Property
        
        ''' <summary>
        ''' GetChanges returns a new table holding only rows with pending changes. That table has
        ''' its own column objects, so this property cannot index its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SingleIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_SingleIssue
            End Get
        End Property
        
        ''' <summary>
        ''' Copy and Clone also build new DataColumn objects. A column taken from this property
        ''' before the copy matches only rows of the original table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_Frequency
            End Get
        End Property
        
        ''' <summary>
        ''' Columns.IndexOf with this column object returns its position, and -1 once the column has
        ''' been removed from the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_CouponColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_Coupon
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Merge lines this column up with the other table's column by ColumnName, not by
        ''' object or position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_MaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' Changing a cell of this column on an Unchanged row moves its RowState to Modified.
        ''' RejectChanges then restores the value from before that edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_ExcelBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_ExcelBasis
            End Get
        End Property
        
        ''' <summary>
        ''' BeginLoadData turns off constraint checks, such as AllowDBNull and Unique on this
        ''' column, until EndLoadData. EndLoadData then checks the rows and throws
        ''' ConstraintException if one fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_HolBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_HolBasis
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.Find and FindRows search by the view's Sort key, so a lookup by this column
        ''' needs Sort set to its ColumnName first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SpreadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_Spread
            End Get
        End Property
        
        ''' <summary>
        ''' Putting this column in the table's PrimaryKey sets its AllowDBNull to False, so every
        ''' row must give it a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_LCDAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_LCDAdj
            End Get
        End Property
        
        ''' <summary>
        ''' In a Select or RowFilter expression, IsNull(name, replacement) with this column's
        ''' ColumnName puts the replacement in place of DBNull cells before the comparison is made.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_NCDAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_NCDAdj
            End Get
        End Property
        
        ''' <summary>
        ''' AcceptChanges makes the current value of this cell the Original one, so an edit made
        ''' before it can no longer be undone with RejectChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_LCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_LCD
            End Get
        End Property
        
        ''' <summary>
        ''' A value assigned to this cell is converted to the column's DataType. For example, text
        ''' that cannot become that type throws ArgumentException naming the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_NCD
            End Get
        End Property
        
        ''' <summary>
        ''' Columns(name) matches a ColumnName regardless of case unless two columns differ only by
        ''' case, so a lookup by name can reach this column even with different casing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_MaturityDate4NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_MaturityDate4NCD
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.ToTable(True, name) with this column's ColumnName gives a new table holding
        ''' each distinct value of the column once.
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
        ''' DataRow.ItemArray lists all cells in column order, so the value for this column sits at
        ''' index column.Ordinal of that array.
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
        ''' LoadDataRow(values, True) fills cells by array position, with this column taking the
        ''' value at index Ordinal. When the primary key matches an existing row, it updates that
        ''' row instead of adding one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SecuredFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_SecuredFlag
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Clear empties Rows but keeps this column object, so references taken before
        ''' the call stay valid for rows added afterward.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EQT_PaidUpCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQT_PaidUpCapital
            End Get
        End Property
        
        ''' <summary>
        ''' ImportRow copies a row from another table, matching cells by column name, so this column
        ''' receives the source row's value under the same name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EQT_UnitTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQT_UnitTrust
            End Get
        End Property
        
        ''' <summary>
        ''' A sort over several columns joins ColumnNames with commas. Putting this column's name
        ''' first orders by it before the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                ' The column object carries no row data itself; its values live in the rows, so
                ' holding the column keeps no row alive.
                Return Me.columnCSH_qCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' String comparisons in filters on this column follow the table's CaseSensitive setting;
        ''' with it False, values differing only by case match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_qCshTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSH_qCshType
            End Get
        End Property
        
        ''' <summary>
        ''' The table's Locale governs how text in this column compares and sorts in Select,
        ''' RowFilter and DataView.Sort.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_ForeignBnkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSH_ForeignBnk
            End Get
        End Property
        
        ''' <summary>
        ''' Columns added to the table's Columns at run time have no property like this one and must
        ''' be reached through Columns by name or position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSH_BasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSH_Basis
            End Get
        End Property
        
        ''' <summary>
        ''' As an instance property, Count takes precedence over the Enumerable.Count extension on
        ''' this table, so it reads the collection size without enumerating rows. Browsable(false)
        ''' keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count still includes rows marked Deleted until AcceptChanges removes them,
                ' so it can exceed the number of rows a caller can read. Detached rows are not
                ' included.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default lets callers write table(i) in place of table.Item(i).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
            Get
                ' The valid index range is 0 to Count - 1; for example, with Count = 3 only 0, 1
                ' and 2 work and 3 throws IndexOutOfRangeException. The CType throws
                ' InvalidCastException if the stored row is not a
                ' pLorvoVexPositionMstHstSelectMstNProdDetailRow. A row returned here may be marked
                ' Deleted, and reading its current values then throws
                ' DeletedRowInaccessibleException.
                Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must have been created for this table and not yet added. Adding it puts it in
        ''' Rows, where Count and Item can reach it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            ' Rows.Add throws ArgumentNullException for Nothing and ArgumentException when the row
            ' already belongs to this or another table, so the same row object cannot be added
            ' twice. Column constraints are checked here too, so a value that breaks one raises an
            ' exception and the row is not added.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
#End Region
