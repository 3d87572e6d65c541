Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionTrnGetTrnMstExtRow)
            
            ''' <summary>
            ''' Each ...Column property returns the DataColumn held in its matching field. Passing
            ''' these objects to DataRow indexers and IsNull avoids column-name strings, which fail
            ''' only at run time with ArgumentException when mistyped. DebuggerNonUserCode makes the
            ''' debugger step over these accessors when Just My Code is on. GeneratedCode names the
            ''' tool that writes this file, and hand edits here are lost when that tool rebuilds it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' Every call returns the same DataColumn object. Changes made through it, such
                    ' as to Caption, DefaultValue or AllowDBNull, apply to every row of this
                    ' table. Setting AllowDBNull to False throws if any existing row already holds
                    ' DBNull in this column.
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            ''' <summary>
            ''' The object returned here stays usable after DataTable.Clear, because Clear removes
            ''' every row but leaves the columns in place. A local variable holding it can keep
            ''' indexing rows that are added later.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' Changing DataType through this object throws once the table holds data, so
                    ' any type change has to happen before rows are loaded.
                    Return Me.columnClearingFee
                End Get
            End Property
            
            ''' <summary>
            ''' Copy and Clone build new DataColumn objects for the new table. Passing this column
            ''' from the original table to a row of the copy throws ArgumentException, so code
            ''' working on the copy has to use the copy's own column property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
                Get
                    ' Renaming the column through this object also changes the element name that
                    ' DataSet XML serialization uses for it. XML written under the old name then
                    ' no longer maps to this column.
                    Return Me.columnStampDuty
                End Get
            End Property
            
            ''' <summary>
            ''' A DefaultValue set through this object fills the column only in rows created by
            ''' NewRow after the change, and existing rows keep what they hold. A default that
            ''' cannot be converted to the column's DataType throws when it is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting Expression on this column makes it computed and read-only, and any
                    ' later attempt to write a value to it through a row throws.
                    Return Me.columnOtherFee
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.RowFilter and DataTable.Select name this column by its ColumnName string,
            ''' not by this object. A plain comparison in such a filter leaves out rows holding
            ''' DBNull here, and only IS NULL or IsNull() reaches them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
                Get
                    ' Handlers of the table's ColumnChanging and ColumnChanged events receive the
                    ' affected column in DataColumnChangeEventArgs.Column. Comparing that against
                    ' this return value by reference picks out writes to this column without
                    ' matching names.
                    Return Me.columnVAT
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView sorted on this column places rows holding DBNull before all other values
            ''' in ascending order, and after them in descending order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATFColumn() As Global.System.Data.DataColumn
                Get
                    ' DataRow.IsNull with this object reads the row's default version, which
                    ' inside BeginEdit is the Proposed value. A check made during an edit
                    ' therefore sees a value that has not yet been committed by EndEdit.
                    Return Me.columnVATF
                End Get
            End Property
            
            ''' <summary>
            ''' Putting this column into the table's PrimaryKey makes its values unique and forces
            ''' AllowDBNull to False. The assignment throws if existing rows already hold duplicate
            ''' or DBNull values here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SalesTaxColumn() As Global.System.Data.DataColumn
                Get
                    ' ReadOnly on this property only prevents replacing the column object. Whether
                    ' row values can be written depends on the column's own ReadOnly flag.
                    Return Me.columnSalesTax
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Compute summing this column skips rows holding DBNull and can return
            ''' DBNull.Value rather than 0 when no row has a value. Test the result before
            ''' converting it to a number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransactionLevyColumn() As Global.System.Data.DataColumn
                Get
                    ' Reading row(column, DataRowVersion.Original) through this object throws
                    ' VersionNotFoundException for a row added since the last AcceptChanges. Such
                    ' a row has no Original values yet.
                    Return Me.columnTransactionLevy
                End Get
            End Property
            
            ''' <summary>
            ''' A value written here whose type differs from the column's DataType is converted by
            ''' the row. If it cannot be converted, the write throws ArgumentException and the row
            ''' keeps its previous value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRevChargeColumn() As Global.System.Data.DataColumn
                Get
                    ' ColumnMapping on this object decides whether the column is written as an
                    ' element, an attribute, simple content or not at all. Changing it alters the
                    ' XML shape of every row in the table.
                    Return Me.columnGSTRevCharge
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True on this column adds a UniqueConstraint to the table. The
            ''' assignment throws if current rows already share a value in this column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As Global.System.Data.DataColumn
                Get
                    ' Reading this column through a DataRow indexer returns DBNull.Value, not
                    ' Nothing, when the row holds no value. Callers comparing the result with
                    ' Nothing will miss those rows.
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            ''' <summary>
            ''' RejectChanges returns this column of a modified row to its Original value and
            ''' removes an added row entirely. Values read through this object before that call may
            ''' not match those read after it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeFCColumn() As Global.System.Data.DataColumn
                Get
                    ' MaxLength takes effect only on a string column. Writing a longer string
                    ' through a row then throws rather than truncating.
                    Return Me.columnCustodianFeeFC
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Remove throws when this column takes part in a constraint or a relation, so
            ''' those have to be dropped before the column can be removed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Ordinal shifts when columns are removed ahead of this one or when SetOrdinal
                    ' moves it. Row access through the object returned here does not shift, unlike
                    ' access by integer position.
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            ''' <summary>
            ''' When rows come from a DataAdapter's Fill or from DataTable.Load, result columns are
            ''' matched to this one by ColumnName through any mappings. A source name that does not
            ''' match leaves this column empty, and under the default MissingSchemaAction it adds a
            ''' new column instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustDebitGLColumn() As Global.System.Data.DataColumn
                Get
                    ' Caption defaults to ColumnName and only changes what bound controls display.
                    ' Changing it leaves row access and XML element names alone.
                    Return Me.columnCustDebitGL
                End Get
            End Property
            
            ''' <summary>
            ''' DataSet.Merge and DataTable.Merge line up incoming columns with this one by
            ''' ColumnName, not by object. Merged values land in this column only where the names
            ''' agree.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCreditGLColumn() As Global.System.Data.DataColumn
                Get
                    ' Each DataColumn has its own ExtendedProperties collection. Entries added
                    ' through this object stay with the column and are written into the XML schema
                    ' by WriteXmlSchema.
                    Return Me.columnCustCreditGL
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowCollection.Find searches only by the table's PrimaryKey and throws
            ''' MissingPrimaryKeyException when none is set. A lookup on this column alone goes
            ''' through Select or a DataView instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustSettleIDColumn() As Global.System.Data.DataColumn
                Get
                    ' DataView.Find and FindRows with values for this column work only when the
                    ' view's Sort names it, and they throw when the view has no Sort.
                    Return Me.columnCustSettleID
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds strings, comparisons on it in Select, RowFilter and unique
            ''' checks follow the table's CaseSensitive setting. That setting is False unless
            ''' changed, so values that differ only in case count as equal there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Inside BeginEdit, values written to this column are held as the Proposed version.
            ''' CancelEdit discards them and EndEdit makes them Current.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettFlag
                End Get
            End Property
            
            ''' <summary>
            ''' AcceptChanges makes this column's current value the new Original value and sets
            ''' RowState to Unchanged. After that, GetChanges no longer reports the earlier edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation that uses this column as a parent or child key needs the column on
            ''' the other side to have the same DataType. Creating the relation throws when the
            ''' types differ.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrialBalanceRefColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrialBalanceRef
                End Get
            End Property
            
            ''' <summary>
            ''' A ForeignKeyConstraint on this column, while EnforceConstraints is True, makes a
            ''' write throw when the new value has no match in the parent column. DBNull is still
            ''' accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Another column's Expression can refer to this one by its ColumnName. A write here
            ''' then changes that computed value for the same row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEvtDeclareIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEvtDeclareID
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds DateTime values, DateTimeMode controls how they are written to
            ''' and read from XML. Once the table has rows, it can only switch between Unspecified
            ''' and UnspecifiedLocal, and any other change throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapProcDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapProcDate
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds DateTime values, date literals for it in RowFilter and Select
            ''' expressions are written between # signs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProcessDate
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds Boolean values, a RowFilter compares it with True or False.
            ''' Rows holding DBNull match neither.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrossTradeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrossTrade
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContraTradeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContraTrade
                End Get
            End Property
            
            ''' <summary>
            ''' SetColumnError with this object attaches error text to this column of one row. That
            ''' row's HasErrors then becomes True, and GetColumnsInError includes this column until
            ''' ClearErrors runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml omits this column's element for rows holding DBNull, and ReadXml leaves the
            ''' column DBNull when the element is absent, so the two states stand for each other
            ''' across a round trip.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' DataRow.ItemArray reads and writes values by Ordinal, not through this object, so
            ''' code using it depends on where this column sits. Assigning an array longer than the
            ''' column count throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' Between BeginLoadData and EndLoadData, constraint checks and index upkeep for writes
            ''' to this column are suspended. Any violation surfaces as a ConstraintException at
            ''' EndLoadData rather than at each write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshRollOverFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCshRollOverFlag
                End Get
            End Property
            
            ''' <summary>
            ''' LoadDataRow takes its values in Ordinal order, so this column's slot is its
            ''' position. When a primary key is set, it updates a row with a matching key instead of
            ''' adding a new one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortSellStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShortSellStatus
                End Get
            End Property
            
            ''' <summary>
            ''' The table's DefaultView is one shared object. Setting its Sort or RowFilter on this
            ''' column changes what every control bound to DefaultView shows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' HasVersion(DataRowVersion.Proposed) is True only while a row is in edit. Reading
            ''' this column's Proposed value at any other time throws VersionNotFoundException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.ToTable with a list of column names builds a new table holding only those
            ''' columns. This column appears there only if its ColumnName is listed, and then as a
            ''' different DataColumn object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Controls bound to this column through a DataView or BindingSource name it by
            ''' ColumnName as the data member. A rename breaks that binding at run time, while code
            ''' using this property keeps working.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' A column Expression in this table can use IsNull(name, replacement) on this column
            ''' to supply a value for rows holding DBNull. The plain name alone yields DBNull for
            ''' those rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' A write to this column turns an Unchanged row into Modified, and GetChanges then
            ''' includes it. An Added row stays Added after the same write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' CreateDataReader returns this column's values at its Ordinal under its ColumnName,
            ''' and GetValue gives DBNull.Value for rows without a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixedRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFixedRate
                End Get
            End Property
            
            ''' <summary>
            ''' Select with this column in its sort string returns a new array in that order on
            ''' every call. The order of the table's own Rows collection does not change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFloatRate
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.IndexOf with this object returns its Ordinal, or -1 once the column is no
            ''' longer part of the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' The Table property of the returned object points back to this table. Adding the same
            ''' object to another table's Columns throws ArgumentException, because a column belongs
            ''' to only one table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            ''' <summary>
            ''' With EnforceConstraints False on the DataSet, writes to this column can break unique
            ''' or foreign-key rules for a while. Setting it back to True rechecks every row and
            ''' throws ConstraintException if any row still breaks them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DayCountBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDayCountBasis
                End Get
            End Property
            
            ''' <summary>
            ''' If this table is the parent side of a DataRelation, expressions in the child table
            ''' reach this column as Parent.ColumnName, which means by name rather than through this
            ''' object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecondCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' A row made by NewRow stays Detached until Rows.Add. Values written here before that
            ''' are kept, and the row joins the table as Added with them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValCode
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is Decimal, values keep every digit written. If it is Double, decimal
            ''' fractions are stored in binary and can differ slightly, which matters when comparing
            ''' sums with =.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MstWSPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMstWSPrice
                End Get
            End Property
            
            ''' <summary>
            ''' A write to this column raises ColumnChanging before storing anything. A handler can
            ''' replace e.ProposedValue, and the row then stores that value instead of the one
            ''' written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFixedRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecFixedRate
                End Get
            End Property
            
            ''' <summary>
            ''' An exception thrown from a ColumnChanging handler for this column propagates out of
            ''' the write, and the row keeps its prior value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Clone copies this column's settings, such as DataType, AllowDBNull and
            ''' DefaultValue, into a new column but copies no rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDerType
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges returns Nothing rather than an empty table when no row has changed, so
            ''' code reading this column from its result has to check for Nothing first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            ''' <summary>
            ''' Delete on an Added row removes it at once, while on other rows it only marks them
            ''' Deleted. In both cases this column can no longer be read through the Current
            ''' version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnderlyingAssetColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnderlyingAsset
                End Get
            End Property
            
            ''' <summary>
            ''' A Deleted row still exposes this column through row(column,
            ''' DataRowVersion.Original). That is how its last accepted value can be read before
            ''' AcceptChanges removes the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' Merge with preserveChanges set to True keeps the current value of this column in
            ''' locally changed rows and updates only their Original version from the incoming data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SellYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSellYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Writing DBNull.Value to this column clears it, after which IsNull returns True. If
            ''' AllowDBNull is False, the same write throws NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortYTM
                End Get
            End Property
            
            ''' <summary>
            ''' A loop over Item from 0 to Count - 1 that converts this column to a number must skip
            ''' rows holding DBNull. Converting DBNull.Value to a numeric type throws
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseMasterUnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseMasterUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' SetAdded and SetModified change RowState only for an Unchanged row and throw
            ''' InvalidOperationException otherwise. Neither touches this column's values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettModeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettMode
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is a key of a DataRelation, GetChildRows and GetParentRow match on
            ''' its values. Changing it moves the row to a different parent or child set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCTranNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCTranNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is the parent side of a ForeignKeyConstraint whose UpdateRule is
            ''' Cascade, a change here is copied into the matching child rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetInvAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetInvAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Duplicate values in this column are allowed unless Unique is set or the column is
            ''' part of the primary key. A Select on it can therefore return more than one row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SellParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSellParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml in XmlWriteMode.DiffGram records both the Current and Original values of
            ''' this column for modified rows. Reading that DiffGram back restores RowState as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshTrnAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCshTrnAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml without DiffGram writes only current values. The Original values of this
            ''' column and each row's state are not in that output.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelAveFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelAveFlag
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.TableNewRow fires inside NewRow before anything is written to this column.
            ''' A handler there can set starting values for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ZeroRatePriceOKColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnZeroRatePriceOK
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            ''' <summary>
            ''' AcceptChanges on a row that is in edit calls EndEdit first, so Proposed values of
            ''' this column become Current before they are accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecalcTranColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecalcTran
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPFrCharRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPFrCharRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPFrCharAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPFrCharAmt
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnChanged fires after the value is stored. Writing this same column again inside
            ''' that handler raises the event again and can recurse without end.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Remove takes the row out at once without a Deleted state, so its values in this
            ''' column never appear in GetChanges. Delete, by contrast, keeps them reachable as
            ''' Original.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Clear is not recorded as deletions, so GetChanges afterwards reports
            ''' nothing for the values this column held.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView whose RowStateFilter is OriginalRows shows this column's Original values,
            ''' including those of Deleted rows. The default CurrentRows filter shows current values
            ''' of rows that are not deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServiceFee
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView's RowFilter on this column is re-applied when a row value changes, so a
            ''' row can drop out of a filtered view right after a write here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReleaseControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReleaseControl
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView sorted on this column keeps its index in step with every write, which
            ''' adds cost to bulk updates. BeginLoadData suspends that upkeep until EndLoadData.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HWMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHWM
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Add with a new column that has the same ColumnName as this one throws
            ''' DuplicateNameException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable allows concurrent reads, but callers writing this column from several
            ''' threads at once must hold a lock around those writes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalCommColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalComm
                End Get
            End Property
            
            ''' <summary>
            ''' Count and Item, which follow, work on the Rows collection rather than on any column.
            ''' They count and return rows whether or not this column holds a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapValue
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from the designer property grid and has no effect on
            ''' code access. Count passes Rows.Count through and does no filtering of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the Rows collection, including rows marked Deleted that
                    ' AcceptChanges has not yet removed, so the number does not drop after a
                    ' Delete until changes are accepted. Rows made with NewRow but never added are
                    ' not counted. An empty table gives 0.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default lets callers write table(i) instead of table.Item(i). ReadOnly only means a
            ''' different row cannot be placed at a position. The returned object is the row held by
            ''' the table, so setting its fields changes this table and that row's RowState.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionTrnGetTrnMstExtRow
                Get
                    ' Rows(index) accepts 0 through Count - 1 and throws IndexOutOfRangeException
                    ' for any other value, including every index on an empty table. Rows come back
                    ' in collection order, not in the order of any DataView sort or filter. A row
                    ' marked Deleted is still returned here, and reading its current values then
                    ' throws DeletedRowInaccessibleException, so loops that can meet deleted rows
                    ' should check RowState first. The CType assumes every row in this table is a
                    ' pvLorvoVexPositionTrnGetTrnMstExtRow; a row of any other type raises
                    ' InvalidCastException here instead of returning Nothing.
                    Return CType(Me.Rows(index),pvLorvoVexPositionTrnGetTrnMstExtRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
