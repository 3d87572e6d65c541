Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these getters when Just My Code is
            ''' on, so a breakpoint is needed to stop inside one. Each getter does no lookup or
            ''' validation: it hands back the field, so callers get Nothing if the field was never
            ''' assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As System.Data.DataColumn
                Get
                    ' Use this reference rather than a column name string with the row indexer or
                    ' in Select and Compute expressions. A misspelt name then fails at compile
                    ' time instead of at run time.
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' ReadOnly only stops callers from replacing the reference. The DataColumn it returns
            ''' is the live column, so setting its Caption, DefaultValue or AllowDBNull through it
            ''' changes that column for every row and every caller of this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As System.Data.DataColumn
                Get
                    ' While the field is unchanged, each call returns the same object. A caller
                    ' can cache it in a local, or compare it with Is against e.Column in a
                    ' ColumnChanging handler to react to this one column only.
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing a row with this reference skips the name lookup that the string form
            ''' row("DevCostFC") repeats on every call, which matters inside loops over many rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As System.Data.DataColumn
                Get
                    ' The row indexer returns Object. In a caller file that has Option Strict Off,
                    ' as this one does, assigning that value straight to a numeric variable
                    ' converts it at run time, and a DBNull value makes the conversion throw
                    ' InvalidCastException, so test row.IsNull with this column first.
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' row(StatusColumn, DataRowVersion.Original) gives the value as it stood at the last
            ''' AcceptChanges. A row still in the Added state has no original version, and the call
            ''' throws VersionNotFoundException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As System.Data.DataColumn
                Get
                    ' StatusColumn.ColumnName gives the string that RowFilter, Select and Sort
                    ' need. Reading it from the column keeps those strings in step if ColumnName
                    ' is changed at run time.
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowVersion.Proposed for this column exists only between BeginEdit and EndEdit or
            ''' CancelEdit. Asking for it outside an edit throws VersionNotFoundException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As System.Data.DataColumn
                Get
                    ' A DataColumn taken from any other table, including a Clone or Copy of this
                    ' one, is a different object. Using it to index this table's rows throws
                    ' ArgumentException even when the names match.
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' Merge and Load from a data reader match columns by ColumnName, not by this
            ''' reference. Renaming the column at run time breaks those matches, while code that
            ''' indexes with the reference keeps working.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As System.Data.DataColumn
                Get
                    ' ItemArray lists values in Ordinal order, so index it with
                    ' BookValue1IntColumn.Ordinal rather than a fixed number. SetOrdinal, or
                    ' removing an earlier column, shifts that position.
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' SetColumnError(MarketValueSCColumn, text) flags only this column and makes both
            ''' row.HasErrors and the table's HasErrors True. GetColumnError returns the text until
            ''' ClearErrors is called.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As System.Data.DataColumn
                Get
                    ' Compute("Sum(" & MarketValueSCColumn.ColumnName & ")", filter) totals this
                    ' column over the matching rows. When no row matches, the result is
                    ' DBNull.Value rather than zero, so check for it before converting.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' Setting AllowDBNull to False through this reference throws DataException if any row
            ''' already holds DBNull in this column. Setting Unique to True throws if two rows share
            ''' a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue fills this column in rows made by NewRow. Changing it later leaves the
            ''' values already stored in existing rows as they are.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' DataType can be changed only while the column holds no data. Once rows hold values
            ''' here, setting DataType throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' The column's own ReadOnly flag is separate from this property being ReadOnly. If
            ''' that flag is True, assigning row(ExchgRateColumn) on a row already in the table
            ''' throws ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' In a ColumnChanging handler that tests e.Column Is UnrealisedGainsStockColumn,
            ''' replacing e.ProposedValue changes what gets stored. Throwing from the handler stops
            ''' the assignment.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnChanged fires after the value is stored. Assigning this same column again from
            ''' inside that handler raises both column events again, so a handler that writes back
            ''' needs a guard against endless recursion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' row.IsNull(CRGainsStockColumn) tests the current value. The overload IsNull(column,
            ''' DataRowVersion.Original) tests the original value and follows the same
            ''' VersionNotFoundException rule for Added rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping on this column decides how WriteXml emits it. Element is the default,
            ''' Attribute places the value on the row element, and Hidden leaves the column out of
            ''' the output.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' Caption defaults to ColumnName until it is set, so grids that show Caption display
            ''' the raw name until one is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView Sort string takes column names, each optionally followed by ASC or DESC,
            ''' separated by commas.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' In Select, RowFilter and Compute strings, names with spaces or other special
            ''' characters must be wrapped in square brackets. Wrapping ColumnName in brackets when
            ''' building a string works for every name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTIncome
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning this column on a row marked Deleted throws
            ''' DeletedRowInaccessibleException, just as reading it does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            ''' <summary>
            ''' A value of another type is converted to the column's DataType when stored. A value
            ''' that cannot be converted, such as non-numeric text for a numeric column, throws
            ''' ArgumentException naming the column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            ''' <summary>
            ''' RejectChanges restores this column, and every other column, to the Original values.
            ''' Rows still in the Added state are removed instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges copies the changed rows into a new table with new DataColumn objects, so
            ''' this reference cannot index that result's rows. Look the column up there by
            ''' ColumnName.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' Select(filter) looks only at CurrentRows by default, so Deleted rows are skipped.
            ''' Pass DataViewRowState.Deleted to reach them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' MaxLength applies only to string columns, and -1 means no limit. Storing a longer
            ''' string throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is given an Expression, it becomes computed and read-only, and
            ''' assigning it on a row then throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Remove throws ArgumentException if a constraint or another column's
            ''' Expression uses this column. Columns.CanRemove checks that first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.IndexOf with this reference returns -1 once the column is no longer in the
            ''' table, and the column's Table property is then Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Reading this column from a row made by NewRow but not yet added returns its proposed
            ''' value, which starts as the column's DefaultValue.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' BeginLoadData suspends notifications, index upkeep and constraint checks during bulk
            ''' loads. EndLoadData turns them back on and throws ConstraintException if any row
            ''' broke a constraint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' AcceptChanges copies each row's current value into its Original version, so the
            ''' Original version of this column then matches the current value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' To clear this value, assign DBNull.Value. Reading it back then gives DBNull.Value,
            ''' and IsNull reports True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' Entries added to this column's ExtendedProperties are written into the schema by
            ''' WriteXmlSchema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView with RowStateFilter set to ModifiedOriginal shows the old values of
            ''' edited rows, including the old value of this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.ToTable(True, DRAmortAccreColumn.ColumnName) builds a new table holding
            ''' only the distinct values of this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Columns(name) returns Nothing for an unknown name instead of throwing, which is one
            ''' more reason to index rows with this reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Find throws MissingPrimaryKeyException when the table has no PrimaryKey, so it
            ''' cannot look rows up by this column unless the column is part of the key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Adding a column to PrimaryKey sets its AllowDBNull to False. A key made of one
            ''' column also sets Unique to True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' String comparisons on this column in Select and RowFilter follow the table's
            ''' CaseSensitive and Locale settings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' In a LIKE filter on this column, the wildcards * and % are accepted only at the
            ''' start or end of the pattern. A wildcard in the middle is rejected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As System.Data.DataColumn
                Get
                    ' The trailing _c is part of the column's name and should be kept as written.
                    ' The same applies to the lower-case prefixes on the q, va, i and f columns
                    ' above and below.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' row.Field(Of T)(ExFaceValueColumn) returns Nothing for DBNull when T is a nullable
            ''' type. With a non-nullable T, a DBNull value throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' row.SetField(ExPreAcqColumn, value) stores DBNull when value is Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation that uses this column as a child column needs a parent column with
            ''' the same DataType, or creating the relation throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            ''' <summary>
            ''' A ForeignKeyConstraint on this column checks each assigned value against the parent
            ''' table while EnforceConstraints is True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As System.Data.DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' Numeric literals in filter strings that compare against this column are parsed with
            ''' the invariant culture, so they always use a period as the decimal separator.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As System.Data.DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            ''' <summary>
            ''' Boolean literals in filter strings are written as True and False, without quotes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' Date literals in filter strings go between # signs and use month/day/year order
            ''' regardless of the thread culture.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Count counts the DataColumns, such as this one. The Count property below
            ''' counts rows instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FoFVColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFoFV
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps Count out of property grids and designer binding lists, so
            ''' the row count is not offered as a bindable field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' DataTable itself has no Count member, so this is the only short form. It
                    ' counts every row in Rows, including rows marked Deleted that have not yet
                    ' been accepted. For example, with 5 accepted rows, deleting one leaves Count
                    ' at 5 until AcceptChanges, after which it is 4. A row that was added and
                    ' never accepted is removed at once when deleted, so it drops out of the count
                    ' immediately.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default lets callers write table(i) to get a typed row without casting. The index is
            ''' zero-based and follows the current order of Rows, not any view or sort. With Count =
            ''' 3, indexes 0 to 2 are valid, and 3 or -1 makes Rows throw IndexOutOfRangeException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
                Get
                    ' CType throws InvalidCastException if the row at this index is not of the
                    ' typed row class. A row marked Deleted is still returned here, and reading
                    ' its current values throws DeletedRowInaccessibleException, so check RowState
                    ' before reading when deletes are pending.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These events use their own handler type and are separate from DataTable's
            ''' RowChanging, RowChanged, RowDeleting and RowDeleted events. A handler attached to
            ''' one of these does not receive the base events, and the reverse is also true.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChanging As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' Changed uses the same delegate type as Changing, so one method can handle both, and
            ''' a single Handles clause may list both events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChanged As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' The event is declared without Custom, so Visual Basic supplies AddHandler and
            ''' RemoveHandler itself. RaiseEvent does nothing when no handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeleting As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' While a handler stays attached, the table holds a reference to the handler's object.
            ''' Detach it with RemoveHandler when a short-lived listener is done, or that object
            ''' stays reachable as long as the table does.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeleted As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already be in any table.
            ''' Passing Nothing throws ArgumentNullException. A row that already belongs to this
            ''' table or another one throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
                ' Adding sets the row's state to Added and raises the base DataTable's RowChanging
                ' and RowChanged with the Add action. If the row breaks a constraint, for example
                ' a null in a column that disallows nulls or a duplicate key, the call throws and
                ' the row is not added.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
