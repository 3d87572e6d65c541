Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Inherits TypedTableBase(Of pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As DataColumn
                Get
                    ' This returns the stored DataColumn reference itself, not a copy. Setting
                    ' ColumnName, AllowDBNull or DefaultValue on the result changes the live table
                    ' for every caller. Code that indexes rows with this object keeps working
                    ' after the column is renamed, while code that indexes by the old name string
                    ' stops finding the column. The same holds for every column property in this
                    ' table.
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            ''' <summary>
            ''' qStockCodeColumn has only a getter, so callers cannot replace the stored column
            ''' object through it. ReadOnly here applies to the property, not to the DataColumn,
            ''' whose own ReadOnly flag is separate and unaffected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' Passing this object to a row, as in row(table.qStockCodeColumn), skips the
                    ' lookup by name that row("...") does on each call. It also fails to compile
                    ' if the property is renamed.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' An empty value read through this column is DBNull.Value, not Nothing. Test with
            ''' row.IsNull(table.ContractNoteColumn) before converting, because CType(DBNull.Value,
            ''' String) throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContractNoteColumn() As DataColumn
                Get
                    ' row(table.ContractNoteColumn) Is Nothing does not detect an empty value,
                    ' since DBNull.Value is an object and not Nothing.
                    Return Me.columnContractNote
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Sort, DataView.RowFilter and Select take column names as strings, not this
            ''' object. Build those strings from ExchgRateSFColumn.ColumnName, because the column
            ''' name need not match the property name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As DataColumn
                Get
                    ' In an ascending DataView sort on this column, rows holding DBNull come
                    ' before rows with values.
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            ''' <summary>
            ''' This DataColumn cannot index rows of another table, including one made by Clone or
            ''' Copy, which has its own column objects. The row indexer throws ArgumentException for
            ''' a column that belongs to a different table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranYTMColumn() As DataColumn
                Get
                    ' row(table.TranYTMColumn, DataRowVersion.Original) reads the value as it was
                    ' before unaccepted edits. A row in the Added state has no Original version,
                    ' so that read throws VersionNotFoundException.
                    Return Me.columnTranYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Inside a ColumnChanging or ColumnChanged handler, e.Column Is
            ''' table.UnitFaceValueColumn tells by reference whether this column is the one being
            ''' changed, without comparing name strings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' CummFVColumn.Ordinal gives the column's position, and row.ItemArray lists values in
            ''' ordinal order. Code that reads ItemArray at fixed positions breaks if the column
            ''' order changes; code that indexes with this object does not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummFVColumn() As DataColumn
                Get
                    ' Columns.Remove with this object detaches it from the table, and indexing
                    ' rows with it afterwards throws ArgumentException.
                    Return Me.columnCummFV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' Setting CostFCColumn.Expression turns the column into a computed one. Its values
            ''' then come from the expression and are recalculated when the columns it refers to
            ''' change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' With CummCostColumn.Unique set to True, adding a row whose value equals an existing
            ''' one throws ConstraintException. Setting Unique on a table that already holds
            ''' duplicates throws too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummCostColumn() As DataColumn
                Get
                    Return Me.columnCummCost
                End Get
            End Property
            
            ''' <summary>
            ''' When this column holds strings, Select, RowFilter and Sort compare them according to
            ''' the table's CaseSensitive setting, which is False unless set, so "ab" and "AB"
            ''' match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As DataColumn
                Get
                    ' The getter only reads a field, so calling it inside a loop over rows costs
                    ' no more than caching the result in a local.
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Merge into this table matches incoming columns by ColumnName, not by this object.
            ''' After a rename, Merge treats the incoming column as a different one and handles it
            ''' according to MissingSchemaAction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranSCControlColumn() As DataColumn
                Get
                    Return Me.columnTranSCControl
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation built from AccSCControlColumn and a column of another table requires
            ''' both columns to have the same DataType. Otherwise creating the relation throws
            ''' InvalidConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCControlColumn() As DataColumn
                Get
                    Return Me.columnAccSCControl
                End Get
            End Property
            
            ''' <summary>
            ''' Writing DBNull.Value into a row through this column is rejected with
            ''' NoNullAllowedException while the column's AllowDBNull is False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnAccSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' An aggregate in table.Compute, such as Sum over this column, names the column inside
            ''' the expression string. Brackets, as in [name], are needed when the name contains
            ''' spaces or special characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As DataColumn
                Get
                    Return Me.columnTranProceed
                End Get
            End Property
            
            ''' <summary>
            ''' DataType decides how written values are converted. Writing the string "12" to a
            ''' numeric column stores the number 12, while "abc" throws ArgumentException and leaves
            ''' the old value in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccProceedColumn() As DataColumn
                Get
                    Return Me.columnAccProceed
                End Get
            End Property
            
            ''' <summary>
            ''' DataType can be changed only while the column holds no data. Once rows store values,
            ''' setting TranBuyCapitalColumn.DataType throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranBuyCapitalColumn() As DataColumn
                Get
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue fills this column in rows made by NewRow. Changing DefaultValue later
            ''' leaves the values of existing rows as they are.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccCapitalColumn() As DataColumn
                Get
                    Return Me.columnAccCapital
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges and DiffGram output work on whole rows, so a Modified row carries this
            ''' column's value whether or not this column was the one edited.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIncomeColumn() As DataColumn
                Get
                    Return Me.columnTranIncome
                End Get
            End Property
            
            ''' <summary>
            ''' RejectChanges on a row restores this column's value, along with the others, to the
            ''' Original version. On an Added row it removes the row from the table instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccTIColumn() As DataColumn
                Get
                    Return Me.columnAccTI
                End Get
            End Property
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit, writes through this column are held as a Proposed
            ''' version. HasVersion(DataRowVersion.Proposed) stays True until EndEdit commits them
            ''' or CancelEdit drops them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranGainsColumn() As DataColumn
                Get
                    Return Me.columnTranGains
                End Get
            End Property
            
            ''' <summary>
            ''' During an edit, the AllowDBNull and Unique checks for this column wait until
            ''' EndEdit, and EndEdit throws if they fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccGainColumn() As DataColumn
                Get
                    Return Me.columnAccGain
                End Get
            End Property
            
            ''' <summary>
            ''' Caption, which bound grids show as the header, defaults to ColumnName. Changing
            ''' Caption does not change the name that Select, Sort or Merge use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping decides how WriteXml writes this column: as an element by default, or
            ''' as an attribute, as simple content, or not at all when set to Hidden.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' ReadXml fills this column by matching XML names against ColumnName. Data under a
            ''' name that no longer matches is not loaded into this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As DataColumn
                Get
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            ''' <summary>
            ''' Select with a filter on this column returns a new array. Rows added to the table
            ''' later do not appear in an array already returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccExpensesColumn() As DataColumn
                Get
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView filtered on this column keeps updating as rows change. A row whose value
            ''' stops matching RowFilter leaves the view but stays in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranFXGnLColumn() As DataColumn
                Get
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Find on a view sorted by this column looks rows up by value and returns -1
            ''' when none matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccFXGnLColumn() As DataColumn
                Get
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            ''' <summary>
            ''' A RowFilter comparison against this column, such as name &gt; 100, leaves out rows
            ''' holding DBNull, because comparisons with null do not evaluate to true.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As DataColumn
                Get
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Contains checks by name. To confirm that this exact object still belongs to
            ''' the table, test ClearingFeeColumn.Table Is table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            ''' <summary>
            ''' With AutoIncrement on an integer column, new rows get AutoIncrementSeed first and
            ''' then step by AutoIncrementStep. For example, seed 1 and step 1 give 1, 2 and 3 for
            ''' three rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
                Get
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeFCColumn() As DataColumn
                Get
                    Return Me.columnCustodianFeeFC
                End Get
            End Property
            
            ''' <summary>
            ''' When this column holds strings and MaxLength is above -1, storing a longer string
            ''' through it throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As DataColumn
                Get
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            ''' <summary>
            ''' While constraints are enforced, a ForeignKeyConstraint on this column rejects a
            ''' value that is missing from the parent column and throws InvalidConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustDebitGLColumn() As DataColumn
                Get
                    Return Me.columnCustDebitGL
                End Get
            End Property
            
            ''' <summary>
            ''' DataSet.EnforceConstraints = False suspends the unique, null and foreign-key checks
            ''' on this column. Setting it back to True throws ConstraintException if any row breaks
            ''' them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCreditGLColumn() As DataColumn
                Get
                    Return Me.columnCustCreditGL
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is the table's primary key, Rows.Find(value) returns the matching
            ''' row, or Nothing when no row matches. Without a primary key, Find throws
            ''' MissingPrimaryKeyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustSettleIDColumn() As DataColumn
                Get
                    Return Me.columnCustSettleID
                End Get
            End Property
            
            ''' <summary>
            ''' Values come back as Object. Under Option Strict Off, as in this file, assigning one
            ''' to an Integer converts silently with banker's rounding, so 2.5 becomes 2.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCurrencyColumn() As DataColumn
                Get
                    Return Me.columnCustCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' row.Item(table.SettFlagColumn) and row(table.SettFlagColumn) are the same call,
            ''' since Item is the default property of DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As DataColumn
                Get
                    Return Me.columnSettFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Setting this column's ColumnName to a name already used by another column in the
            ''' table throws DuplicateNameException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessDateColumn() As DataColumn
                Get
                    Return Me.columnProcessDate
                End Get
            End Property
            
            ''' <summary>
            ''' LoadDataRow and Rows.Add with a value array take values by position. The value for
            ''' this column has to sit at its Ordinal in that array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrossTradeColumn() As DataColumn
                Get
                    Return Me.columnCrossTrade
                End Get
            End Property
            
            ''' <summary>
            ''' Clone copies this column's schema into a new table with new DataColumn objects and
            ''' no rows. Copy does the same and also copies the rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' Bound grids show columns in Ordinal order. SetOrdinal moves this column and shifts
            ''' the ordinals of the columns in between.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' ExtendedProperties on this column holds arbitrary key-value data and has no effect
            ''' on stored values or constraints.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' If this column stores Decimal, reading it with CType to Decimal keeps exact decimal
            ''' digits. CDbl turns it into a binary Double, where 0.1 is no longer exact.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCProceedColumn() As DataColumn
                Get
                    Return Me.columnFCProceed
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView can sort by this column together with others by listing their names, each
            ''' with ASC or DESC, separated by commas, as in "A ASC, B DESC".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapProcDateColumn() As DataColumn
                Get
                    Return Me.columnCapProcDate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) only hides this property from design-time property grids and
            ''' data-binding pickers. Code can still call it as usual.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows whose RowState is Deleted until AcceptChanges
                    ' removes them. With 5 rows and one call to Delete(), this still returns 5;
                    ' after AcceptChanges it returns 4. Rows taken out with Rows.Remove or
                    ' RemoveAt drop out of the count at once. A loop from 0 to Count - 1 can
                    ' therefore reach Deleted rows and has to check RowState before reading
                    ' values.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This is the Default property, so table(i) works the same as table.Item(i). The index
            ''' is a position in Rows, starting at 0 and running to Count - 1, not a key. Positions
            ''' shift when rows are removed: if row 0 of 3 is removed, the row that was at 2 is now
            ''' at 1. A stored position can therefore point at a different trade after any removal
            ''' or InsertAt.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexPositionTrnSelectUnSettleTrnRow
                Get
                    ' An index below 0, or at or past Count, throws IndexOutOfRangeException from
                    ' the Rows collection; nothing is returned for a bad index. CType throws
                    ' InvalidCastException if the row at that position is not this row type. A
                    ' Deleted row is still returned, and reading its current column values throws
                    ' DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are separate from the base DataTable events RowChanging,
            ''' RowChanged, RowDeleting and RowDeleted. Subscribing here does not subscribe to
            ''' those, and the reverse is also true. Their handler type gives subscribers the typed
            ''' row without a cast.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanging As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Only code inside this class can raise this event, because Visual Basic allows
            ''' RaiseEvent only in the declaring type. A RaiseEvent with no subscribers does
            ''' nothing.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanged As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' All four events share one handler type, so a single method with that signature can
            ''' be attached to each with AddHandler. Handlers run in the order they were added.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleting As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' A handler attached with AddHandler stays attached, and keeps its object reachable,
            ''' for as long as the table lives or until RemoveHandler detaches it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleted As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row passed in has to belong to this table's schema and must not already be
            ''' attached to any table. Nothing throws ArgumentNullException. A row already in this
            ''' table, or one that belongs to another table, throws ArgumentException. Rows made by
            ''' another table's NewRow cannot be moved here through this method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addpv_LorvoVexPositionTrnSelectUnSettleTrnRow(ByVal row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                ' Rows.Add checks the table's constraints and raises the base RowChanging and
                ' RowChanged events with DataRowAction.Add. If the table has unique or primary-key
                ' constraints, a duplicate key throws ConstraintException and the row is not
                ' added. A row that is added gets RowState Added until AcceptChanges. It is placed
                ' at the end, so its index is the Count from before the call: adding to a table of
                ' 3 rows puts it at index 3.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
