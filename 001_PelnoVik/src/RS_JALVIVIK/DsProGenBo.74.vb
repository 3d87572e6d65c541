Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' The GeneratedCode attribute names the typed DataSet generator. This file is
            ''' rewritten when the web reference is updated, so custom members belong in a separate
            ''' Partial declaration of this class. With Just My Code on, DebuggerNonUserCode makes
            ''' the debugger step over these accessors.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' Returns the stored DataColumn object instead of looking the column up by
                    ' name. Passing it to the DataRow indexer, as in row(table.KeyInDateColumn),
                    ' skips the string search through Columns and keeps working if the column's
                    ' caption changes.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Like KeyInDateColumn, this returns the stored column object for the key-in-by field.
            ''' The same object comes back on each call while the field is unchanged, so a
            ''' ColumnChanging handler can test e.Column Is table.KeyInByColumn by reference instead
            ''' of comparing names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Reading row(table.Sec_qStockCodeColumn) on a null field returns DBNull.Value, not
            ''' Nothing. Test row.IsNull(table.Sec_qStockCodeColumn) before converting the value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnSec_qStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Filter strings for Select and DataView.RowFilter take the column's ColumnName, not
            ''' this object. Build them from table.qEqtLinkColumn.ColumnName so they stay in step
            ''' with the column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.IndexOf(table.qBndLinkColumn) gives the ordinal, which is this field's
            ''' position in a row's ItemArray. A result of -1 means the column is not in this
            ''' table's Columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            ''' <summary>
            ''' row(table.qCshLinkColumn, DataRowVersion.Original) reads the value as last accepted,
            ''' which differs from the current value after an unaccepted edit. An Added row has no
            ''' Original version, so that read throws VersionNotFoundException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit, row(table.qDerLinkColumn, DataRowVersion.Proposed)
            ''' shows the pending value. Use row.HasVersion(DataRowVersion.Proposed) to check that
            ''' an edit is open before reading it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property
            
            ''' <summary>
            ''' row.SetColumnError(table.ISINCodeColumn, text) marks just this field and makes
            ''' row.HasErrors True. Passing an empty string or calling ClearErrors removes the mark.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' The column's DataType decides what can be stored here. Assigning a value that cannot
            ''' be converted to it throws ArgumentException, and the old value stays in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' When MaxLength is set on a string column, assigning a longer string throws
            ''' ArgumentException. Check table.StockNameColumn.MaxLength before writing free text;
            ''' -1 means no limit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Sort, like RowFilter, takes the column name, so build the sort text from
            ''' table.DescriptionColumn.ColumnName followed by ASC or DESC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' row.GetColumnError(table.Sec_qProductTypeColumn) reads back any error set on this
            ''' field. It returns an empty string when none is set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnSec_qProductType
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is numeric, Compute("Sum(" &amp; name &amp; ")", filter) adds only
            ''' non-null fields. For example, values 100, null and 50 give 150.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.ToTable(True, table.qIssuerCodeColumn.ColumnName) builds a new table
            ''' holding one row for each distinct value of this field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            ''' <summary>
            ''' After table.qKLSESectorColumn.ReadOnly is set to True, assigning this field on rows
            ''' already in the table throws ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            ''' <summary>
            ''' The column's DefaultValue is copied into each row that NewRow creates. Changing it
            ''' later leaves the values in existing rows as they are.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnSec_qIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' AllowDBNull on this column decides whether a row may hold DBNull here. When it is
            ''' False and constraints are enforced, adding such a row throws NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' String comparisons on this column in Select and RowFilter follow the table's
            ''' CaseSensitive property, so whether 'x' matches 'X' depends on that setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' A UniqueConstraint built on this column object makes a duplicate value throw
            ''' ConstraintException on add or change while EnforceConstraints is True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView whose RowFilter tests this column's name re-evaluates a row when the
            ''' field is edited. A row that stops matching leaves the view straight away.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            ''' <summary>
            ''' The ColumnChanged event fires after a value is stored. e.Column Is
            ''' table.StockCycleColumn picks out edits to this field, and e.ProposedValue holds the
            ''' new value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            ''' <summary>
            ''' Values in this field are kept per row version. RejectChanges on the row restores the
            ''' last accepted value here, and AcceptChanges makes the current one the new Original.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            ''' <summary>
            ''' DirectCast on the boxed value from row(table.ListedFlagColumn) needs the exact
            ''' stored type, while CType converts. Match the cast to the column's DataType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Setting this column's ColumnMapping to Attribute, Element or Hidden changes how
            ''' WriteXml writes it; Hidden leaves the field out.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            ''' <summary>
            ''' This is held in its own field, apart from columnKeyInDate. Test against this
            ''' property, not KeyInDateColumn, when handling edits to this field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnSec_KeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' A DataColumn belongs to one table only, and adding this object to another table's
            ''' Columns throws ArgumentException. Make a new column with the same name and type
            ''' instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_KeyInByColumn() As DataColumn
                Get
                    Return Me.columnSec_KeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation built on this column needs a column of matching DataType in the other
            ''' table; otherwise the relation's constructor throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_qDerTypeColumn() As DataColumn
                Get
                    Return Me.columnDEV_qDerType
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.PrimaryKey takes an array of DataColumn objects, and each one must belong
            ''' to this table. A column from another table throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_CPCodeColumn() As DataColumn
                Get
                    Return Me.columnDEV_CPCode
                End Get
            End Property
            
            ''' <summary>
            ''' On a DataView sorted by this column's name, FindRows returns the rows matching a key
            ''' by using the view's index instead of scanning every row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_ExchangeColumn() As DataColumn
                Get
                    Return Me.columnDEV_Exchange
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds DateTime values, its DateTimeMode decides whether they are
            ''' treated as local, UTC or unspecified when stored and serialized.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnDEV_MaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' If Expression is set on this column, the field is computed from other fields, and
            ''' assigning it throws ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_DerTypeDescriptionColumn() As DataColumn
                Get
                    Return Me.columnDEV_DerTypeDescription
                End Get
            End Property
            
            ''' <summary>
            ''' The second argument of Select is a sort string built from the column name. For
            ''' example, name &amp; " DESC" returns the matching rows ordered by this field, largest
            ''' first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_qRankColumn() As DataColumn
                Get
                    Return Me.columnBND_qRank
                End Get
            End Property
            
            ''' <summary>
            ''' If AutoIncrement is set on this column, each added row gets the next value from
            ''' AutoIncrementSeed and AutoIncrementStep. For example, seed 1 and step 1 give 1, 2
            ''' and 3.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SingleIssueColumn() As DataColumn
                Get
                    Return Me.columnBND_SingleIssue
                End Get
            End Property
            
            ''' <summary>
            ''' To find rows whose field here is DBNull, use name &amp; " IS NULL" in a Select or
            ''' RowFilter expression.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_FrequencyColumn() As DataColumn
                Get
                    Return Me.columnBND_Frequency
                End Get
            End Property
            
            ''' <summary>
            ''' Numeric literals in filter strings use a period as the decimal point whatever the
            ''' current culture. For example, name &amp; " &gt; 2.5" compares against two and a
            ''' half.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_CouponColumn() As DataColumn
                Get
                    Return Me.columnBND_Coupon
                End Get
            End Property
            
            ''' <summary>
            ''' Date literals in filter strings go between # signs in month/day/year order whatever
            ''' the current culture.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnBND_MaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Wrap the column name in square brackets in filter and expression strings if it
            ''' contains spaces or special characters. The brackets do no harm when it has none.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_ExcelBasisColumn() As DataColumn
                Get
                    Return Me.columnBND_ExcelBasis
                End Get
            End Property
            
            ''' <summary>
            ''' Convert.ToInt32(DBNull.Value) and the other Convert calls throw
            ''' InvalidCastException, so check IsNull on this column before converting what
            ''' row(column) returns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_HolBasisColumn() As DataColumn
                Get
                    Return Me.columnBND_HolBasis
                End Get
            End Property
            
            ''' <summary>
            ''' Comparing the Original and Current versions of this column on a Modified row tells
            ''' whether this field changed, not just some field of the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SpreadColumn() As DataColumn
                Get
                    Return Me.columnBND_Spread
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.CanRemove(table.BND_LCDAdjColumn) returns False while a constraint, relation
            ''' or expression still refers to this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_LCDAdjColumn() As DataColumn
                Get
                    Return Me.columnBND_LCDAdj
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal gives this column's position, and SetOrdinal moves it. Moving it shifts
            ''' ItemArray positions and grid order but leaves the stored values as they are.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_NCDAdjColumn() As DataColumn
                Get
                    Return Me.columnBND_NCDAdj
                End Get
            End Property
            
            ''' <summary>
            ''' ExtendedProperties on this column can carry custom metadata, and WriteXmlSchema
            ''' writes them into the schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_LCDColumn() As DataColumn
                Get
                    Return Me.columnBND_LCD
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique = True on this column adds a UniqueConstraint. The setter throws if
            ''' existing rows already hold duplicate values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_NCDColumn() As DataColumn
                Get
                    Return Me.columnBND_NCD
                End Get
            End Property
            
            ''' <summary>
            ''' Merge matches columns between tables by ColumnName, not by this object. A source
            ''' column with a different name does not fill this field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_MaturityDate4NCDColumn() As DataColumn
                Get
                    Return Me.columnBND_MaturityDate4NCD
                End Get
            End Property
            
            ''' <summary>
            ''' Caption defaults to ColumnName until it is set. Setting it changes display text
            ''' without changing the name used in filters and expressions.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_qBondTypeColumn() As DataColumn
                Get
                    Return Me.columnBND_qBondType
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView over this table sees edits to this field at once, and its ListChanged
            ''' event reports ItemChanged for the edited row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SpecialValuationColumn() As DataColumn
                Get
                    Return Me.columnBND_SpecialValuation
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is numeric, Compute("Max(" &amp; name &amp; ")", filter) applies the
            ''' filter first and skips null fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_CreditScoreColumn() As DataColumn
                Get
                    Return Me.columnBND_CreditScore
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is numeric, Compute("Avg(" &amp; name &amp; ")", "") ignores DBNull
            ''' fields. So values 2, 4 and a null average to 3, not 2.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_TermColumn() As DataColumn
                Get
                    Return Me.columnBND_Term
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is Boolean, write true or false in filter strings, as in name &amp; "
            ''' = true".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SecuredFlagColumn() As DataColumn
                Get
                    Return Me.columnBND_SecuredFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Compute on this column returns DBNull.Value for Sum when no row matches the filter.
            ''' Check the result before converting it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQT_PaidUpCapitalColumn() As DataColumn
                Get
                    Return Me.columnEQT_PaidUpCapital
                End Get
            End Property
            
            ''' <summary>
            ''' ImportRow copies a row into this table along with its RowState, matching columns by
            ''' name, so this field keeps its value if the source has a column of the same name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQT_UnitTrustColumn() As DataColumn
                Get
                    Return Me.columnEQT_UnitTrust
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Copy makes new DataColumn objects. Take column objects for the copy from
            ''' the copy itself, not from this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnCSH_qCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' row(table.CSH_qCshTypeColumn).ToString() on DBNull gives an empty string without
            ''' throwing, so use IsNull where null and empty must be told apart.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_qCshTypeColumn() As DataColumn
                Get
                    Return Me.columnCSH_qCshType
                End Get
            End Property
            
            ''' <summary>
            ''' Clear removes every row but leaves the columns in place, so this column object stays
            ''' valid afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_ForeignBnkColumn() As DataColumn
                Get
                    Return Me.columnCSH_ForeignBnk
                End Get
            End Property
            
            ''' <summary>
            ''' LoadDataRow fills fields by position, and this column's Ordinal is the index of its
            ''' value in the array passed in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_BasisColumn() As DataColumn
                Get
                    Return Me.columnCSH_Basis
                End Get
            End Property
            
            ''' <summary>
            ''' The count reads Rows live, so it changes at once with Add, Remove and Clear on this
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted that have not yet
                    ' been accepted. A row made with NewRow but never added is not counted. On an
                    ' empty table this is 0 and Item has no valid index. Browsable(False) hides
                    ' the property from designer property grids and data-binding pickers.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default makes table(i) the same call as table.Item(i). When removing rows inside an
            ''' index loop, go from Count - 1 down to 0, because each removal shifts later rows down
            ''' by one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
                Get
                    ' Zero-based, so the valid range is 0 to Count - 1; anything else throws
                    ' IndexOutOfRangeException from the Rows collection rather than returning
                    ' Nothing. The CType throws InvalidCastException if the stored row is not the
                    ' typed row class. Rows marked Deleted are still returned here, but reading
                    ' their current values throws DeletedRowInaccessibleException; read them with
                    ' DataRowVersion.Original or skip them by RowState.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Add raises RowChanging and RowChanged with action Add, so this table's handlers
            ''' run during this call. An exception from a RowChanging handler stops the add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                ' Adds a row that was built elsewhere, usually from NewRow on this table.
                ' DataRowCollection.Add throws ArgumentNullException for Nothing and
                ' ArgumentException if the row already belongs to this table or to another one; to
                ' copy a row from another table, use ImportRow or copy its ItemArray into a fresh
                ' row. When constraints are enforced, a duplicate key or a Nothing in a non-null
                ' column throws here and the row is not added. A successful add leaves the row in
                ' the Added state until AcceptChanges, so it still counts as a change for anything
                ' that reads GetChanges.
                Me.Rows.Add(row)
            End Sub
        End Class
        
    End Class
    
End Namespace
