Option Strict Off
Option Explicit On


Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            
            ''' <summary>
            ''' Each column property returns the same DataColumn object every time. Passing it to a
            ''' row's indexer, as in row(table.PaymentEntityColumn), finds the column directly. A
            ''' name lookup such as row("PaymentEntity") resolves the string on every call and only
            ''' fails at run time if the name is mistyped. DebuggerNonUserCode makes the debugger
            ''' step over these getters when Just My Code is on. A breakpoint in one is still
            ''' honoured.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter hands back the field unchecked; if it were Nothing,
                    ' row(table.PaymentEntityColumn) would throw ArgumentNullException rather than
                    ' fall back to a lookup by name.
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The same object comes back on every call, so a ColumnChanging handler can
                    ' test e.Column Is table.qStockCodeColumn by reference instead of comparing
                    ' ColumnName strings.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Changing ContractNoteColumn.ColumnName changes what string lookups and Select
            ''' filters must use. row(table.ContractNoteColumn) keeps working, because it holds the
            ''' object and not the name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContractNoteColumn() As Global.System.Data.DataColumn
                Get
                    ' Passing this column to a row of another table instance throws
                    ' ArgumentException from the row indexer. That includes a Clone or Copy of
                    ' this table, because both build new DataColumn objects of their own.
                    Return Me.columnContractNote
                End Get
            End Property
            
            ''' <summary>
            ''' ExchgRateSF and ExchgRate are two separate columns, and each has its own property.
            ''' Nothing in this class ties one to the other, so updating one leaves the other as it
            ''' was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    ' The column's DataType is fixed on the column object, not here, so read
                    ' ExchgRateSFColumn.DataType before converting. Assigning a value the column
                    ' cannot convert to makes the row setter throw ArgumentException.
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            ''' <summary>
            ''' Test row.IsNull(table.TranYTMColumn) before converting the value. CType or CDbl
            ''' applied to DBNull.Value throws InvalidCastException instead of giving 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranYTMColumn() As Global.System.Data.DataColumn
                Get
                    ' The Field(Of T) extension from System.Data.DataSetExtensions reads this cell
                    ' typed. With a nullable T it returns Nothing for DBNull, while a non-nullable
                    ' T throws InvalidCastException on the same cell.
                    Return Me.columnTranYTM
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue on this column fills rows made by NewRow. While it stays DBNull, a
            ''' fresh row reports IsNull True for this column until a value is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' Compute takes the ColumnName string, so build the text as "Sum(" &
                    ' table.UnitFaceValueColumn.ColumnName & ")". Over zero rows, or rows that are
                    ' all DBNull, the result is DBNull.Value, not 0.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Aggregates in Compute skip DBNull cells. With values 10, DBNull and 20 in this
            ''' column, Sum gives 30.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummFVColumn() As Global.System.Data.DataColumn
                Get
                    ' row(table.CummFVColumn, DataRowVersion.Original) reads the value as it stood
                    ' at the last AcceptChanges. A row whose RowState is Added has no Original
                    ' version, so the call throws VersionNotFoundException.
                    Return Me.columnCummFV
                End Get
            End Property
            
            ''' <summary>
            ''' CostSCColumn and CostFCColumn are distinct objects. A handler that picks its branch
            ''' with e.Column Is table.CostSCColumn takes no branch for an edit to the other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    ' Between BeginEdit and EndEdit, an assignment through row(table.CostSCColumn)
                    ' lands in the Proposed version. CancelEdit drops it, and the Current value
                    ' reads as before.
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' Once Expression is set on this column it is computed, and any assignment through
            ''' row(table.CostFCColumn) throws ReadOnlyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    ' Ordinal gives the column's position, which is also its slot in row.ItemArray
                    ' and in the object array passed to LoadDataRow. Moving the column with
                    ' SetOrdinal shifts that slot for every row.
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' table.DefaultView.Sort = table.CummCostColumn.ColumnName &amp; " DESC" orders a view
            ''' by this column. DataView.Find on that view needs Sort set first, or it throws
            ''' ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummCostColumn() As Global.System.Data.DataColumn
                Get
                    ' In an ascending view sort, DBNull comes before any value, so values 5,
                    ' DBNull and 2 come out as DBNull, 2, 5.
                    Return Me.columnCummCost
                End Get
            End Property
            
            ''' <summary>
            ''' SetColumnError(table.SCGrossProceedColumn, text) marks only this cell, yet
            ''' row.HasErrors then reads True for the whole row. ClearErrors wipes the errors of
            ''' every column on that row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' table.GetErrors() returns each row that has an error in any column, so one
                    ' error set on this column is enough to put the row in that array.
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Caption starts equal to ColumnName, and bound grids show Caption. Changing Caption
            ''' alters headers without breaking name lookups, Select filters or Compute.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranSCControlColumn() As Global.System.Data.DataColumn
                Get
                    ' ColumnMapping on this object decides how WriteXml writes the value. Element
                    ' writes a child element, Attribute writes an attribute, and Hidden leaves the
                    ' value out.
                    Return Me.columnTranSCControl
                End Get
            End Property
            
            ''' <summary>
            ''' MaxLength applies only to string columns. With MaxLength 10, assigning an
            ''' 11-character string throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCControlColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting Unique True on this column adds a UniqueConstraint to the table. A
                    ' later row repeating a value already held in this column then throws
                    ' ConstraintException.
                    Return Me.columnAccSCControl
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning the value a cell already holds still raises the table's ColumnChanging and
            ''' ColumnChanged events, and moves an Unchanged row to Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' RejectChanges on the row restores this cell to its Original value and its
                    ' RowState to Unchanged. With Original 100 and Current 120, the cell reads 100
                    ' again.
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Select filters name this column by its ColumnName string. A name with spaces or
            ''' special signs must be wrapped in square brackets inside the filter text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' String comparisons in Select follow table.CaseSensitive, which is False
                    ' unless set. With it False, a filter for 'abc' also matches 'ABC'.
                    Return Me.columnAccSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' A DataTable supports many readers at once but no writes alongside them. Assigning
            ''' this column while another thread reads or writes the table needs a lock that every
            ''' caller takes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' GetChanges returns the changed rows in a new table with its own DataColumn
                    ' objects. This property's column therefore cannot index the rows of that
                    ' result.
                    Return Me.columnTranProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Merge pairs columns by ColumnName, not by object. Where the incoming table's column
            ''' has a different name, MissingSchemaAction decides whether a new column is added or
            ''' the value is dropped.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' ImportRow copies a row from another table by column name and keeps its
                    ' RowState. The copy then belongs to this table, so this property can index
                    ' it.
                    Return Me.columnAccProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Remove on this column leaves the field pointing at an object that no longer
            ''' belongs to the table. row(table.TranBuyCapitalColumn) then throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranBuyCapitalColumn() As Global.System.Data.DataColumn
                Get
                    ' column.Table gives the owning table, or Nothing after removal. Comparing it
                    ' with Me shows whether the object can still index this table's rows.
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            ''' <summary>
            ''' SetField(Of T) from DataSetExtensions writes a nullable value through this column,
            ''' storing DBNull when the value is Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccCapitalColumn() As Global.System.Data.DataColumn
                Get
                    ' A ColumnChanging handler sees e.ProposedValue before it is stored. Setting
                    ' e.ProposedValue changes what gets written, and throwing from the handler
                    ' cancels the assignment.
                    Return Me.columnAccCapital
                End Get
            End Property
            
            ''' <summary>
            ''' With AllowDBNull False on this column, assigning DBNull.Value to a row already in
            ''' the table throws NoNullAllowedException, not only at Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIncomeColumn() As Global.System.Data.DataColumn
                Get
                    ' The property's type is a plain DataColumn, so the cell's runtime type is
                    ' known only through DataType. Convert.ToDecimal after the IsNull check throws
                    ' FormatException for a non-numeric string.
                    Return Me.columnTranIncome
                End Get
            End Property
            
            ''' <summary>
            ''' With AutoIncrement True, new rows take AutoIncrementSeed and then add
            ''' AutoIncrementStep each time. Seed 1 and step 1 give three new rows 1, 2 and 3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccTIColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccTI
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranGainsColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataView with RowFilter on this column's name follows edits live. A row
                    ' whose new value no longer passes the filter drops out of the view at once.
                    Return Me.columnTranGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccGainColumn() As Global.System.Data.DataColumn
                Get
                    ' Rows.Find works through table.PrimaryKey, not through any single column
                    ' property. Without a primary key it throws MissingPrimaryKeyException.
                    Return Me.columnAccGain
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' Making this column part of PrimaryKey sets its AllowDBNull to False and
                    ' enforces uniqueness across the key columns together.
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataRelation between this table and another takes DataColumn objects.
                    ' Parent and child columns must share one DataType, or creating the relation
                    ' throws InvalidConstraintException.
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As Global.System.Data.DataColumn
                Get
                    ' Columns.Contains(table.TranExpensesColumn.ColumnName) checks for the name
                    ' only. Comparing column.Table with the table is what shows this very object
                    ' is still in it.
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    ' An Expression on another column refers to this one by ColumnName. Renaming
                    ' it breaks that expression on the next evaluation, while object-based reads
                    ' through this property keep working.
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' For a row being deleted, this cell can only be read with
                    ' DataRowVersion.Original once its RowState is Deleted.
                    ' row.HasVersion(DataRowVersion.Original) tells whether that read will
                    ' succeed.
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As Global.System.Data.DataColumn
                Get
                    ' CustodianFeeCCColumn and CustodianFeeFCColumn are separate objects, each
                    ' with its own DataType, AllowDBNull and DefaultValue. Settings made on one do
                    ' not carry over to the other.
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFeeFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustDebitGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustDebitGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCreditGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustCreditGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustSettleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustSettleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' row.RowState together with row(column, DataRowVersion.Original) shows
                    ' whether this cell changed since AcceptChanges. Comparing the Current and
                    ' Original values tells an actual change apart from a repeat of the same
                    ' value.
                    Return Me.columnSettFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Date values written into a Select or RowFilter expression go between #
                    ' signs, and the column is named by its ColumnName string.
                    Return Me.columnProcessDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrossTradeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrossTrade
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    ' String ordering in a DataView sort uses table.Locale. Two tables with
                    ' different Locale values can order the same names differently.
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFCProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapProcDateColumn() As Global.System.Data.DataColumn
                Get
                    ' This property is the last column getter. Each getter returns its own field,
                    ' so adding a column to the table schema needs its own field and property to
                    ' be reachable this way.
                    Return Me.columnCapProcDate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property grids. The table still shows
            ''' in data-binding pickers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows whose RowState is Deleted, until AcceptChanges or
                    ' RejectChanges runs. For example, with 5 rows loaded and 1 deleted, Count
                    ' stays 5. Looping 0 to Count - 1 then meets the deleted row. Reading its
                    ' fields throws DeletedRowInaccessibleException unless DataRowVersion.Original
                    ' is asked for. This instance property also takes precedence over the LINQ
                    ' Count() extension in VB. Both give the same number here, because the
                    ' extension counts through Rows as well.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' As the Default property, this lets callers write table(i) in place of
            ''' CType(table.Rows(i), ...). The index is zero-based and must lie from 0 to Count - 1.
            ''' With Count 3, only 0, 1 and 2 are valid. Any other index, including any index on an
            ''' empty table, makes Rows throw IndexOutOfRangeException. The deleted-row rule noted
            ''' on Count applies to the row returned here too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexPositionTrnSelectUnSettleTrnRow
                Get
                    ' The cast assumes every row in Rows is of the typed row class. If a row of
                    ' another type were in the collection, CType would throw InvalidCastException
                    ' here, not return Nothing.
                    Return CType(Me.Rows(index),pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events share one handler type, so a single method can be attached to
            ''' any of them. The -ing and -ed pairs follow the same naming as DataTable's own
            ''' RowChanging/RowChanged and RowDeleting/RowDeleted. Handlers attached here receive
            ''' the typed row class, not a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanging As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' A handler attached with AddHandler keeps its target object reachable for as long as
            ''' the table lives, until RemoveHandler detaches the same delegate. When the event is
            ''' raised, handlers run one after another in the order attached, and an exception in
            ''' one stops those after it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanged As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting and Deleted form a separate pair from Changing and Changed. A handler meant
            ''' to react to every edit including removal has to be attached to both pairs.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleting As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Remove takes a row out of Rows at once. row.Delete only marks it Deleted until
            ''' AcceptChanges, and until then the row still counts in Rows.Count. A handler on this
            ''' event should check row.RowState before it reads any field.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleted As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row passed in must not already belong to a table. DataRowCollection.Add throws
            ''' ArgumentException for a row of another table or one already in this table. It throws
            ''' ArgumentNullException for Nothing. Build the row from this same table, fill it, then
            ''' add it. A row built from a different table instance cannot be added here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addpv_LorvoVexPositionTrnSelectUnSettleTrnRow(ByVal row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                ' Rows.Add checks the table's constraints as the row goes in. A value that breaks
                ' a unique constraint raises ConstraintException. A null in a column that does not
                ' allow DBNull raises NoNullAllowedException. In either case the row is not added
                ' and Count is unchanged. A row that does go in has RowState Added until
                ' AcceptChanges runs. Count grows by one at once, so adding to a table of 4 rows
                ' gives Count 5.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
