Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetFoUTFTranApprovalByTradeDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetFoUTFTranApprovalByTradeDateRow)
            
            ''' <summary>
            ''' Builds an empty table that copies the table-level settings of another DataTable.
            ''' Columns, rows and constraints are not copied here: only the name, the three settings
            ''' below when they differ from the source's DataSet, the prefix and the minimum
            ''' capacity. The source table must belong to a DataSet, because the comparisons below
            ''' read table.DataSet without checking it; a free-standing table makes this constructor
            ''' throw a NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The base constructor leaves this table with no columns and no DataSet, so every
                ' setting below starts from the DataTable defaults.
                MyBase.New
                ' The name is copied every time because the owning DataSet finds its tables by
                ' name. A mismatch leaves this table detached from the name the rest of the
                ' dataset uses.
                Me.TableName = table.TableName
                ' CaseSensitive is set only when the source overrides its DataSet. A table that
                ' has not set CaseSensitive itself follows its DataSet, so copying a value that
                ' matches the DataSet would pin it and stop it following later changes to the
                ' DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' Worked case: the source DataSet has CaseSensitive False and the source table
                    ' has True, so the test is True and this table is pinned to True. With both
                    ' False nothing is assigned, and this table keeps the False default until it
                    ' joins a DataSet and follows it.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, not by reference, so two separate
                ' CultureInfo objects for the same culture count as equal and nothing is copied.
                ' As with CaseSensitive, copying only a differing locale keeps the DataSet's
                ' culture in force for string comparison and sorting in the usual case.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Worked case: a DataSet culture named fr-FR and a table culture named de-DE
                    ' give different strings, so this table takes the source table's CultureInfo
                    ' object itself. With both named fr-FR the assignment is skipped, and string
                    ' comparison here follows whichever DataSet this table later joins.
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule. A table whose namespace matches its DataSet
                ' keeps inheriting it, which keeps the XML written for the table in the DataSet's
                ' namespace unless the source deliberately differed.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Worked case: if the DataSet's namespace string is A and the table's is B,
                    ' this table is given B. If both are A, nothing is assigned, and reading
                    ' Namespace on this table then returns the namespace of whatever DataSet it
                    ' joins.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without a comparison because neither is
                ' inherited from the DataSet. MinimumCapacity only sizes the initial row storage,
                ' so a wrong value changes memory use, not the data.
                Me.Prefix = table.Prefix
                ' MinimumCapacity defaults to 50 in DataTable, so a source left at its default
                ' passes 50 across. The value is read from a live table, so it is already one the
                ' setter accepts, and the setter rejects negative numbers.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Rebuilds the table from a serialization stream. The base constructor restores the
            ''' table from info. The typed column fields below are not part of that stream, so
            ''' InitVars has to run afterwards. The order matters: calling InitVars before
            ''' MyBase.New would run against a table that has not yet been restored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' If the stream is malformed or does not describe this table, the exception leaves
                ' the constructor before InitVars runs, so the caller never receives a partly
                ' built table.
                MyBase.New(info, context)
                ' If this call is removed, a deserialized table still holds its data, but every
                ' typed column property below can return Nothing, and code that indexes rows by
                ' those columns then fails.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns a cached field instead of looking the column up by
            ''' name, so renaming a column in the schema does not break callers that go through
            ''' these properties. The same DataColumn instance is returned on every call, and
            ''' indexing a row with it skips the name lookup that row("qUTFTrnID") performs. A
            ''' property returns Nothing whenever its field has not been assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter only reads the field, so calling it once per row inside a loop
                    ' costs little more than holding the column in a local variable.
                    Return Me.columnqUTFTrnID
                End Get
            End Property
            
            ''' <summary>
            ''' Pass this column to row(column, DataRowVersion.Original) to read the value as last
            ''' accepted. A row added since the last AcceptChanges has no Original version, and that
            ''' read throws VersionNotFoundException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFOrderIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFOrderID
                End Get
            End Property
            
            ''' <summary>
            ''' For Select or RowFilter strings, build the filter from qTrnCodeColumn.ColumnName so
            ''' the text follows the schema name. Inside a filter, a column name that holds spaces
            ''' or operator characters must be wrapped in square brackets.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            ''' <summary>
            ''' String filters and sorts on this column follow this table's CaseSensitive and
            ''' Locale, which the copy constructor above may leave inherited from the DataSet. With
            ''' CaseSensitive False, a filter value ABC also matches abc.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView sorts on this column when its Sort string holds the ColumnName,
            ''' optionally followed by DESC. In ascending order, rows holding DBNull here come
            ''' before every row with a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' When a cell in this column changes, ColumnChanging and ColumnChanged pass this same
            ''' DataColumn instance as e.Column, so a handler can test e.Column Is qAgentCodeColumn
            ''' instead of comparing names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing a row of a different table with this DataColumn throws ArgumentException,
            ''' even when that table has a column of the same name, because DataRow requires the
            ''' column to belong to its own table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCampaignCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCampaignCode
                End Get
            End Property
            
            ''' <summary>
            ''' Use row.IsNull(qChargeCodeColumn) to test for an empty cell. An empty cell holds
            ''' DBNull.Value, so the VB test row(column) Is Nothing is False for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qChargeCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqChargeCode
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds DateTime values, a date literal for it in a Select or RowFilter
            ''' string goes between # signs. The literal is read in invariant month/day/year order,
            ''' not in the table's Locale.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            ''' <summary>
            ''' ValueDateColumn.DataType reports the .NET type the schema gives this column. Casts
            ''' of its values must match that type, and DirectCast to any other type throws
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' NewRow starts each row with this column's DefaultValue, which is DBNull unless the
            ''' schema sets one. A row added without assigning this column therefore stores DBNull
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpSettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpSettleDate
                End Get
            End Property
            
            ''' <summary>
            ''' When the table is written with WriteXml, a DBNull cell in this column is left out of
            ''' the row's element. A reader of that XML finds no element for the column, not an
            ''' empty one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            ''' <summary>
            ''' If the schema gives this string column a MaxLength, assigning a longer value throws
            ''' ArgumentException at the assignment itself, before any later save.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleMethod
                End Get
            End Property
            
            ''' <summary>
            ''' row.SetColumnError(qBankAccNoColumn, text) attaches a message to this cell.
            ''' GetColumnsInError then returns this same DataColumn, and ClearErrors removes the
            ''' message.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' If AllowDBNull is False for this column, assigning DBNull.Value on a row already in
            ''' the table throws NoNullAllowedException. A new row that still holds DBNull here
            ''' fails the same check at Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' If the schema puts a unique constraint on this column, a duplicate value throws
            ''' ConstraintException while the DataSet's EnforceConstraints is on. With it off, the
            ''' check waits until EnforceConstraints is set back to True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReconKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReconKey
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Merge matches incoming columns by ColumnName, so this column receives data
            ''' through Merge only when the source table uses the same name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOrderCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal is this column's position in ItemArray, so
            ''' row.ItemArray(OrderUnitColumn.Ordinal) gives the same value as row(OrderUnitColumn).
            ''' The ordinal moves if a column is inserted or removed before this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOrderUnit
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Compute accepts this column's ColumnName inside an aggregate such as Sum,
            ''' together with a filter string. The result comes back as Object and needs a cast, and
            ''' a DBNull check, before use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOrderProceed
                End Get
            End Property
            
            ''' <summary>
            ''' A value assigned through this column is converted to the column's DataType. A string
            ''' that cannot be converted throws ArgumentException, and the message names the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderExRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOrderExRate
                End Get
            End Property
            
            ''' <summary>
            ''' If the schema sets an Expression on this column, its values are computed and the
            ''' column is ReadOnly. Assigning a value then throws ReadOnlyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit, row(TranUnitColumn, DataRowVersion.Proposed) gives
            ''' the pending value while Current still holds the old one. CancelEdit drops the
            ''' proposed value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranUnit
                End Get
            End Property
            
            ''' <summary>
            ''' After a change and before AcceptChanges, the Original and Current versions of this
            ''' cell differ, and reading both is how code finds the old and new value. RejectChanges
            ''' puts the Original value back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.ToTable can copy this column alone into a new table when given its
            ''' ColumnName. The new column keeps the same DataType but is a different DataColumn
            ''' instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranCost
                End Get
            End Property
            
            ''' <summary>
            ''' This DataColumn belongs to this table. If it is removed from Columns, the cached
            ''' field still returns it, but its Table becomes Nothing, and indexing a row with it
            ''' throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Adding this same DataColumn instance to another table's Columns throws
            ''' ArgumentException, because a column can belong to only one table. Clone the table or
            ''' create a new DataColumn instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetInvAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetInvAmt
                End Get
            End Property
            
            ''' <summary>
            ''' When Caption is not set, it returns ColumnName, so a grid bound to this table shows
            ''' the column name as the header.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontRate
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping decides how WriteXml writes this column. The default writes it as a
            ''' child element. Attribute, SimpleContent or Hidden change that if the schema sets
            ''' them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            ''' <summary>
            ''' Filter strings and Columns lookups must use this column's name exactly as the schema
            ''' spells it. A name lookup tolerates a difference in case, but not a different
            ''' sequence of letters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            ''' <summary>
            ''' HasVersion(DataRowVersion.Original) is False for an Added row, so test it before a
            ''' change report reads this column's Original value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRebateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontRebate
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Find can search by this column only if the column is part of PrimaryKey, and
            ''' with no key at all it throws MissingPrimaryKeyException. Otherwise, Select with a
            ''' filter on its ColumnName finds rows by value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCharges
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges returns a new table whose columns are different instances. This
            ''' DataColumn cannot index the result's rows, so use that table's own column property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTAmount
                End Get
            End Property
            
            ''' <summary>
            ''' Once the table holds rows, this column's DataType can no longer be changed. Setting
            ''' it then throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            ''' <summary>
            ''' If the schema sets AutoIncrement on this column, each added row takes the next value
            ''' from AutoIncrementSeed and AutoIncrementStep. Seed 1 and step 1 give 1, 2 and 3 to
            ''' three rows added in turn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning a cell the value it already holds still moves an Unchanged row to
            ''' Modified. Detect a real change in this column by comparing the Original and Current
            ''' versions, not by RowState alone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            ''' <summary>
            ''' With DataSetExtensions, row.Field(Of T)(CommAdjColumn) returns Nothing for a DBNull
            ''' cell when T is a Nullable type. That removes the need for a separate IsNull test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCommAdj
                End Get
            End Property
            
            ''' <summary>
            ''' If T is a non-nullable value type, Field(Of T) on a DBNull cell in this column
            ''' throws InvalidCastException, the same failure that a plain CType gives.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwitchFee
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnChanging runs before the value is stored. A handler that throws there leaves
            ''' this cell at its old value, and the exception reaches the code that made the
            ''' assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransferFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTransferFee
                End Get
            End Property
            
            ''' <summary>
            ''' Removing this column from Columns throws ArgumentException while a constraint, a
            ''' relation or an expression column still refers to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is numeric, a DataView sort compares values, not their text, so 9
            ''' sorts before 10. A string column would put 10 first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Select returns an array snapshot, so rows added afterwards are not in it. A DataView
            ''' filtered on this column's ColumnName reflects later additions and changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThirdPartyRefIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnThirdPartyRefId
                End Get
            End Property
            
            ''' <summary>
            ''' In a RowFilter, string values go in single quotes, and a quote inside the value must
            ''' be doubled. The value a'b is written 'a''b'.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EPFTransactionCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEPFTransactionCode
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is Boolean, filter strings compare it with true or false written
            ''' without quotes. A DBNull cell matches neither comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReleaseControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReleaseControl
                End Get
            End Property
            
            ''' <summary>
            ''' A filter string finds empty cells in this column with the name followed by IS NULL,
            ''' or with IsNull(name, replacement) to substitute a value before comparing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FullRedemptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFullRedemption
                End Get
            End Property
            
            ''' <summary>
            ''' A LIKE filter on this column accepts * or % only at the start or end of the pattern.
            ''' A wildcard in the middle makes the filter throw when it is parsed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' A row changed only in this column moves to Modified. AcceptChanges returns it to
            ''' Unchanged, and the Original value then equals the new one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploaded
                End Get
            End Property
            
            ''' <summary>
            ''' Text in this column is ordinary row data. RowError and SetColumnError keep their
            ''' messages apart from it, so setting either one never changes this column's value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnErrDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Grouping rows with LINQ on Field(Of T) of this column puts every DBNull cell in a
            ''' single group keyed Nothing, when T is a reference type or a Nullable type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBreachIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBreachID
                End Get
            End Property
            
            ''' <summary>
            ''' row(qApprovalIDColumn) and row(ColumnName) return the same value. The column form
            ''' throws ArgumentException on another table's row, and the name form throws
            ''' ArgumentException when no column has that name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qApprovalIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqApprovalID
                End Get
            End Property
            
            ''' <summary>
            ''' CType(row(ApprovedDateColumn), Date) throws InvalidCastException on a DBNull cell,
            ''' so guard the cast with IsNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ApprovedDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnApprovedDate
                End Get
            End Property
            
            ''' <summary>
            ''' To place rows with equal values here next to each other, give a DataView a Sort on
            ''' this column's ColumnName.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFGroupIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFGroupID
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.FindRows on a view sorted by this column returns every row with the given
            ''' value, and an empty array when none match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qOrderBreachIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqOrderBreachID
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is Boolean, a cell that was never set holds DBNull, and CBool of
            ''' DBNull throws InvalidCastException. Such a cell cannot be read as False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExcludeCostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExcludeCost
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Find on a view sorted by this column alone takes one value. With a sort on
            ''' more columns, Find needs one value for each, in sort order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView with ApplyDefaultSort orders rows by the primary key, not by this column.
            ''' Set Sort to this column's name to order rows by it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSContributeTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPRSContributeType
                End Get
            End Property
            
            ''' <summary>
            ''' An IN list compares this column with several values at once, such as the name
            ''' followed by IN ('a','b'). String values inside the list need quotes like any string
            ''' literal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwitchType
                End Get
            End Property
            
            ''' <summary>
            ''' The property and column names are spelled exactly as they appear in the schema.
            ''' Correcting the spelling here alone would leave the property returning a column whose
            ''' name no longer matches the one the rest of the schema uses.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwithcInPercColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwithcInPerc
                End Get
            End Property
            
            ''' <summary>
            ''' A Sort string can list several column names separated by commas, for example this
            ''' column's name first and another followed by DESC. The first listed column decides
            ''' the order first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptSendStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptSendStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Reading this column with DataRowVersion.Default gives the Proposed value during an
            ''' edit and Current otherwise, which is what reading without a version returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' LoadDataRow takes its values in column Ordinal order, so its array must hold this
            ''' column's value at DealerKeyInByColumn.Ordinal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Add with a value array also fills columns in Ordinal order. An array shorter
            ''' than Columns.Count leaves the remaining columns at their DefaultValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CancelDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelDate
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView with RowStateFilter set to Deleted exposes the Original values of deleted
            ''' rows. This column can therefore still be read for rows deleted since the last
            ''' AcceptChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CancelByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelBy
                End Get
            End Property
            
            ''' <summary>
            ''' Rows added between BeginLoadData and EndLoadData skip constraint and index work
            ''' until EndLoadData, which then checks this column's null and uniqueness rules in one
            ''' pass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Clear removes every row without marking any of them Deleted. No Original values
            ''' remain afterwards to show what this column held.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation built on this column requires the parent and child columns to have
            ''' the same DataType, and creating one throws when they differ.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCompanyID
                End Get
            End Property
            
            ''' <summary>
            ''' Locale affects values in this column only when they are compared or sorted. The
            ''' stored string is returned unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' Expression columns can read this column through its ColumnName, and their values
            ''' refresh when a cell here changes. An expression naming a column that does not exist
            ''' throws when the Expression is set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids. It has no effect at run
            ''' time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The count is Rows.Count, so it includes rows marked Deleted that have not
                    ' yet been removed by AcceptChanges. Rows created but never added are not
                    ' counted. A loop from 0 to Count - 1 can therefore meet deleted rows, and
                    ' reading their current values throws a DeletedRowInaccessibleException.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the row at a zero-based position in Rows. For a table with 3 rows, valid
            ''' indexes are 0, 1 and 2. An index below 0 or at Count or above throws from the Rows
            ''' indexer, not from this property. Positions shift when rows are removed, so an index
            ''' is not a stable key for a transaction; the ID columns above are the values to match
            ''' on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetFoUTFTranApprovalByTradeDateRow
                Get
                    ' CType throws an InvalidCastException if the row at this position is not a
                    ' pGetFoUTFTranApprovalByTradeDateRow. The cast adds no null check, so a row
                    ' that cannot be converted surfaces here rather than later.
                    Return CType(Me.Rows(index),pGetFoUTFTranApprovalByTradeDateRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
