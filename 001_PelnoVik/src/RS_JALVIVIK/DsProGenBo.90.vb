Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Inherits System.Data.TypedTableBase(Of pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            
            ''' <summary>
            ''' Each property returns the stored column object itself, not a copy, so changes made
            ''' through it, such as to ColumnName or AllowDBNull, affect the table.
            ''' DebuggerNonUserCode makes the debugger step over these getters when Just My Code is
            ''' on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As System.Data.DataColumn
                Get
                    ' This returns Nothing if the field has not been assigned yet. Passing that
                    ' Nothing to row(column) then fails.
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing a row with this object skips the by-name search that row("qStockCode") runs
            ''' over Columns on every call. It also keeps working if ColumnName is later changed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContractNoteColumn() As System.Data.DataColumn
                Get
                    ' This object can index only rows of the table that owns it. Passing it to a
                    ' row of another DataTable throws ArgumentException, even when that table has
                    ' the same column names.
                    Return Me.columnContractNote
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As System.Data.DataColumn
                Get
                    ' In a file with Option Strict Off, such as this one, Dim x As Decimal =
                    ' row(ExchgRateSFColumn) compiles. If the field holds DBNull, the implicit
                    ' conversion throws InvalidCastException at run time, so test
                    ' row.IsNull(column) first.
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranYTMColumn() As System.Data.DataColumn
                Get
                    ' A ColumnChanging or ColumnChanged handler can test e.Column Is TranYTMColumn
                    ' to react only to this field. Is compares object identity, so the test does
                    ' not depend on the column's name or its case.
                    Return Me.columnTranYTM
                End Get
            End Property
            
            ''' <summary>
            ''' With ReadOnly set to True, any assignment to this field in a row that already
            ''' belongs to the table throws ReadOnlyException. A detached row from NewRow can still
            ''' be filled before it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummFVColumn() As System.Data.DataColumn
                Get
                    ' Setting Expression on this column makes it a computed column whose value
                    ' comes from other fields. It also sets ReadOnly, so direct assignment to the
                    ' field in an added row then throws ReadOnlyException.
                    Return Me.columnCummFV
                End Get
            End Property
            
            ''' <summary>
            ''' row(CostSCColumn, DataRowVersion.Original) reads the value the row had when
            ''' AcceptChanges last ran. A row in the Added state has no original version, so that
            ''' call throws VersionNotFoundException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As System.Data.DataColumn
                Get
                    ' table.Compute("Sum(CostFC)", "") finds this column by its ColumnName string,
                    ' not by this object. Renaming the column breaks such expressions, while code
                    ' that goes through this property keeps working.
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' DataType cannot change once the table holds data, and setting it then throws
            ''' ArgumentException. Any type change has to happen before the first row is loaded.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummCostColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCummCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As System.Data.DataColumn
                Get
                    ' Assigning a value that the column's DataType cannot hold throws
                    ' ArgumentException naming the column and the expected type. An example is the
                    ' text "abc" when DataType is numeric.
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            ''' <summary>
            ''' row.SetColumnError(TranSCControlColumn, text) attaches error text to this field and
            ''' makes row.HasErrors True. The text stays until ClearErrors runs or the error is set
            ''' to an empty string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranSCControlColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranSCControl
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCControlColumn() As System.Data.DataColumn
                Get
                    ' Ordinal, this column's position in Columns, shifts when earlier columns are
                    ' removed or SetOrdinal moves them. Code that holds this object rather than a
                    ' stored position keeps pointing at the same field.
                    Return Me.columnAccSCControl
                End Get
            End Property
            
            ''' <summary>
            ''' Changing AllowDBNull to False throws DataException if any existing row holds DBNull
            ''' in this field. Those rows have to be filled before the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCNetProceedColumn() As System.Data.DataColumn
                Get
                    ' Select and RowFilter name this column by string, as in "AccSCNetProceed >
                    ' 0". Wrapping it as IsNull(AccSCNetProceed, 0) substitutes 0 for DBNull
                    ' before the comparison.
                    Return Me.columnAccSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' After BeginEdit, values set through row(TranProceedColumn) are held as the proposed
            ''' version. CancelEdit drops them, and EndEdit commits them and raises RowChanged once
            ''' rather than at each assignment.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccProceedColumn() As System.Data.DataColumn
                Get
                    ' RejectChanges on a Modified row restores this field to its original version.
                    ' On an Added row it removes the row from the table altogether.
                    Return Me.columnAccProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True adds a UniqueConstraint on this column, and it throws if
            ''' current rows already hold duplicates. After that, any add or edit that creates a
            ''' duplicate throws ConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranBuyCapitalColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccCapitalColumn() As System.Data.DataColumn
                Get
                    ' Check row.IsNull(AccCapitalColumn) before comparing. Under Option Strict
                    ' Off, using = on the Object from row(column) throws InvalidCastException when
                    ' the field holds DBNull.
                    Return Me.columnAccCapital
                End Get
            End Property
            
            ''' <summary>
            ''' Caption defaults to ColumnName until it is set. Assigning Caption changes only
            ''' display text, not filters, Compute expressions or name lookups, which all use
            ''' ColumnName.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIncomeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccTIColumn() As System.Data.DataColumn
                Get
                    ' Setting table.PrimaryKey = {AccTIColumn} makes this column unique and not
                    ' nullable and enables Rows.Find on it. Without a PrimaryKey, Rows.Find throws
                    ' MissingPrimaryKeyException.
                    Return Me.columnAccTI
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Merge lines up columns by ColumnName, not by object. A source whose
            ''' matching column has another name brings its values in as a separate column under the
            ''' default MissingSchemaAction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranGainsColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranGains
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccGainColumn() As System.Data.DataColumn
                Get
                    ' If this column is used in a DataRelation, the column on the other side must
                    ' have the same DataType. Otherwise creating the relation throws.
                    Return Me.columnAccGain
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml writes this field as a child element of each row by default. Setting
            ''' ColumnMapping to Attribute writes it as an attribute of the row element instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranAmortAccreColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccAmortAccreColumn() As System.Data.DataColumn
                Get
                    ' DefaultValue on this column is copied into each row that NewRow creates. A
                    ' row added without setting this field therefore holds that value rather than
                    ' DBNull.
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges copies only Added, Modified and Deleted rows into a new table with its
            ''' own column objects. This property's object cannot index rows of that copy; use the
            ''' copy's own Columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccExpensesColumn() As System.Data.DataColumn
                Get
                    ' If AutoIncrement is turned on for this column, new rows are numbered from
                    ' AutoIncrementSeed by AutoIncrementStep. For example, seed -1 and step -1
                    ' give -1, -2 and -3 to three rows added in turn.
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnChanging fires before a new value is stored in this field and ColumnChanged
            ''' fires after it. A ColumnChanging handler can replace e.ProposedValue to change what
            ''' gets stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranFXGnLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccFXGnLColumn() As System.Data.DataColumn
                Get
                    ' When a Select or RowFilter string names this column, a text literal goes in
                    ' single quotes with inner quotes doubled, as in 'A''B'. A date literal needs
                    ' # delimiters.
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.CaseSensitive governs text comparisons on this field in Select, RowFilter
            ''' and unique checks. With False, "abc" and "ABC" count as equal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Sort takes this column's ColumnName, as in "ClearingFee DESC". Several
            ''' columns are separated by commas, and DESC applies only to the column it follows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            ''' <summary>
            ''' row(StampDutyColumn) on a row in the Deleted state throws
            ''' DeletedRowInaccessibleException. row(StampDutyColumn, DataRowVersion.Original) still
            ''' reads the value the field had before deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As System.Data.DataColumn
                Get
                    ' row.HasVersion(DataRowVersion.Original) is False for Added and Detached rows
                    ' and True for Unchanged, Modified and Deleted ones. It tells whether reading
                    ' this field's original value will succeed.
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            ''' <summary>
            ''' A DataColumn belongs to at most one table. Adding this object to another table's
            ''' Columns throws ArgumentException, so giving another table the same schema means
            ''' creating new columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeFCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCustodianFeeFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As System.Data.DataColumn
                Get
                    ' MaxLength applies only when DataType is String, and the default of -1 means
                    ' no limit. With MaxLength 10, assigning an 11-character string to this field
                    ' throws ArgumentException.
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            ''' <summary>
            ''' DataAdapter.Fill matches result columns to table columns by name. If this column is
            ''' renamed, Fill no longer loads the source column into it and either adds a new column
            ''' or throws, depending on MissingSchemaAction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustDebitGLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCustDebitGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCreditGLColumn() As System.Data.DataColumn
                Get
                    ' Under Option Strict Off, the & operator treats a DBNull from this field as
                    ' an empty string. So "X" & row(CustCreditGLColumn) gives "X" rather than
                    ' throwing when the field holds DBNull.
                    Return Me.columnCustCreditGL
                End Get
            End Property
            
            ''' <summary>
            ''' Inside an expression, Convert(CustSettleID, 'System.String') changes this field's
            ''' type only for that filter or computed value. The column's own DataType stays as it
            ''' is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustSettleIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCustSettleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCurrencyColumn() As System.Data.DataColumn
                Get
                    ' LIKE on this column accepts * or % wildcards only at the start or end of the
                    ' pattern, as in "CustCurrency LIKE 'A*'". A pattern with a wildcard in the
                    ' middle throws.
                    Return Me.columnCustCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' AcceptChanges makes the current value of this field its original value and sets
            ''' RowState to Unchanged. After that, RejectChanges can no longer bring back earlier
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As System.Data.DataColumn
                Get
                    ' view.ToTable(True, ReversalFlagColumn.ColumnName) builds a new table with
                    ' one row per distinct value of this field. ToTable takes column names, not
                    ' column objects.
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is the child side of a ForeignKeyConstraint, setting it to a non-null
            ''' value that the parent column lacks throws InvalidConstraintException while
            ''' EnforceConstraints is True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessDateColumn() As System.Data.DataColumn
                Get
                    ' If this column's DataType is DateTime, DateTimeMode sets whether its values
                    ' are treated as local, UTC or unspecified when the table is written or read
                    ' as XML.
                    Return Me.columnProcessDate
                End Get
            End Property
            
            ''' <summary>
            ''' Setting EnforceConstraints to False on the DataSet suspends unique and foreign key
            ''' checks involving this column. Setting it back to True rechecks every row and throws
            ''' ConstraintException if any fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrossTradeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCrossTrade
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As System.Data.DataColumn
                Get
                    ' Compute and computed columns reach this field by name in aggregates such as
                    ' Max(LCD). Through a relation they can also read child rows, as in
                    ' Sum(Child.LCD).
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning to row(NCDColumn) from inside a RowChanging handler for the same row
            ''' throws InRowChangingEventException. Changes there must be made in ColumnChanging or
            ''' after RowChanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As System.Data.DataColumn
                Get
                    ' A DataView sorted on this column supports view.Find(value). It returns the
                    ' index of the first matching row, or -1 when no row matches.
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' Renaming this column to a name that another column in the table already uses throws
            ''' DuplicateNameException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As System.Data.DataColumn
                Get
                    ' row.GetColumnError(DealerKeyInByColumn) returns the error text set for this
                    ' field, or an empty string when none has been set.
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' row.GetColumnsInError returns the column objects themselves. An entry can be tested
            ''' with Is against this property to see whether this field carries an error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    ' Assigning DBNull.Value clears this field. With AllowDBNull set to False,
                    ' that assignment throws NoNullAllowedException once the row belongs to the
                    ' table.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Text comparisons and sorting on this field in Select, RowFilter and DataView.Sort
            ''' follow the table's Locale. The same data can therefore order differently under
            ''' different cultures.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As System.Data.DataColumn
                Get
                    ' Select("", "StockName ASC") returns an array of rows ordered by this field.
                    ' The order of Rows itself does not change.
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' A value assigned to this field on a detached row from NewRow is not checked against
            ''' unique or foreign key constraints until the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As System.Data.DataColumn
                Get
                    ' ItemArray lists a row's fields in Ordinal order, so this field sits at
                    ' UTFlagColumn.Ordinal there. Setting ItemArray with more values than the
                    ' table has columns throws ArgumentException.
                    Return Me.columnUTFlag
                End Get
            End Property
            
            ''' <summary>
            ''' table.Columns.IndexOf(FundCurrencyColumn) gives this object's position in Columns,
            ''' or -1 when the object is not in Columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As System.Data.DataColumn
                Get
                    ' A computed column can use this field by name, as in Expression = "ExchgRate
                    ' * 2". Its value is then worked out again whenever this field changes.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' row.IsNull(FCProceedColumn, DataRowVersion.Original) tests the original version
            ''' instead of the current one. It fails on an Added row, which has no original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCProceedColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFCProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapProcDateColumn() As System.Data.DataColumn
                Get
                    ' Select("CapProcDate IS NULL") returns the rows whose value in this field is
                    ' DBNull, using the column's name in the filter string.
                    Return Me.columnCapProcDate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from designer property grids. It is still public in
            ''' code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been removed by
                    ' AcceptChanges. For example, with 3 rows and one deleted, Count is still 3.
                    ' Code that loops from 0 to Count - 1 must skip rows whose RowState is
                    ' Deleted, because reading their fields throws
                    ' DeletedRowInaccessibleException.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This is the typed indexer, so table(i) gives a row with typed members instead of a
            ''' plain DataRow. Valid indexes run from 0 to Count - 1. With Count 3, indexes 0, 1 and
            ''' 2 work, and index 3 throws IndexOutOfRangeException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexPositionTrnSelectUnSettleTrnRow
                Get
                    ' The cast expects every row in Rows to be of the typed row class. A row of
                    ' any other class here makes CType throw InvalidCastException. A row in the
                    ' Deleted state is still returned, so check RowState before reading it.
                    Return CType(Me.Rows(index),pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events share one handler delegate type. A handler attached to more than
            ''' one event cannot tell them apart by its signature, only by which event it was
            ''' attached to.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanging As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' This is the after-change event. Attach a handler here when it should only see
            ''' changes that have already happened.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanged As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' This is the before-delete event. Pair it with the after-delete event below when the
            ''' same handler has to see a row both before and after deletion.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleting As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' After a row is deleted, its current values can no longer be read. A handler here
            ''' must not read fields of the deleted row without asking for the original version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleted As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row must belong to this table and must not yet have been added. Create it from
            ''' this table, then fill it, then add it, in that order. Setting the fields after
            ''' adding also works, but it goes through change tracking once per field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addpv_LorvoVexPositionTrnSelectUnSettleTrnRow(ByVal row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                ' Rows.Add throws ArgumentNullException for Nothing, and ArgumentException when
                ' the row belongs to another table or has already been added here. It throws a
                ' constraint or no-null exception when a column rule fails, and in that case the
                ' row is not added. A row that is added enters the Added state until
                ' AcceptChanges.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
