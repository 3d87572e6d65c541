Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
        
        ''' <summary>
        ''' Both attributes sit on every column getter below. DebuggerNonUserCode makes the debugger
        ''' treat these getters as non-user code, so under Just My Code it steps over them.
        ''' GeneratedCode lets code-analysis tools tell them apart from hand-written members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSPriceColumn() As DataColumn
            Get
                ' The getter returns the field as it is stored, with no null check and no lookup
                ' in Columns. A reference field that has never been assigned reads as Nothing.
                Return Me.columnWSPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, row(WSYTMColumn) can be assigned straight to a Double or
        ''' Decimal variable without CDbl or CDec. The conversion then happens at run time, so a
        ''' DBNull field throws InvalidCastException at that line instead of failing to compile.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSYTMColumn() As DataColumn
            Get
                ' DataColumn is a reference type, so the caller gets this same column object.
                ' Changing its Caption, DefaultValue, Expression or AllowDBNull through this
                ' reference changes the table's column, not a private copy.
                Return Me.columnWSYTM
            End Get
        End Property
        
        ''' <summary>
        ''' If the column is removed with Columns.Remove, a reference stored earlier still points at
        ''' the same DataColumn object, but its Table property is then Nothing. Rows of this table
        ''' can no longer be indexed by it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSProfitColumn() As DataColumn
            Get
                ' Indexing a row by this DataColumn goes straight to the column. Indexing by a
                ' name string first has to find the column by name.
                Return Me.columnWSProfit
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Compute takes its aggregate as text, for example "Sum(" &amp;
        ''' WSSettledValueColumn.ColumnName &amp; ")". Building the text from ColumnName keeps the
        ''' expression pointing at this column even if its name is changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSSettledValueColumn() As DataColumn
            Get
                ' A row indexed by this column returns whatever the field holds. A null field
                ' comes back as DBNull.Value, not Nothing, so check for it before converting to a
                ' number.
                Return Me.columnWSSettledValue
            End Get
        End Property
        
        ''' <summary>
        ''' row.IsNull(SettCurrencyColumn) returns True for a DBNull field, and it is the check to
        ''' make before reading the value as a string. An empty string is a stored value, not a
        ''' null, so IsNull returns False for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                ' Passing a DataColumn from one table to a row of another DataTable throws an
                ' ArgumentException. The columns returned here only fit rows of this table.
                Return Me.columnSettCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' The property name and the column's ColumnName are independent. Setting ColumnName at run
        ''' time changes lookups by text and the element name WriteXml uses, but this getter keeps
        ''' its name and still returns the same column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As DataColumn
            Get
                ' The name is used exactly as it stands. Rename the getter and every caller that
                ' binds to it by name breaks too, because the member name is its public contract.
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        ''' <summary>
        ''' row(PaymentEntityColumn, DataRowVersion.Original) reads the field as it stood at the
        ''' last AcceptChanges. A row added since then has no Original version, and asking for one
        ''' throws VersionNotFoundException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentEntityColumn() As DataColumn
            Get
                ' The getter has no side effects. Two calls in a row give the same reference, so
                ' comparing the results with Is returns True, and caching the column in a local
                ' behaves the same.
                Return Me.columnPaymentEntity
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.RowFilter and Sort take column names as text. Passing
        ''' qStockCodeColumn.ColumnName into them, instead of a typed literal, keeps the filter
        ''' working if the column's name differs from this property's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                ' A DataView Sort on this column orders values by the column's DataType. If it is
                ' a text column, digits sort as text: "10" comes before "9", because "1" is less
                ' than "9".
                Return Me.columnqStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Select with a filter on this column returns a new DataRow array on each call.
        ''' The rows inside are the table's own rows, so edits made through them show up in the
        ''' table, and each element has to be cast to the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContractNoteColumn() As DataColumn
            Get
                Return Me.columnContractNote
            End Get
        End Property
        
        ''' <summary>
        ''' If this column holds Decimal and a caller assigns the field to an Integer under Option
        ''' Strict Off, VB rounds to even. 1.5 becomes 2 and 2.5 also becomes 2, and the fraction is
        ''' dropped without an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        ''' <summary>
        ''' DataRow.Field(Of T?)(TranYTMColumn), with T matching the column's DataType, returns
        ''' Nothing for a DBNull field. Field(Of T) with a plain value type throws
        ''' InvalidCastException on the same field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranYTMColumn() As DataColumn
            Get
                Return Me.columnTranYTM
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning to row(SellYTMColumn) raises the table's ColumnChanging and ColumnChanged
        ''' events. A handler can tell which field moved by testing e.Column Is SellYTMColumn
        ''' against the event arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SellYTMColumn() As DataColumn
            Get
                Return Me.columnSellYTM
            End Get
        End Property
        
        ''' <summary>
        ''' When AllowDBNull is False on this column, storing DBNull.Value in the field of a row
        ''' that is in the table throws NoNullAllowedException. When it is True, DBNull is stored
        ''' and read back as DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortYTMColumn() As DataColumn
            Get
                Return Me.columnAmortYTM
            End Get
        End Property
        
        ''' <summary>
        ''' NewRow fills this field with the column's DefaultValue. With no DefaultValue set and no
        ''' AutoIncrement, a new row's field starts as DBNull.Value until code assigns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' Returning the column does nothing to its values. Any value that depends on other rows
        ''' has to be computed and written by whatever code fills or edits the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummFVColumn() As DataColumn
            Get
                Return Me.columnCummFV
            End Get
        End Property
        
        ''' <summary>
        ''' If this column has an Expression, its value is computed from other fields of the same
        ''' row, and writing to it throws. Reading it gives the computed result at the time of the
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseMasterUnitsColumn() As DataColumn
            Get
                Return Me.columnBaseMasterUnits
            End Get
        End Property
        
        ''' <summary>
        ''' When ReadOnly is True on this column, setting the field of a row already added to the
        ''' table throws ReadOnlyException. A row from NewRow that has not yet been added can still
        ''' be filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' CostSCColumn and CostFCColumn are separate columns backed by separate fields. Nothing in
        ''' this table ties one value to the other, so code that updates one has to update the other
        ''' itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        ''' <summary>
        ''' Compute("Sum(" &amp; CummCostColumn.ColumnName &amp; ")", filter) returns DBNull.Value,
        ''' not zero, when no rows match. Check for DBNull before converting the result to a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummCostColumn() As DataColumn
            Get
                Return Me.columnCummCost
            End Get
        End Property
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit, row(SCGrossProceedColumn) reads the proposed value.
        ''' row(SCGrossProceedColumn, DataRowVersion.Original) still gives the value from before the
        ''' edit, and HasVersion(Proposed) is True only during that span.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCGrossProceedColumn() As DataColumn
            Get
                Return Me.columnSCGrossProceed
            End Get
        End Property
        
        ''' <summary>
        ''' EndEdit applies the proposed values and checks constraints. CancelEdit drops them
        ''' instead, so a failed update made after BeginEdit can be rolled back for this field and
        ''' the row's other fields together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranSCControlColumn() As DataColumn
            Get
                Return Me.columnTranSCControl
            End Get
        End Property
        
        ''' <summary>
        ''' RejectChanges on a Modified row restores this field's Original value. On a row added
        ''' since the last AcceptChanges, RejectChanges removes the row from the table instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccSCControlColumn() As DataColumn
            Get
                Return Me.columnAccSCControl
            End Get
        End Property
        
        ''' <summary>
        ''' GetChanges returns a new table holding copies of the changed rows, with new DataColumn
        ''' objects. Index those copies with the copy's own columns or with ColumnName, not with
        ''' this getter's result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCNetProceedColumn() As DataColumn
            Get
                Return Me.columnSCNetProceed
            End Get
        End Property
        
        ''' <summary>
        ''' DataSet.Merge matches columns by ColumnName, not by these properties. Incoming data
        ''' lands in this column only when its source column carries the same name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccSCNetProceedColumn() As DataColumn
            Get
                Return Me.columnAccSCNetProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Columns.IndexOf(TranProceedColumn) gives the column's zero-based Ordinal. row.ItemArray
        ''' lists fields in the same order, so ItemArray(ordinal) is this field's value. With
        ''' TranProceed at ordinal 26, for example, that is the 27th element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranProceedColumn() As DataColumn
            Get
                Return Me.columnTranProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Setting row.ItemArray assigns fields by position. An array built by hand has to put this
        ''' column's value at its Ordinal, or the value lands in a different column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccProceedColumn() As DataColumn
            Get
                Return Me.columnAccProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranBuyCapitalColumn() As DataColumn
            Get
                Return Me.columnTranBuyCapital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccCapitalColumn() As DataColumn
            Get
                Return Me.columnAccCapital
            End Get
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, row(TranIncomeColumn) + 1 is late bound. If the field holds the
        ''' text "5", VB converts it and the result is 6. If it holds "5a", the addition throws
        ''' InvalidCastException at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranIncomeColumn() As DataColumn
            Get
                Return Me.columnTranIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccTIColumn() As DataColumn
            Get
                Return Me.columnAccTI
            End Get
        End Property
        
        ''' <summary>
        ''' A DataColumn belongs to one table at a time. Adding this same object to another table's
        ''' Columns throws ArgumentException, so copying the schema needs new columns or the table's
        ''' Clone method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranGainsColumn() As DataColumn
            Get
                Return Me.columnTranGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccGainColumn() As DataColumn
            Get
                Return Me.columnAccGain
            End Get
        End Property
        
        ''' <summary>
        ''' row.SetColumnError(TranAmortAccreColumn, text) marks this one field as wrong. HasErrors
        ''' on the row and on the table then reads True until ClearErrors runs, and bound grids can
        ''' show the text beside the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranAmortAccreColumn() As DataColumn
            Get
                Return Me.columnTranAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' row.GetColumnError(AccAmortAccreColumn) returns an empty string when no error has been
        ''' set for this field. Test it with String.IsNullOrEmpty rather than against Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccAmortAccreColumn() As DataColumn
            Get
                Return Me.columnAccAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Unique to True on this column adds a UniqueConstraint. After that, adding or
        ''' editing a row so that its value repeats another row's value in this field throws
        ''' ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPreAcqColumn() As DataColumn
            Get
                Return Me.columnTranPreAcq
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.PrimaryKey takes an array of DataColumn, and these getters are how a caller
        ''' supplies that array. Rows.Find then expects key values in the same order as the array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccPreAcqColumn() As DataColumn
            Get
                Return Me.columnAccPreAcq
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Find throws MissingPrimaryKeyException when the table has no PrimaryKey set,
        ''' whichever columns the caller means to search on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranExpensesColumn() As DataColumn
            Get
                Return Me.columnTranExpenses
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccExpensesColumn() As DataColumn
            Get
                Return Me.columnAccExpenses
            End Get
        End Property
        
        ''' <summary>
        ''' A column's DataType can be changed only while it holds no data. Setting it after rows
        ''' have stored values in this column throws an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranFXGnLColumn() As DataColumn
            Get
                Return Me.columnTranFXGnL
            End Get
        End Property
        
        ''' <summary>
        ''' A sort string of ColumnName &amp; " DESC" orders rows by this column, descending.
        ''' Leaving out ASC or DESC sorts ascending, in both DataTable.Select(filter, sort) and
        ''' DataView.Sort.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccFXGnLColumn() As DataColumn
            Get
                Return Me.columnAccFXGnL
            End Get
        End Property
        
        ''' <summary>
        ''' Flag values compared in VB code use Option Compare Binary unless the file sets
        ''' otherwise, so "Y" = "y" is False. A RowFilter on the same column matches both when the
        ''' table's CaseSensitive is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarriedDealColumn() As DataColumn
            Get
                Return Me.columnMarriedDeal
            End Get
        End Property
        
        ''' <summary>
        ''' Converting a DBNull field with CDec throws InvalidCastException rather than giving zero.
        ''' If the fee fields of a row hold 10.5, DBNull and 2, a loop that skips DBNull sums to
        ''' 12.5, while a loop that converts each field stops at the second one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeColumn() As DataColumn
            Get
                Return Me.columnBrokerageFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As DataColumn
            Get
                Return Me.columnClearingFee
            End Get
        End Property
        
        ''' <summary>
        ''' Caption defaults to ColumnName when it is not set, and bound grids use Caption for the
        ''' header text. Changing Caption through this column changes what users see without
        ''' changing lookups by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        ''' <summary>
        ''' ExtendedProperties on this column holds caller-defined key and value pairs. They belong
        ''' to the column object and are not stored in any row's fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        ''' <summary>
        ''' ColumnMapping on this column decides how WriteXml writes the field. It is written as an
        ''' element by default, and changing the mapping writes it as an attribute, as simple
        ''' content or not at all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATColumn() As DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATFColumn() As DataColumn
            Get
                Return Me.columnVATF
            End Get
        End Property
        
        ''' <summary>
        ''' In Select and RowFilter, an unquoted number is compared as a number against a numeric
        ''' column. A filter of ColumnName &amp; " &gt; 5" matches a field holding 12 and skips one
        ''' holding 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalesTaxColumn() As DataColumn
            Get
                Return Me.columnSalesTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionLevyColumn() As DataColumn
            Get
                Return Me.columnTransactionLevy
            End Get
        End Property
        
        ''' <summary>
        ''' AcceptChanges on the table turns Added and Modified rows into Unchanged and removes
        ''' Deleted rows. After it runs, the Original value of this field equals the current value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRevChargeColumn() As DataColumn
            Get
                Return Me.columnGSTRevCharge
            End Get
        End Property
        
        ''' <summary>
        ''' CustodianFeeCCColumn and CustodianFeeFCColumn differ only in two letters. Passing the
        ''' wrong one compiles and runs without error, so check the property name when editing code
        ''' that uses either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
            Get
                Return Me.columnCustodianFeeCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeFCColumn() As DataColumn
            Get
                Return Me.columnCustodianFeeFC
            End Get
        End Property
        
        ''' <summary>
        ''' If this is a text column with MaxLength set, storing a longer string in the field
        ''' throws. A MaxLength of -1 means no limit is checked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianCodeColumn() As DataColumn
            Get
                Return Me.columnCustodianCode
            End Get
        End Property
        
        ''' <summary>
        ''' After Delete, reading row(CustDebitGLColumn) throws. row(CustDebitGLColumn,
        ''' DataRowVersion.Original) still returns the value the field held, until AcceptChanges
        ''' removes the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustDebitGLColumn() As DataColumn
            Get
                Return Me.columnCustDebitGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustCreditGLColumn() As DataColumn
            Get
                Return Me.columnCustCreditGL
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRelation that links this column to a column of another table needs both columns to
        ''' have the same DataType. Creating the relation throws when the types differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustSettleIDColumn() As DataColumn
            Get
                Return Me.columnCustSettleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustCurrencyColumn() As DataColumn
            Get
                Return Me.columnCustCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' A RowFilter of ColumnName &amp; " = 'Y'" excludes rows where the field is DBNull as well
        ''' as rows holding 'N'. Write IsNull(name, '') in the filter to treat a null field as an
        ''' empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettFlagColumn() As DataColumn
            Get
                Return Me.columnSettFlag
            End Get
        End Property
        
        ''' <summary>
        ''' RowState changes only when fields are edited or the row is added, deleted or accepted.
        ''' The value this field holds has no effect on RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As DataColumn
            Get
                Return Me.columnReversalFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
            Get
                Return Me.columnTrialBalanceRef
            End Get
        End Property
        
        ''' <summary>
        ''' Reading an ID through this column under Option Strict Off and assigning it to an Integer
        ''' converts at run time. A value beyond Integer's range, such as 3000000000, throws
        ''' OverflowException there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEvtDeclareIDColumn() As DataColumn
            Get
                Return Me.columnqEvtDeclareID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                ' For a date field, reading the typed value of a null field fails on conversion.
                ' Compare the raw field against DBNull.Value, or use IsNull with this column,
                ' before treating it as a date.
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning a date field to a String under Option Strict Off formats it with the current
        ''' culture. The same stored date can print differently on machines with different regional
        ''' settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapProcDateColumn() As DataColumn
            Get
                Return Me.columnCapProcDate
            End Get
        End Property
        
        ''' <summary>
        ''' In RowFilter and Select, a date literal compared with this column is written between #
        ''' signs. A quoted string literal is compared as text instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessDateColumn() As DataColumn
            Get
                Return Me.columnProcessDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrossTradeColumn() As DataColumn
            Get
                Return Me.columnCrossTrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContraTradeColumn() As DataColumn
            Get
                Return Me.columnContraTrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        ''' <summary>
        ''' ParcelID and the other columns named in the table's name are selection terms only in
        ''' that name; the table enforces no key on them here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                ' The table's name lists ParcelID among its selection terms. This getter only
                ' hands out the column and does not filter or group rows by it.
                Return Me.columnParcelID
            End Get
        End Property
        
        ''' <summary>
        ''' SellParcelIDColumn and ParcelIDColumn are separate columns. Nothing in this table makes
        ''' a value in one match a row's value in the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SellParcelIDColumn() As DataColumn
            Get
                Return Me.columnSellParcelID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshRollOverFlagColumn() As DataColumn
            Get
                Return Me.columnCshRollOverFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShortSellStatusColumn() As DataColumn
            Get
                Return Me.columnShortSellStatus
            End Get
        End Property
        
        ''' <summary>
        ''' Select on a text column uses the table's CaseSensitive setting. With CaseSensitive
        ''' False, a filter for 'a' also returns rows holding 'A'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As DataColumn
            Get
                Return Me.columnBCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshTrnAccruedValuationColumn() As DataColumn
            Get
                Return Me.columnCshTrnAccruedValuation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelAveFlagColumn() As DataColumn
            Get
                Return Me.columnParcelAveFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Reading this flag as a Boolean under Option Strict Off converts at run time. The text
        ''' "True" converts, while "Y" throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZeroRatePriceOKColumn() As DataColumn
            Get
                ' Flag-like names here are just columns. Nothing in this getter enforces a set of
                ' allowed values, so any check belongs where the row is written.
                Return Me.columnZeroRatePriceOK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As DataColumn
            Get
                Return Me.columnValMethod
            End Get
        End Property
        
        ''' <summary>
        ''' No time is written into this field automatically. The getter only returns the column,
        ''' and a value appears only when code or a fill assigns one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
            Get
                Return Me.columnDealerKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As DataColumn
            Get
                Return Me.columnDealerKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Find can locate rows by this column only when it is part of PrimaryKey. Otherwise,
        ''' Select with a filter on its ColumnName returns the matching rows as an array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MstTrnIDColumn() As DataColumn
            Get
                Return Me.columnMstTrnID
            End Get
        End Property
        
        ''' <summary>
        ''' Binding a control to this column uses its ColumnName as the binding path. Data-binding
        ''' code keeps finding the field only while ColumnName stays the same.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponColumn() As DataColumn
            Get
                ' This is the last column getter in the table. A new column needs its own field
                ' and getter following the same pattern, or callers have no typed way to reach it.
                Return Me.columnCoupon
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of designer property grids, so it does not show up as
        ''' an editable setting of the table. It is a read-only pass-through to Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows whose RowState is Deleted until AcceptChanges or
                ' RejectChanges runs. A count taken after Delete can be higher than the number of
                ' live rows. An empty table returns zero.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property: table(i) is the same as table.Item(i). The index is zero-based and
        ''' runs from 0 to Count - 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            Get
                ' An index below zero or at or beyond Count throws IndexOutOfRangeException from
                ' the row collection. A row marked Deleted is still returned here, but reading its
                ' current values throws DeletedRowInaccessibleException. Check RowState first when
                ' deletions are pending. CType throws InvalidCastException if the stored row is
                ' not of the typed row class.
                Return CType(Me.Rows(index),pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Declaring the event does not raise it. Handlers run only where the class raises it, and
        ''' raising an event with no handlers does nothing. The event keeps a strong reference to
        ''' each handler's target, so a form or object that subscribes stays alive until it removes
        ''' its handler with RemoveHandler. Handlers for a Changing event run before the change is
        ''' final, so throwing from a handler is how a change can be stopped. Keep the work done in
        ''' handlers short, because it runs on the same thread as every row edit.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChanging As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
