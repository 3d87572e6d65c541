Imports System.Runtime.Serialization

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetFoUTFTranApprovalByTradeDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetFoUTFTranApprovalByTradeDateRow)
        
        ''' <summary>
        ''' Friend constructor that builds this typed table from another table. It copies only
        ''' table-level settings: name, case sensitivity, locale, namespace, prefix and minimum
        ''' capacity. Nothing in this body copies columns, constraints or rows from the source
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' The base constructor has to be the first statement. Every assignment below then
            ' overrides one of its defaults.
            MyBase.New
            ' The source table must not be Nothing; a Nothing argument fails here with
            ' NullReferenceException before the DataSet checks below are reached. The name is
            ' copied while this table belongs to no DataSet, so no duplicate-name check against
            ' another table applies yet; that check happens when the table is added to a DataSet's
            ' Tables collection, which finds tables by this name.
            Me.TableName = table.TableName
            ' The source table must belong to a DataSet. For a standalone table, table.DataSet is
            ' Nothing and this line throws NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Assigning CaseSensitive pins the value on this table, so it stops following the
                ' DataSet it later joins. For example, a source set to True inside a DataSet set
                ' to False gives this table True, and string comparisons in Select, Rows.Find,
                ' sorting and unique constraints then treat "ABC" and "abc" as different values.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture name, not by reference. Two separate
            ' CultureInfo objects for "en-US" therefore count as equal, and nothing is copied. A
            ' source of "de-DE" under an "en-US" DataSet is copied and pinned on this table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' The locale drives culture-sensitive comparison and sorting of string values in
                ' this table. When the culture names match, nothing is assigned, so the table
                ' takes whatever locale the DataSet it is added to supplies, even if that differs
                ' from the source DataSet's locale.
                Me.Locale = table.Locale
            End If
            ' The namespace follows the same rule as case sensitivity and locale: it is set only
            ' on a difference, so the inherited value is kept otherwise. VB string inequality
            ' treats Nothing and an empty string as equal, so that pair never triggers the copy.
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' The namespace becomes the XML namespace of this table's elements when the table
                ' or its DataSet is written with WriteXml or WriteXmlSchema, and ReadXml matches
                ' incoming elements against it. A value assigned here stays fixed even if the
                ' owning DataSet's namespace changes later.
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied with no comparison against the DataSet. They
            ' are always taken from the source table, whatever the owning DataSet holds.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is a hint for how many rows to reserve storage for. For example, a
            ' source value of 200 makes this table reserve space for 200 rows before any are
            ' added. It does not limit how many rows can be added.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The runtime reaches it through the serialization machinery
        ''' even though it is Protected, and derived classes can chain to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds the table state from info before anything else runs.
            ' InitVars must stay after it, so that it works against the restored table rather than
            ' an empty one.
            MyBase.New(info, context)
            ' Both parameters go to the base unchanged. Apart from the base restore, InitVars is
            ' the only work this constructor does, and it runs exactly once per deserialized
            ' table.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return stored fields directly instead of looking columns up by
        ''' name. Each one returns whatever its field currently holds, and returns Nothing if the
        ''' field has not been assigned. The DebuggerNonUserCode attribute makes the debugger step
        ''' over these members when only user code is being debugged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFTrnIDColumn() As Global.System.Data.DataColumn
            Get
                ' Callers use this column object for filters, sorts and relations, so renaming the
                ' column in the schema does not break code that goes through this property.
                Return Me.columnqUTFTrnID
            End Get
        End Property
        
        ''' <summary>
        ''' Each column property is ReadOnly, so callers cannot change which column it returns. The
        ''' returned DataColumn is still the live schema object, though: changing its Caption,
        ''' AllowDBNull, DefaultValue or MaxLength through it changes the table for every row and
        ''' every other caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFOrderIDColumn() As Global.System.Data.DataColumn
            Get
                ' Indexing a row with the column object, as in row(table.qUTFOrderIDColumn), skips
                ' the name lookup that row("qUTFOrderID") performs. The column must belong to the
                ' row's own table; a column taken from a different table makes the indexer throw
                ' ArgumentException.
                Return Me.columnqUTFOrderID
            End Get
        End Property
        
        ''' <summary>
        ''' Every property here returns the field whose name matches it. Because all of them are
        ''' typed DataColumn, the compiler does not catch a getter that returns the wrong field, so
        ''' when adding or editing a column, check that the property and its field agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                ' The getter does not check whether the field is set. A Nothing result passed on
                ' to a row indexer fails there with ArgumentNullException rather than here, which
                ' can make the source of the error harder to trace.
                Return Me.columnqTrnCode
            End Get
        End Property
        
        ''' <summary>
        ''' Column objects from these properties are what PrimaryKey, UniqueConstraint and
        ''' DataRelation take. For example, New DataColumn() {table.qFundCodeColumn} builds a
        ''' one-column key array that can be assigned to PrimaryKey.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Filter strings such as those passed to Select name columns by ColumnName, not
                ' through these properties. Building them from qStockCodeColumn.ColumnName keeps
                ' them valid after a rename; a literal name string is only checked when the filter
                ' is parsed at run time.
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.Sort takes the same names followed by ASC or DESC, for example
        ''' qAgentCodeColumn.ColumnName &amp; " DESC". When CaseSensitive is False, values that
        ''' differ only in letter case sort as equal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                ' A Nothing from this getter and an empty cell are different things. An empty cell
                ' holds DBNull.Value, which row.IsNull(qCampaignCodeColumn) tests without reading
                ' or converting the value.
                Return Me.columnqStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal on the returned column gives its position in Columns. It shifts when an earlier
        ''' column is removed, so keep the column object rather than the number when a reference has
        ''' to survive schema edits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Passing a DataRowVersion along with the column, as in row(qChargeCodeColumn,
                ' DataRowVersion.Original), reads the value as it was at the last AcceptChanges. A
                ' row that was added and never accepted has no Original version, and that read
                ' throws VersionNotFoundException.
                Return Me.columnqAgentCode
            End Get
        End Property
        
        ''' <summary>
        ''' Compute takes an aggregate expression built from these names plus a filter string. An
        ''' empty filter string includes every row, so Compute("Max(" &amp;
        ''' TradeDateColumn.ColumnName &amp; ")", "") evaluates over the whole table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCampaignCodeColumn() As Global.System.Data.DataColumn
            Get
                ' In a ColumnChanging or ColumnChanged handler, e.Column can be compared to
                ' ValueDateColumn with Is to react to one column only. That reference comparison
                ' holds only when this field and the event refer to the same DataColumn instance.
                Return Me.columnqCampaignCode
            End Get
        End Property
        
        ''' <summary>
        ''' DefaultValue set on the returned column applies only to rows created afterwards with
        ''' NewRow. Rows that already exist keep their current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qChargeCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Setting Expression on a returned column turns it into a computed column. Its
                ' values then come from the expression, and assigning a value to that column in a
                ' row fails.
                Return Me.columnqChargeCode
            End Get
        End Property
        
        ''' <summary>
        ''' A column's DataType cannot be changed once the table holds data in that column; the
        ''' attempt throws ArgumentException. Type changes therefore have to happen before rows are
        ''' filled or added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                ' Select returns an array snapshot of the matching rows. Later edits to values in
                ' TradeDateColumn do not re-run the filter on that array, unlike a DataView, which
                ' updates its contents as values change.
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
            Get
                ' Caption defaults to ColumnName and is what data-bound grids show as the header.
                ' Changing Caption on ValueDateColumn alters only display text; filters, sorts and
                ' row indexing by name are unaffected.
                Return Me.columnValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpSettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpSettleDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                ' Setting AllowDBNull to False on the returned column makes any later assignment
                ' of DBNull.Value throw NoNullAllowedException. If some row already holds a null
                ' in that column, the setting itself is refused with an exception.
                Return Me.columnSettleDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                ' MaxLength applies only to string columns, and -1 means no limit. Once a limit is
                ' set, assigning a longer string to qBankAccNoColumn in a row is rejected with an
                ' exception instead of being truncated.
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReconKeyColumn() As Global.System.Data.DataColumn
            Get
                ' Setting Unique to True on the returned column adds a UniqueConstraint to the
                ' table. The setting fails if duplicate values already exist, and afterwards any
                ' duplicate insert or update throws ConstraintException.
                Return Me.columnReconKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderCurr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderUnitColumn() As Global.System.Data.DataColumn
            Get
                ' ItemArray, LoadDataRow and Rows.Add with a value array all match values to
                ' columns by Ordinal. Reordering columns therefore changes which value lands in
                ' OrderUnitColumn for callers that pass arrays.
                Return Me.columnOrderUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderExRateColumn() As Global.System.Data.DataColumn
            Get
                ' SetColumnError(OrderExRateColumn, text) on a row attaches a message to one cell
                ' and sets that row's HasErrors. ClearErrors on the row removes it again.
                Return Me.columnOrderExRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranUnitColumn() As Global.System.Data.DataColumn
            Get
                ' Copy, Clone and GetChanges produce tables with their own DataColumn objects.
                ' TranUnitColumn from this table cannot index rows of such a copy; index those
                ' rows through the copy's own columns instead.
                Return Me.columnTranUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranCostColumn() As Global.System.Data.DataColumn
            Get
                ' Merge matches incoming columns by ColumnName, not by these objects. A column
                ' with the same name as TranCostColumn in the source table feeds its values into
                ' this one.
                Return Me.columnTranCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetInvAmtColumn() As Global.System.Data.DataColumn
            Get
                ' ColumnMapping on the returned column controls how WriteXml writes its values: as
                ' a child element, as an attribute, as element text, or not at all when it is set
                ' to Hidden.
                Return Me.columnNetInvAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgUpFrAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontRebateColumn() As Global.System.Data.DataColumn
            Get
                ' ExtendedProperties on the returned column can hold caller-defined key and value
                ' pairs. They travel with the schema, not with row values.
                Return Me.columnUpfrontRebate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankCharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
            Get
                ' A DataColumn belongs to at most one table. Adding the object returned here to
                ' another table's Columns throws ArgumentException, so create a new column with
                ' the same settings instead.
                Return Me.columnBaseCommAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwitchFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransferFeeColumn() As Global.System.Data.DataColumn
            Get
                ' After a Columns.Remove, the removed column's Table property becomes Nothing,
                ' while this getter still returns whatever its field holds. Check Table before use
                ' when schema edits are possible.
                Return Me.columnTransferFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCNetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCNetProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ThirdPartyRefIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThirdPartyRefId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPFTransactionCodeColumn() As Global.System.Data.DataColumn
            Get
                ' A DataTable supports concurrent reads from several threads, but any write,
                ' including a change to a cell in EPFTransactionCodeColumn, needs its own
                ' synchronization around all access.
                Return Me.columnEPFTransactionCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReleaseControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleaseControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FullRedemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullRedemption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
            Get
                ' A DataView built with a RowFilter on UploadedColumn reevaluates as values
                ' change. A row leaves the view as soon as its value stops matching, which can
                ' move the positions of other rows in the view.
                Return Me.columnUploaded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBreachIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBreachID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qApprovalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqApprovalID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovedDateColumn() As Global.System.Data.DataColumn
            Get
                ' Rows.Find needs PrimaryKey set from columns such as these; without a primary key
                ' it throws MissingPrimaryKeyException, and its key values must follow the
                ' PrimaryKey order.
                Return Me.columnApprovedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qOrderBreachIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqOrderBreachID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExcludeCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExcludeCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
            Get
                ' DataView.ToTable(True, SettleGroupColumn.ColumnName) returns a new table with
                ' one row per distinct value. Its columns are new objects, not this table's.
                Return Me.columnSettleGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRSContributeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRSContributeType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwitchType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwithcInPercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwithcInPerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RptSendStatusColumn() As Global.System.Data.DataColumn
            Get
                ' AutoIncrement on the returned column numbers new rows from AutoIncrementSeed in
                ' steps of AutoIncrementStep. For example, seed 1 and step 1 give 1, 2, 3, and it
                ' is meant for integer columns.
                Return Me.columnRptSendStatus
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
        Public ReadOnly Property CancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CancelByColumn() As Global.System.Data.DataColumn
            Get
                ' Setting ReadOnly to True on the returned column makes later assignments to that
                ' column in rows already in the table throw ReadOnlyException. Reads are not
                ' affected.
                Return Me.columnCancelBy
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
        Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                ' The Field(Of T) extension from DataSetExtensions accepts a column object, as in
                ' row.Field(Of String)(FundNameColumn). It maps DBNull to Nothing, so a value type
                ' must be read as its nullable form.
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                ' These getters only read fields and never consult Columns themselves. Adding a
                ' column to this table therefore needs a field, a matching property here and the
                ' column itself, or the property returns Nothing.
                Return Me.columnStockName
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from property grids and designers. It is still available to
        ''' code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count equals Rows.Count, so it includes rows marked Deleted that are still
                ' pending AcceptChanges. For example, with 3 rows of which 1 has been deleted but
                ' not accepted, Count is 3, not 2.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based typed indexer over Rows. With 3 rows, valid indexes are 0 to 2. Item(3) or
        ''' Item(-1) throws IndexOutOfRangeException from the row collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetFoUTFTranApprovalByTradeDateRow
            Get
                ' CType throws InvalidCastException if the stored row is not a
                ' pGetFoUTFTranApprovalByTradeDateRow. A row returned here may still be in the
                ' Deleted state. Reading its current values then throws
                ' DeletedRowInaccessibleException, so check RowState first when deletions are
                ' pending.
                Return CType(Me.Rows(index),pGetFoUTFTranApprovalByTradeDateRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
