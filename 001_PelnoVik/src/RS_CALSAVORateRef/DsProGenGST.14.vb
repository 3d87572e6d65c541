Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class sp_GenerateEInvoiceDataTable
            Inherits TypedTableBase(Of sp_GenerateEInvoiceRow)
            
            ''' <summary>
            ''' DebuggerNonUserCode tells the debugger, when Just My Code is on, to step over this
            ''' getter and the other members carrying it rather than into them. It has no effect on
            ''' what the code does at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TotalExcludeTaxColumn() As DataColumn
                Get
                    ' Every call returns the same DataColumn instance. Callers can index a row
                    ' with it, as row(TotalExcludeTaxColumn), instead of a name string, and that
                    ' lookup keeps working if the column is renamed. A change made to the returned
                    ' object, such as its Caption, DefaultValue or AllowDBNull, applies to the
                    ' table itself and so to every other caller. The same holds for each ...Column
                    ' property below.
                    Return Me.columnTotalExcludeTax
                End Get
            End Property
            
            ''' <summary>
            ''' TotalIncludeTaxColumn and TotalExcludeTaxColumn return two separate fields. A caller
            ''' that uses one in place of the other reads a different cell, and no error is raised.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TotalIncludeTaxColumn() As DataColumn
                Get
                    ' The getter reads a field and does no search of the Columns collection,
                    ' unlike a lookup by a name string, so calling it inside a loop over many rows
                    ' adds almost no cost.
                    Return Me.columnTotalIncludeTax
                End Get
            End Property
            
            ''' <summary>
            ''' The property has no setter, so no caller can make it return another column. Only an
            ''' assignment to columnTotalNetAmt inside this class changes what comes back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TotalNetAmtColumn() As DataColumn
                Get
                    ' To test a row for a missing value in this column, pass the column to
                    ' row.IsNull. An empty cell holds DBNull.Value, which is not Nothing, so
                    ' checking the value with Is Nothing does not find it.
                    Return Me.columnTotalNetAmt
                End Get
            End Property
            
            ''' <summary>
            ''' row(TotalPayableAmtColumn, DataRowVersion.Original) gives the value as of the last
            ''' AcceptChanges, and the one-argument form gives the current value. Comparing the two
            ''' shows whether an edit changed this cell. A row added since then has no Original
            ''' version, so that read throws VersionNotFoundException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TotalPayableAmtColumn() As DataColumn
                Get
                    ' The part of the property name before "Column" matches the column's name only
                    ' by convention. What comes back is whatever columnTotalPayableAmt holds, so
                    ' ColumnName on the result is the name to use in filter or sort text.
                    Return Me.columnTotalPayableAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Sort and filter strings take names, not column objects, so build them from
            ''' ColumnName. For example, New DataView(table, "", RoundingAmtColumn.ColumnName &amp;
            ''' " DESC", DataViewRowState.CurrentRows) lists the current rows in descending order of
            ''' this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RoundingAmtColumn() As DataColumn
                Get
                    ' With Option Strict Off, a line such as Dim d As Decimal =
                    ' row(RoundingAmtColumn) converts at run time. It throws InvalidCastException
                    ' when the cell holds DBNull.Value, so test IsNull first.
                    Return Me.columnRoundingAmt
                End Get
            End Property
            
            ''' <summary>
            ''' The type of value this column accepts is its DataType. A value of another type
            ''' assigned through the row indexer is converted when possible; one that cannot be
            ''' converted throws ArgumentException, and the old value stays in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TotalTaxAmtPerTaxTypeColumn() As DataColumn
                Get
                    Return Me.columnTotalTaxAmtPerTaxType
                End Get
            End Property
            
            ''' <summary>
            ''' table.Compute("Sum(" &amp; QuantityColumn.ColumnName &amp; ")", "") totals this
            ''' column over the table's rows. The aggregate skips cells holding DBNull.Value, and
            ''' the call throws when the column's DataType cannot be summed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property QuantityColumn() As DataColumn
                Get
                    Return Me.columnQuantity
                End Get
            End Property
            
            ''' <summary>
            ''' When this column's MaxLength is set, storing a longer string in it throws
            ''' ArgumentException. A MaxLength of -1, the DataColumn default, means no limit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property MeasurementColumn() As DataColumn
                Get
                    Return Me.columnMeasurement
                End Get
            End Property
            
            ''' <summary>
            ''' DiscountRateColumn and DiscountAmountColumn return separate fields. Nothing in these
            ''' getters derives one cell from the other, so each is set on its own unless a column
            ''' Expression computes it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DiscountRateColumn() As DataColumn
                Get
                    Return Me.columnDiscountRate
                End Get
            End Property
            
            ''' <summary>
            ''' If this column has an Expression, its cells are computed from other columns of the
            ''' same row, the column is read-only, and an assignment to it throws. With an empty
            ''' Expression, the column stores whatever is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DiscountAmountColumn() As DataColumn
                Get
                    Return Me.columnDiscountAmount
                End Get
            End Property
            
            ''' <summary>
            ''' row.SetColumnError(FeeChargeRateColumn, text) marks just this cell as bad.
            ''' row.HasErrors and the table's HasErrors then report true until ClearErrors runs or
            ''' an empty error text is set for the cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FeeChargeRateColumn() As DataColumn
                Get
                    Return Me.columnFeeChargeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FeeChargeAmtColumn() As DataColumn
                Get
                    ' RejectChanges on a row puts every cell, this one included, back to its
                    ' Original value. A row added since the last AcceptChanges is removed instead.
                    Return Me.columnFeeChargeAmt
                End Get
            End Property
            
            ''' <summary>
            ''' In a Select or RowFilter string, a text value must be quoted, as in
            ''' PaymentModeColumn.ColumnName &amp; " = 'X'". A single quote inside the value must be
            ''' doubled, or the expression fails to parse.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PaymentModeColumn() As DataColumn
                Get
                    Return Me.columnPaymentMode
                End Get
            End Property
            
            ''' <summary>
            ''' SupplierBankAccountNoColumn and SupplierBankAccountNo2Column, further down, return
            ''' different fields. Each therefore names its own cell in the row, and writing one
            ''' leaves the other unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SupplierBankAccountNoColumn() As DataColumn
                Get
                    Return Me.columnSupplierBankAccountNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BuyerBankAccountNoColumn() As DataColumn
                Get
                    Return Me.columnBuyerBankAccountNo
                End Get
            End Property
            
            ''' <summary>
            ''' When this column's ReadOnly flag is true, changing its value on an existing row
            ''' throws ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PaymentTermsColumn() As DataColumn
                Get
                    Return Me.columnPaymentTerms
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PaymentAmountColumn() As DataColumn
                Get
                    Return Me.columnPaymentAmount
                End Get
            End Property
            
            ''' <summary>
            ''' TradeDateColumn and PaymentDateColumn return separate fields. Nothing in these
            ''' getters relates the two cells to each other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    ' Clone and Copy of the table build new column objects, so this column object
                    ' does not index rows of the copy.
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PaymentDateColumn() As DataColumn
                Get
                    Return Me.columnPaymentDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PaymentReferenceNoColumn() As DataColumn
                Get
                    ' Passing this column to a row of a different table throws ArgumentException,
                    ' even when that table has a column of the same name. The row checks that the
                    ' column object belongs to its own table, not that the names match.
                    Return Me.columnPaymentReferenceNo
                End Get
            End Property
            
            ''' <summary>
            ''' If this column's Unique flag is set, adding or editing a row so that two rows share
            ''' a value here throws ConstraintException. Turning Unique on while the table already
            ''' holds duplicates fails as well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BillReferenceNumberColumn() As DataColumn
                Get
                    Return Me.columnBillReferenceNumber
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property MYRAmountColumn() As DataColumn
                Get
                    Return Me.columnMYRAmount
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping on the returned column decides how WriteXml writes this cell. It is a
            ''' child element by default, and can be set to an attribute, simple content or Hidden,
            ''' which leaves the cell out.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qCompanyIDColumn() As DataColumn
                Get
                    Return Me.columnqCompanyID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ClassCodeColumn() As DataColumn
                Get
                    Return Me.columnClassCode
                End Get
            End Property
            
            ''' <summary>
            ''' DataColumn objects compare by reference, so GLCodeColumn Is table.Columns(i) is true
            ''' only for the very object this field holds. Two columns with the same name in
            ''' different tables never compare equal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' BillingStartColumn and BillingEndColumn hand back two separate fields. Nothing in
            ''' these getters compares their cells, so any rule between the two values has to be
            ''' kept by the code that fills the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BillingStartColumn() As DataColumn
                Get
                    Return Me.columnBillingStart
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BillingEndColumn() As DataColumn
                Get
                    Return Me.columnBillingEnd
                End Get
            End Property
            
            ''' <summary>
            ''' row.RowState, not this column, tells whether a row is Added, Modified, Deleted or
            ''' Unchanged. A value stored in StatusColumn has no effect on that state or on what
            ''' AcceptChanges does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' A cell error set with SetColumnError is held apart from any text stored in
            ''' ReturnMsgColumn. Setting or reading one does not touch the other, and row.HasErrors
            ''' ignores this column's value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ReturnMsgColumn() As DataColumn
                Get
                    Return Me.columnReturnMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ErrorNoColumn() As DataColumn
                Get
                    Return Me.columnErrorNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SourceSystemColumn() As DataColumn
                Get
                    Return Me.columnSourceSystem
                End Get
            End Property
            
            ''' <summary>
            ''' A RowFilter can join conditions on several columns with AND, as in
            ''' EntityCodeColumn.ColumnName &amp; " = 'A' AND " &amp; BranchCodeColumn.ColumnName
            ''' &amp; " = 'B'". Assigning a new RowFilter re-evaluates the view at once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property EntityCodeColumn() As DataColumn
                Get
                    Return Me.columnEntityCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BranchCodeColumn() As DataColumn
                Get
                    Return Me.columnBranchCode
                End Get
            End Property
            
            ''' <summary>
            ''' Under Option Strict Off, a Boolean reading of this cell converts at run time. CBool
            ''' on text that is neither a Boolean word nor a number throws InvalidCastException, and
            ''' so does CBool on DBNull.Value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property EInvoiceFlagColumn() As DataColumn
                Get
                    Return Me.columnEInvoiceFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Caption returns ColumnName until it is set. Changing it leaves ColumnName, and every
            ''' filter or sort string built from ColumnName, unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ProductCodeColumn() As DataColumn
                Get
                    Return Me.columnProductCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TrnCodeColumn() As DataColumn
                Get
                    Return Me.columnTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property UserIDColumn() As DataColumn
                Get
                    Return Me.columnUserID
                End Get
            End Property
            
            ''' <summary>
            ''' Despite the name, this column has no tie to DataColumn.DefaultValue. The value a new
            ''' row gets in this cell is that column's DefaultValue, which is DBNull.Value unless
            ''' set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultNoColumn() As DataColumn
                Get
                    Return Me.columnDefaultNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultDtColumn() As DataColumn
                Get
                    Return Me.columnDefaultDt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultAmtColumn() As DataColumn
                Get
                    Return Me.columnDefaultAmt
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultNo2Column sits here ahead of DefaultNo1Column, but the order of these
            ''' properties in source does not set column positions. Ordinal on the returned column
            ''' gives the index that row(i) uses.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultNo2Column() As DataColumn
                Get
                    Return Me.columnDefaultNo2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultDt2Column() As DataColumn
                Get
                    Return Me.columnDefaultDt2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultAmt2Column() As DataColumn
                Get
                    Return Me.columnDefaultAmt2
                End Get
            End Property
            
            ''' <summary>
            ''' Nothing in the KeyInBy or KeyInDate getters fills a value. Their cells hold whatever
            ''' the code that builds the row assigns, or the column's DefaultValue for a row from
            ''' NewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultNo1 through DefaultNo6 come from separate fields, and DefaultNo, with no
            ''' digit, is one more column, returned by DefaultNoColumn. A wrong suffix reads a
            ''' different cell without any error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultNo1Column() As DataColumn
                Get
                    Return Me.columnDefaultNo1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultNo3Column() As DataColumn
                Get
                    Return Me.columnDefaultNo3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultNo4Column() As DataColumn
                Get
                    Return Me.columnDefaultNo4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultNo5Column() As DataColumn
                Get
                    Return Me.columnDefaultNo5
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultNo6Column() As DataColumn
                Get
                    Return Me.columnDefaultNo6
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property EInvoiceType2Column() As DataColumn
                Get
                    Return Me.columnEInvoiceType2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BuyerBankAccountNo2Column() As DataColumn
                Get
                    Return Me.columnBuyerBankAccountNo2
                End Get
            End Property
            
            ''' <summary>
            ''' BuyerBankAccountNo2Column returns columnBuyerBankAccountNo2, not the field behind
            ''' BuyerBankAccountNoColumn above. The two accessors reach different cells of the same
            ''' row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SupplierBankAccountNo2Column() As DataColumn
                Get
                    Return Me.columnSupplierBankAccountNo2
                End Get
            End Property
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit, row(EInvoiceCode2Column) reads the proposed value,
            ''' and HasVersion(DataRowVersion.Proposed) is true. CancelEdit drops that proposed
            ''' value and keeps the earlier one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property EInvoiceCode2Column() As DataColumn
                Get
                    Return Me.columnEInvoiceCode2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property OriEInvoiceRefNo2Column() As DataColumn
                Get
                    Return Me.columnOriEInvoiceRefNo2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BuyerCity2Column() As DataColumn
                Get
                    Return Me.columnBuyerCity2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BuyerState2Column() As DataColumn
                Get
                    Return Me.columnBuyerState2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BuyerCountry2Column() As DataColumn
                Get
                    ' Removing this column from the table's Columns does not clear
                    ' columnBuyerCountry2. The property then keeps returning a column whose Table
                    ' is Nothing, and indexing a row with it throws ArgumentException.
                    Return Me.columnBuyerCountry2
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of property grids and designer lists. It has no
            ''' effect on code that reads the property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             System.ComponentModel.Browsable(false)> _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted that have
                    ' not yet been accepted. After deleting one of five rows, Count stays 5 until
                    ' AcceptChanges removes the deleted row, and only then drops to 4. An empty
                    ' table gives 0, so a loop from 0 to Count - 1 runs no times.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so callers can write table(i) instead of table.Item(i). The index
            ''' is a position in Rows, not a key. When an earlier row is removed, directly or by
            ''' AcceptChanges after a delete, later rows shift down by one, so a stored index can
            ''' point at a different row. A row whose RowState is Deleted is still returned here;
            ''' reading its current values throws DeletedRowInaccessibleException until the deletion
            ''' is accepted or rejected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenerateEInvoiceRow
                Get
                    ' The cast succeeds only when the row stored at that position is an
                    ' sp_GenerateEInvoiceRow; any other DataRow there makes CType throw
                    ' InvalidCastException. An index below zero, or at or above Count, makes
                    ' Rows(index) throw IndexOutOfRangeException before the cast runs. With three
                    ' rows only 0, 1 and 2 are valid, and Item(3) throws.
                    Return CType(Me.Rows(index),sp_GenerateEInvoiceRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Takes a row that exists but is not yet in any table, which means one created by this
            ''' table's NewRow and filled in beforehand. Constraint and null checks run at this
            ''' call, not when the row was created, so a half-filled row can be built freely and
            ''' only fails here. The DataTable raises its RowChanging and RowChanged events with the
            ''' Add action as part of this call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub Addsp_GenerateEInvoiceRow(ByVal row As sp_GenerateEInvoiceRow)
                ' Rows.Add throws ArgumentNullException for Nothing. It throws ArgumentException
                ' when the row already belongs to this table or to another one, and a detached row
                ' made by another table's NewRow counts as another table's row. It throws
                ' ConstraintException when the row breaks a unique or foreign-key constraint, and
                ' NoNullAllowedException when a column that disallows DBNull holds a null. When
                ' any of these is thrown the row is not in the table afterwards.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
