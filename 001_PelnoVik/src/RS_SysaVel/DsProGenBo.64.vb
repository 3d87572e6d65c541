Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' Each column property returns the DataColumn object rather than data. Indexing a row with
        ''' this object skips the lookup by column name, and such references keep working if
        ''' ColumnName is changed. The column's data type, nullability and default value are not set
        ''' in these getters. DebuggerNonUserCode makes the debugger step over the getter when only
        ''' user code is being debugged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                ' The getter returns the same field reference on every call, so two reads compared
                ' with Is give True. That reference belongs to this table instance only: a Clone
                ' or Copy of the table or its DataSet holds new DataColumn objects, and this
                ' column does not match them.
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Each column property in this table is ReadOnly and has no setter. Callers can read or
        ''' configure the column through the returned object, but they cannot swap in a different
        ''' DataColumn through the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                ' Passing this column to a row of another table, as in
                ' otherRow(table.KeyInByColumn), throws ArgumentException. The DataRow indexer
                ' checks that the column belongs to the row's own table, so keep each column
                ' reference with rows of the table it came from.
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                ' row.IsNull(table.Sec_qStockCodeColumn) tests for DBNull through the object, just
                ' as the indexer reads through it. A misspelled property name fails at compile
                ' time. A misspelled name string passed to row("...") fails only at run time.
                Return Me.columnSec_qStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
            Get
                ' For a row whose RowState is Modified, row(table.qEqtLinkColumn,
                ' DataRowVersion.Original) returns the value held before the edit. The same call
                ' on an Added row throws VersionNotFoundException, because such a row has no
                ' original version yet.
                Return Me.columnqEqtLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
            Get
                ' qBndLink, qEqtLink, qCshLink and qDerLink are four separate columns, each with
                ' its own property and backing field. A row can hold a value in any of them
                ' independently, and reading one tells nothing about the others.
                Return Me.columnqBndLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
            Get
                ' table.Columns.IndexOf(table.qCshLinkColumn) returns this column's position, or
                ' -1 when the object is not in Columns. It is a quick check before using a
                ' reference that may have come from some other table instance.
                Return Me.columnqCshLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
            Get
                ' Assigning through this reference, as in row(table.qDerLinkColumn) = value,
                ' raises the table's ColumnChanging and ColumnChanged events. Their e.Column is
                ' this same object, so a handler can test e.Column Is table.qDerLinkColumn instead
                ' of comparing names.
                Return Me.columnqDerLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
            Get
                ' ISINCodeColumn.Ordinal gives the zero-based position in Columns and can be
                ' passed to row(ordinal). Unlike the object reference, the ordinal changes when an
                ' earlier column is removed or when SetOrdinal moves a column.
                Return Me.columnISINCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                ' DataTable.Select, Compute and DataView.RowFilter take expression strings, not
                ' DataColumn objects. A filter on this column must therefore name it as text.
                ' Building that text from table.qAssetClassColumn.ColumnName keeps the filter in
                ' step with the column's current name.
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                ' While a row is between BeginEdit and EndEdit, a value written through this
                ' column is held as a proposed version. Validation waits until EndEdit, where a
                ' rule the new value breaks throws. CancelEdit drops the proposed value.
                Return Me.columnStockName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                ' row.SetColumnError(table.DescriptionColumn, text) attaches a message to this
                ' field and makes row.HasErrors True. GetColumnError with the same object reads it
                ' back, and ClearErrors removes it. Bound grids can show such errors next to the
                ' field.
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                ' Sec_qProductType is a column in its own right. The getter returns it without any
                ' check against other columns, so a caller that needs it to agree with another
                ' field must do that comparison itself.
                Return Me.columnSec_qProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
            Get
                ' A value written through this column is converted to IssuedSizeColumn.DataType. A
                ' value that cannot be converted, such as text that is not a number for a numeric
                ' type, makes the assignment throw ArgumentException and leaves the stored value
                ' unchanged.
                Return Me.columnIssuedSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
            Get
                ' A grid bound to this table shows qIssuerCodeColumn.Caption as its header.
                ' Caption equals ColumnName unless it is set, so changing the caption alters only
                ' what is displayed, never the name used in expressions.
                Return Me.columnqIssuerCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
            Get
                ' qKLSESector and Sec_qIntSector are read and written through two separate
                ' DataColumn objects. Passing one where the other is expected compiles without
                ' error and quietly reads the wrong field, so match the property name exactly.
                Return Me.columnqKLSESector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_qIntSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                ' The value read through row(table.qAssetAccTypeColumn) comes back typed As
                ' Object. With Option Strict Off, assigning it to a typed variable converts
                ' implicitly at run time. If the field holds DBNull, that conversion throws
                ' InvalidCastException unless IsNull is checked first.
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                ' For a string column, MaxLength of -1 means no limit. When MaxLength is set,
                ' assigning a longer string through StockCurrencyColumn throws ArgumentException.
                ' For example, a five-character value in a column with MaxLength 3 is rejected.
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                ' When InactiveColumn.AllowDBNull is False, writing DBNull.Value through this
                ' column into a row already in the table throws NoNullAllowedException at the
                ' moment of assignment. A row still detached from the table is checked only when
                ' it is added.
                Return Me.columnInactive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
            Get
                ' StockCycleColumn.DefaultValue is copied into each row created by the table's
                ' NewRow. If no default is set, the new row's field starts as DBNull and stays so
                ' until a value is written.
                Return Me.columnStockCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
            Get
                ' When LowCostMVColumn.ReadOnly is True, writing to it on a row already in the
                ' table throws ReadOnlyException. A column with an Expression is computed from
                ' other columns and is read-only in the same way, so check both before assigning.
                Return Me.columnLowCostMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
            Get
                ' ListedFlag and IslamicFlag are separate columns read the same way. Each one's
                ' stored type follows its own DataType, so code comparing them should not assume
                ' both hold the same kind of value.
                Return Me.columnListedFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslamicFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                ' Sec_KeyInDate is a different DataColumn from KeyInDateColumn, returned by the
                ' first property above. Reading one gives no information about the other, and an
                ' update that should change both must write each one.
                Return Me.columnSec_KeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec_KeyInByColumn() As Global.System.Data.DataColumn
            Get
                ' Sec_KeyInBy is likewise separate from KeyInByColumn. Any code that fills the
                ' unprefixed pair has to fill this pair as well if the two are expected to stay
                ' equal; nothing in these getters links them.
                Return Me.columnSec_KeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEV_qDerTypeColumn() As Global.System.Data.DataColumn
            Get
                ' The DEV_ columns follow the same getter pattern as the rest. Their prefix groups
                ' them by name only: the table applies no rule that ties their values to one
                ' another or to the other prefixed groups.
                Return Me.columnDEV_qDerType
            End Get
        End Property
        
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
                ' DEV_MaturityDate and BND_MaturityDate are two distinct columns, and
                ' BND_MaturityDate4NCD is a third. A sort or filter on one maturity column leaves
                ' the others untouched.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_qRankColumn() As Global.System.Data.DataColumn
            Get
                ' BND_qRank is read and written through its own DataColumn object. Sorting a
                ' DataView by it takes the name string in DataView.Sort, for example
                ' table.BND_qRankColumn.ColumnName & " DESC".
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
                ' BND_Coupon, BND_Spread and BND_Frequency each convert assigned values to their
                ' own DataType. When code derives one from another, it must read each field
                ' separately and check each one for DBNull before doing any arithmetic.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_SpreadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBND_Spread
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_LCDAdjColumn() As Global.System.Data.DataColumn
            Get
                ' BND_LCDAdj is separate from BND_LCD, and BND_NCDAdj is separate from BND_NCD.
                ' Each pair is four independent fields, so changing one never recomputes the other
                ' unless that column carries an Expression.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_MaturityDate4NCDColumn() As Global.System.Data.DataColumn
            Get
                ' BND_MaturityDate4NCD has its own getter and object. Code that reads maturity
                ' dates must choose between it and BND_MaturityDate by property name, since the
                ' two are not merged anywhere in this class.
                Return Me.columnBND_MaturityDate4NCD
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BND_CreditScoreColumn() As Global.System.Data.DataColumn
            Get
                ' After row.AcceptChanges, the value written through BND_CreditScoreColumn becomes
                ' the Original version as well. A later RejectChanges then restores that value
                ' rather than the one held before the earlier edit.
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
                ' The EQT_ columns are exposed like every other column. A row may hold values in
                ' EQT_, BND_, CSH_ and DEV_ fields at the same time, because the table does not
                ' require a row to fill only one group.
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
                ' CSH_qCPCode and DEV_CPCode are two separate columns with similar names. Filters,
                ' sorts and reads must use the matching property, because the two share no
                ' storage.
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
                ' CSH_Basis is exposed as the final column property of this table, followed by
                ' Count, Item and the row-adding method. Like every getter above, it returns the
                ' field as it stands, and the result is Nothing if the field was never assigned.
                Return Me.columnCSH_Basis
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) only hides Count from designer property grids and data-binding lists;
        ''' it has no effect on the value at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count still includes rows whose RowState is Deleted until AcceptChanges or
                ' RejectChanges runs, so this is not the number of live rows. For example, with 10
                ' unchanged rows of which 3 are then deleted, Count stays 10, not 7, until the
                ' changes are accepted. A row that is added and then deleted before any accept
                ' leaves the collection at once and is not counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) in Visual Basic returns the typed row without naming Item.
        ''' The explicit conversion means callers get the typed row members without casting DataRow
        ''' themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
            Get
                ' Position is zero-based and follows the current order of Rows, which shifts when
                ' rows are added or removed. An index is only good until the next change to the
                ' table. An index below 0, or equal to or above Count, makes the Rows indexer
                ' throw IndexOutOfRangeException before the cast runs. A row marked Deleted is
                ' still returned here, and reading its fields then throws
                ' DeletedRowInaccessibleException, so check RowState when deletions may be
                ' pending.
                Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Takes a row object that already exists; this overload builds nothing from column values.
        ''' The caller fills the row's fields before or after the call. Values set after the call
        ''' are recorded as changes to a row already in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            ' Rows.Add applies the table's own rules. Nothing throws ArgumentNullException. A row
            ' that already sits in this table, or that was created by a different table, throws
            ' ArgumentException, so the row must come from this same table. While constraints are
            ' enforced, a row that breaks a unique or not-null rule throws ConstraintException or
            ' NoNullAllowedException and is not added. On success the row's state becomes Added,
            ' and the table's row-changing and row-changed notifications fire with
            ' DataRowAction.Add.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
