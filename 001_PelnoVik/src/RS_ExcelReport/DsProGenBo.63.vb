Imports System
Imports System.Data

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' Each Column property returns the same DataColumn instance stored in its field on
            ''' every call. Callers can therefore index a row by column object instead of by name
            ''' string, and such lookups keep working if ColumnName is changed. DebuggerNonUserCode
            ''' makes the debugger step over these getters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    ' The getter does no search of Columns by name and no work beyond reading the
                    ' field, so it can be called for every row inside a loop at no extra cost.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInByColumn and Sec_KeyInByColumn read two separate fields, as do KeyInDateColumn
            ''' and Sec_KeyInDateColumn. Picking the wrong one of a pair still compiles and runs,
            ''' but it reads a different cell of the same row instead of failing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    ' Because the property is ReadOnly, no caller can swap in another DataColumn.
                    ' Settings on the returned object, such as Caption or AllowDBNull, can still
                    ' be changed, and every later call sees the change because the same object
                    ' comes back.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' DataRow's indexer throws ArgumentException when handed a column that does not belong
            ''' to the row's table. This column object therefore works only with rows of this same
            ''' table instance, not with rows of a table made from it by Copy or Clone, which have
            ''' their own column objects.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qStockCodeColumn() As System.Data.DataColumn
                Get
                    ' A cell with no value reads back through row(Sec_qStockCodeColumn) as
                    ' DBNull.Value, not Nothing. Test it with row.IsNull(Sec_qStockCodeColumn)
                    ' before converting the result to a string or a number.
                    Return Me.columnSec_qStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' qEqtLinkColumn, qBndLinkColumn, qCshLinkColumn and qDerLinkColumn are four separate
            ''' accessors over four separate fields. Nothing in this class relates their values or
            ''' checks them against one another.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As System.Data.DataColumn
                Get
                    ' In a ColumnChanging or ColumnChanged handler, comparing e.Column with this
                    ' property using Is is a dependable identity test, because each call yields
                    ' the same instance. Comparing ColumnName text instead ties the handler to the
                    ' current name.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As System.Data.DataColumn
                Get
                    ' DataTable.Select, DataView.RowFilter and DataView.Sort take expression text
                    ' rather than column objects. Building that text from
                    ' qBndLinkColumn.ColumnName keeps it in step with the real column name, and a
                    ' name holding spaces or symbols must be wrapped in square brackets.
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As System.Data.DataColumn
                Get
                    ' Ordinal on the returned column is its zero-based place in Columns and also
                    ' its index in a row's ItemArray. Removing an earlier column moves that
                    ' ordinal down by one, while this property still returns the same column.
                    Return Me.columnqCshLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As System.Data.DataColumn
                Get
                    ' Writing row(qDerLinkColumn) = value converts the value to the column's
                    ' DataType. A value that cannot be converted, such as the text "abc" for a
                    ' numeric column, throws ArgumentException.
                    Return Me.columnqDerLink
                End Get
            End Property
            
            ''' <summary>
            ''' When AllowDBNull on the returned column is False, storing DBNull.Value in it throws
            ''' NoNullAllowedException. When ReadOnly is True, changing the cell on a row already in
            ''' the table throws ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' row(qAssetClassColumn, DataRowVersion.Original) returns the value as it stood before
            ''' edits that are not yet accepted. A row that was added and never accepted has no
            ''' original version, so on such a row the call throws VersionNotFoundException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' If MaxLength is set on the returned string column, assigning longer text throws
            ''' ArgumentException. With MaxLength at its default of -1, no limit applies.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' A column whose Expression is set computes its cells from other columns and is
            ''' read-only, so assigning to it throws ReadOnlyException. Check
            ''' DescriptionColumn.Expression before writing code that sets this cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' The accessors whose names begin with Sec_ are Sec_qStockCodeColumn,
            ''' Sec_qProductTypeColumn, Sec_qIntSectorColumn, Sec_KeyInDateColumn and
            ''' Sec_KeyInByColumn. They are spread through the list rather than kept together, so
            ''' search for the prefix to find all of them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qProductTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSec_qProductType
                End Get
            End Property
            
            ''' <summary>
            ''' Sorting a DataView on this column compares values by the column's DataType. If that
            ''' type is String, "10" sorts before "9", while a numeric type puts 9 before 10.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            ''' <summary>
            ''' The getter does not check that the column is still in Columns. After Columns.Remove
            ''' the property still returns the removed object, and handing that object to a row
            ''' indexer throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            ''' <summary>
            ''' Sec_qIntSectorColumn and qKLSESectorColumn return separate fields. A row therefore
            ''' holds both values side by side, each with its own DBNull state and its own
            ''' AllowDBNull setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qIntSectorColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSec_qIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue on the returned column is what a row made by NewRow holds in this cell
            ''' until the cell is set. DefaultValue starts out as DBNull.Value, so an unset cell
            ''' reads as DBNull unless a default was given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' Table on the returned column refers back to the DataTable that holds it, so code
            ''' given only the column can reach its table. Table is Nothing once the column has been
            ''' removed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Caption on the returned column is what bound grids show as a header. It equals
            ''' ColumnName until it is set, so renaming the column changes the header unless Caption
            ''' was set separately.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            ''' <summary>
            ''' CBool(DBNull.Value) throws InvalidCastException, so a value read through
            ''' row(InactiveColumn) must be checked with IsNull first. ListedFlagColumn and
            ''' IslamicFlagColumn need the same check if they hold Boolean values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As System.Data.DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Compute needs its aggregate written as text, for example "Sum([" &amp;
            ''' LowCostMVColumn.ColumnName &amp; "])" with an empty filter. The aggregate skips
            ''' DBNull cells, so a table whose cells in this column are all DBNull gives DBNull
            ''' rather than 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSec_KeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSec_KeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' The accessors whose names begin with DEV_ sit together, from DEV_qDerTypeColumn to
            ''' DEV_DerTypeDescriptionColumn. DEV_qDerTypeColumn and DEV_DerTypeDescriptionColumn
            ''' return different fields, so reading one never yields the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_qDerTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDEV_qDerType
                End Get
            End Property
            
            ''' <summary>
            ''' DEV_CPCodeColumn and CSH_qCPCodeColumn, near the end of the list, are separate
            ''' fields. A row carries the two values independently, and changing one leaves the
            ''' other as it was.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_CPCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDEV_CPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_ExchangeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDEV_Exchange
                End Get
            End Property
            
            ''' <summary>
            ''' DEV_MaturityDateColumn, BND_MaturityDateColumn and BND_MaturityDate4NCDColumn are
            ''' three different columns. Code that reads a maturity value must pick the accessor
            ''' explicitly, since none of them falls back to another when its cell is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_MaturityDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDEV_MaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_DerTypeDescriptionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDEV_DerTypeDescription
                End Get
            End Property
            
            ''' <summary>
            ''' The BND_ accessors form one unbroken run from BND_qRankColumn through
            ''' BND_SecuredFlagColumn. Like the rest, each one just returns its field and sets up no
            ''' relation among the columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_qRankColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_qRank
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SingleIssueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_SingleIssue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_FrequencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_Frequency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_CouponColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_Coupon
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_MaturityDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_MaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' BND_ExcelBasisColumn, BND_HolBasisColumn and, later, CSH_BasisColumn are three
            ''' distinct fields, so updating one of these cells on a row does not update the others.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_ExcelBasisColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_ExcelBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_HolBasisColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_HolBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SpreadColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_Spread
                End Get
            End Property
            
            ''' <summary>
            ''' BND_LCDAdjColumn and BND_LCDColumn are separate columns, as are BND_NCDAdjColumn and
            ''' BND_NCDColumn. Nothing in these getters derives one column of a pair from the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_LCDAdjColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_LCDAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_NCDAdjColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_NCDAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_LCDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_LCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_NCDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_NCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_MaturityDate4NCDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_MaturityDate4NCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_qBondTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_qBondType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SpecialValuationColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_SpecialValuation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_CreditScoreColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_CreditScore
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges copies changed rows into a new table whose columns are new objects, so
            ''' BND_TermColumn from this table cannot index rows of that result. Call the same
            ''' property on the returned table instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_TermColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_Term
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SecuredFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBND_SecuredFlag
                End Get
            End Property
            
            ''' <summary>
            ''' The two EQT_ accessors, EQT_PaidUpCapitalColumn and EQT_UnitTrustColumn, sit between
            ''' the BND_ and CSH_ runs and work like every other accessor here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQT_PaidUpCapitalColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEQT_PaidUpCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQT_UnitTrustColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEQT_UnitTrust
                End Get
            End Property
            
            ''' <summary>
            ''' The CSH_ accessors close the column list, from CSH_qCPCodeColumn to CSH_BasisColumn.
            ''' After them come Count, Item and the row-adding method, which work on Rows rather
            ''' than Columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_qCPCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCSH_qCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_qCshTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCSH_qCshType
                End Get
            End Property
            
            ''' <summary>
            ''' Setting a value through this column on a row made by NewRow but not yet added
            ''' changes only that detached row. Count does not include the row until the add method
            ''' below puts it in Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_ForeignBnkColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCSH_ForeignBnk
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_BasisColumn() As System.Data.DataColumn
                Get
                    ' A cell can be read as Item(i)(CSH_BasisColumn), pairing a position from the
                    ' Item property below with this column object. Both must come from the same
                    ' table instance for the lookup to succeed.
                    Return Me.columnCSH_Basis
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps Count out of designer property grids and data-binding
            ''' property lists, so it does not show up there as a column-like property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count is read live from Rows on each call, so it reflects every add and
                    ' remove with no cached value, and an empty table gives 0. Rows marked Deleted
                    ' stay in Rows until AcceptChanges, so they are still counted. For example, 3
                    ' rows with 1 deleted gives 3 before AcceptChanges and 2 after.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is zero-based over Rows in collection order. With 3 rows the valid indexes
            ''' are 0, 1 and 2. A negative index, or one at or past Count, throws
            ''' IndexOutOfRangeException from the row collection rather than returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
                Get
                    ' CType throws InvalidCastException if the row at this index is not of the
                    ' typed row class. A row marked Deleted is still returned here, and reading
                    ' its current column values throws DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events use the table's own handler type. They are separate from the base
            ''' DataTable events RowChanging, RowChanged, RowDeleting and RowDeleted, so a handler
            ''' attached to one set is not attached to the other.
            ''' </summary>
            ''' <summary>
            ''' Adds a row that was already created for this table. DataRowCollection.Add throws
            ''' ArgumentNullException for Nothing. It throws ArgumentException when the row is
            ''' already in this table or belongs to another one, so the same row cannot be added
            ''' twice or moved across tables this way. Overloads lets this name sit beside other
            ''' overloads of the same method in the class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                ' The row joins Rows here, so Count and Item see it once this call returns. Any
                ' constraint on the table is checked during the add, and if the check fails the
                ' row is not added.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
