Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetUTFOrderByFundHouseNTradeDtDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetUTFOrderByFundHouseNTradeDtRow)
            
            ''' <summary>
            ''' The default constructor produces a fully initialized, empty table. The
            ''' DebuggerNonUserCode attribute makes Step Into pass over these members when Just My
            ''' Code is on, so breakpoints must be set inside them directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base DataTable is fully built before TableName and the column setup below
                ' run. The new table belongs to no DataSet until a caller adds it to one.
                MyBase.New
                ' TableName is the key under which the owning DataSet's Tables collection finds
                ' this table. It is also the element name for each row when the DataSet is written
                ' to XML. Changing it breaks lookups by the old name and reading XML written under
                ' the old name.
                Me.TableName = "sp_GetUTFOrderByFundHouseNTradeDt"
                ' InitClass runs between BeginInit and EndInit. During initialization a DataTable
                ' defers column expressions and constraints until EndInit, so they are checked
                ' once against the completed column set rather than one column at a time.
                Me.BeginInit
                ' InitClass adds the table's columns. Only this constructor calls it. A second
                ' call on the same table would add those columns again, and repeated names fail
                ' with DuplicateNameException.
                Me.InitClass
                ' Deferred expressions and constraints are applied in EndInit. If one of them is
                ' invalid, its exception surfaces here, from New, rather than from inside
                ' InitClass.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This builds an empty shell that carries the source table's name, casing, locale,
            ''' namespace, prefix and capacity settings. No rows and no columns are copied. Neither
            ''' InitClass nor InitVars is called here, so this constructor sets none of the column
            ''' fields. Being Friend, it can only be called from code in the same assembly. A
            ''' Nothing argument fails with NullReferenceException on the first property read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The parameterless base constructor is used, so the new table starts with no
                ' columns and no rows, whatever the source table holds.
                MyBase.New
                ' TableName is copied without any check, unlike the three settings below. If the
                ' new table is later added to the same DataSet as the source, Tables.Add sees a
                ' duplicate name and namespace and throws DuplicateNameException.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are each copied only when the source table's
                ' value differs from its DataSet's value. Assigning one of these on a DataTable
                ' makes it stop following its DataSet. Copying an equal value would therefore pin
                ' a setting that should keep tracking the DataSet. table.DataSet is read without a
                ' check, so the source table must belong to a DataSet. A standalone table raises
                ' NullReferenceException here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' CaseSensitive decides whether Select filters, sorts and unique constraints
                    ' on this table treat "ABC" and "abc" as different values.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, not by reference. Two separate
                ' CultureInfo objects that both print "en-US" count as equal, so nothing is copied
                ' and the new table keeps following its DataSet's locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Locale sets the culture rules this table uses to compare and sort strings,
                    ' for example in Select and in a DataView sort.
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Namespace is the XML namespace of this table's row elements in WriteXml and
                    ' WriteXmlSchema. Columns inherit it unless they set their own.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix is copied with no comparison against the DataSet, because it has no
                ' DataSet-level value to follow. It only affects the XML prefix written for
                ' Namespace.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only pre-sizes row storage. It does not cap how many rows the
                ' table can hold.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' This is the deserialization constructor. The base constructor rebuilds the table's
            ''' columns and rows from the serialized info. InitClass is not called here, so no
            ''' second set of columns is added on top of the restored ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base call reads the schema and the data from info, TableName included. That
                ' is why this constructor, unlike the other two, never assigns TableName itself.
                MyBase.New(info, context)
                ' InitVars runs only after the base constructor has finished, so it sees the
                ' restored columns. If it were skipped, any field it assigns would stay Nothing
                ' after deserialization, and the matching Column property would return Nothing.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Every Column property returns the same DataColumn instance on each call. Passing
            ''' that instance to a row's indexer, such as row(table.TradeDateColumn), avoids a
            ''' lookup by name and the risk of a misspelt string key. The property names are what
            ''' callers compile against, so renaming one breaks them. XML and serialized data use
            ''' the DataColumn's ColumnName instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    ' The field is returned as it stands, with no lookup and no Nothing check. On
                    ' a table built by the Friend constructor, which sets no column fields, the
                    ' field is left untouched by that constructor.
                    Return Me.columnqUTFTrnID
                End Get
            End Property
            
            ''' <summary>
            ''' A DataColumn belongs to one table instance at a time. Passing this table's
            ''' qUTFOrderIDColumn to a row of a second instance of this table type makes the row
            ''' indexer throw ArgumentException, even though both columns share a name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFOrderIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFOrderID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' After Columns.Remove takes this column out, the field still holds the
                    ' removed instance. Its Table becomes Nothing, and row(qTrnCodeColumn) throws
                    ' ArgumentException because the column no longer belongs to the row's table.
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The returned DataColumn can be changed. Setting its ColumnName changes the
                    ' XML element name and the key used by Columns(name) lookups, while this
                    ' property keeps returning the renamed instance.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' row.IsNull(qStockCodeColumn) tests for DBNull without converting the value.
                    ' By contrast, CType(row(qStockCodeColumn), String) on a null cell throws
                    ' InvalidCastException, because DBNull.Value is not Nothing.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Writing through row(qAgentCodeColumn) = value converts the value to the
                    ' column's DataType. A value that cannot be converted makes the row throw
                    ' ArgumentException naming the column.
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCampaignCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting AllowDBNull to False on this column throws DataException if any
                    ' existing row already holds DBNull in it. The nulls must be filled before
                    ' that change.
                    Return Me.columnqCampaignCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qChargeCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting ReadOnly to True on this instance blocks later edits of this cell
                    ' through the row indexer, which then throw ReadOnlyException.
                    Return Me.columnqChargeCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    ' The column's DataType cannot be changed once the table holds rows; assigning
                    ' a new one then throws ArgumentException. Any type change to this column must
                    ' happen while the table is empty.
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    ' If this column's DataType is DateTime, DateTimeMode controls how its values
                    ' are stored and serialized. Once rows exist, the mode can only move between
                    ' Unspecified and UnspecifiedLocal.
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpSettleDateColumn() As Global.System.Data.DataColumn
                Get
                    ' A row added since the last AcceptChanges has no Original version. Reading
                    ' row(ExpSettleDateColumn, DataRowVersion.Original) on it throws
                    ' VersionNotFoundException, so row.HasVersion can be checked first.
                    Return Me.columnExpSettleDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    ' DataView.Sort and DataTable.Select name this column by text, as in
                    ' SettleDateColumn.ColumnName & " DESC". Building that text from the property
                    ' keeps it correct after a rename.
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleMethodColumn() As Global.System.Data.DataColumn
                Get
                    ' String comparisons on this column in Select filters follow the table's
                    ' CaseSensitive and Locale. With CaseSensitive False, a filter value "X"
                    ' matches a cell holding "x".
                    Return Me.columnSettleMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' MaxLength defaults to -1, which means no limit. Once a limit is set on a
                    ' string column, assigning a longer string through row(qBankAccNoColumn)
                    ' throws ArgumentException instead of truncating.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' row.SetColumnError(qCPCodeColumn, text) attaches an error message to this
                    ' cell and makes row.HasErrors True. GetColumnError with the same instance
                    ' reads the message back.
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReconKeyColumn() As Global.System.Data.DataColumn
                Get
                    ' Assigning PrimaryKey = {ReconKeyColumn} requires every existing value to be
                    ' unique and non-null, and it also sets AllowDBNull to False on the column.
                    Return Me.columnReconKey
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderCurrColumn() As Global.System.Data.DataColumn
                Get
                    ' Columns.CanRemove(OrderCurrColumn) returns False while the column takes part
                    ' in a constraint, a relation or another column's Expression. Columns.Remove
                    ' in that state throws ArgumentException.
                    Return Me.columnOrderCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderUnitColumn() As Global.System.Data.DataColumn
                Get
                    ' NewRow copies DefaultValue into each new row. A row added without setting
                    ' OrderUnit holds that default, which is DBNull unless DefaultValue was
                    ' changed.
                    Return Me.columnOrderUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' Compute names the column inside its text, as in Compute("Sum(" &
                    ' OrderProceedColumn.ColumnName & ")", ""). Sum skips DBNull cells, and on an
                    ' empty table it returns DBNull rather than 0.
                    Return Me.columnOrderProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderExRateColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting Expression on this column makes it a computed column whose cells are
                    ' read-only. Assigning to row(OrderExRateColumn) then throws
                    ' ReadOnlyException.
                    Return Me.columnOrderExRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' Ordinal is the column's zero-based position, and
                    ' row(TranPriceColumn.Ordinal) reaches the same cell. An ordinal saved earlier
                    ' points at a different column after Columns.Remove or SetOrdinal shifts
                    ' positions.
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As Global.System.Data.DataColumn
                Get
                    ' ItemArray lists the values in ordinal order, so this column's value sits at
                    ' index TranUnitColumn.Ordinal. That index moves if the columns are reordered.
                    Return Me.columnTranUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' Between row.BeginEdit and EndEdit, a write to this cell is held as the
                    ' Proposed version. row(GrossProceedColumn, DataRowVersion.Proposed) reads it,
                    ' and CancelEdit discards it.
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCostColumn() As Global.System.Data.DataColumn
                Get
                    ' After a write to this cell, RejectChanges puts back the value saved at the
                    ' last AcceptChanges. A row added since then is removed instead.
                    Return Me.columnTranCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' ColumnChanging and ColumnChanged pass this same instance in e.Column. A
                    ' handler can therefore test e.Column Is NetProceedColumn by reference instead
                    ' of comparing names.
                    Return Me.columnNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetInvAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' Merge matches columns by ColumnName, not by instance. If the source's
                    ' matching column carries another name, MissingSchemaAction decides whether a
                    ' new column is added or the data is dropped.
                    Return Me.columnNetInvAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As Global.System.Data.DataColumn
                Get
                    ' ImportRow copies values from another table's row by matching column names.
                    ' This column is filled only if the source table has a column with the same
                    ' ColumnName.
                    Return Me.columnUpfrontRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As Global.System.Data.DataColumn
                Get
                    ' ReadXml fills this column only from XML nodes whose name equals its
                    ' ColumnName. XML written under an earlier name does not reach it.
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' ColumnMapping decides how WriteXml writes this column: as a child element by
                    ' default, as an XML attribute with MappingType.Attribute, or not at all with
                    ' MappingType.Hidden.
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRebateColumn() As Global.System.Data.DataColumn
                Get
                    ' Caption starts equal to ColumnName and changes nothing in the data or the
                    ' XML. It only matters to controls that choose to show it as a header.
                    Return Me.columnUpfrontRebate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As Global.System.Data.DataColumn
                Get
                    ' ExtendedProperties on this instance hold extra key-value pairs.
                    ' WriteXmlSchema writes them into the schema, and they never appear in row
                    ' data.
                    Return Me.columnBankCharges
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmountColumn() As Global.System.Data.DataColumn
                Get
                    ' This column's Namespace and Prefix follow the table's until they are set on
                    ' the column itself. Settings made by the copying constructor therefore reach
                    ' this column's XML too.
                    Return Me.columnGSTAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataRelation keyed on this column needs a column of the same DataType on
                    ' the other side. Mismatched types make the relation's constructor throw.
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting Unique to True adds a unique constraint on this column. If two
                    ' existing rows already share a value, the assignment throws.
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' In a DataView sorted ascending on this column, rows whose cell holds DBNull
                    ' come before all the others.
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
                Get
                    ' Reading a null cell through the row indexer gives DBNull.Value, not Nothing.
                    ' So row(CommAdjColumn) Is Nothing is False for a null cell, while IsNull
                    ' returns True.
                    Return Me.columnCommAdj
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' In a Select filter built from ColumnName, a name containing spaces or
                    ' operator characters must be wrapped in square brackets, as in "[" &
                    ' SwitchFeeColumn.ColumnName & "] > 0".
                    Return Me.columnSwitchFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransferFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' A write to this cell moves an Unchanged row to Modified, so GetChanges
                    ' includes that row.
                    Return Me.columnTransferFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    ' Columns.IndexOf(ExchgRateSFColumn) returns -1 once the column has been
                    ' removed from this table, yet this property goes on returning the same
                    ' instance.
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' DataTable.Select(filter, sort) with this column in the sort string orders
                    ' only the returned array. The Rows collection keeps its own order.
                    Return Me.columnFCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThirdPartyRefIdColumn() As Global.System.Data.DataColumn
                Get
                    ' A Columns("name") lookup tries an exact match and then a case-insensitive
                    ' one, so a key that differs only in case can still find a column. This
                    ' property skips all such matching.
                    Return Me.columnThirdPartyRefId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EPFTransactionCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' When a primary key or unique constraint includes this column, adding a row
                    ' that repeats a key value throws ConstraintException, unless
                    ' EnforceConstraints is off on the DataSet.
                    Return Me.columnEPFTransactionCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReleaseControlColumn() As Global.System.Data.DataColumn
                Get
                    ' With AutoIncrement on, rows added without a value get numbers starting at
                    ' AutoIncrementSeed and stepping by AutoIncrementStep. For example, seed 1 and
                    ' step 1 give 1, 2 and then 3.
                    Return Me.columnReleaseControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FullRedemptionColumn() As Global.System.Data.DataColumn
                Get
                    ' Rows.Add with a values array places values by position, so the argument at
                    ' index FullRedemptionColumn.Ordinal lands in this column.
                    Return Me.columnFullRedemption
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    ' Current and Original differ for this cell only after a write since the last
                    ' AcceptChanges. Comparing the two versions shows whether Remarks changed.
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
                Get
                    ' AcceptChanges makes this cell's current value its Original value as well.
                    ' After that, RejectChanges no longer restores the earlier value.
                    Return Me.columnUploaded
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
                Get
                    ' A row's RowError text is separate from an error set on ErrDescColumn with
                    ' SetColumnError. Either one makes row.HasErrors True.
                    Return Me.columnErrDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBreachIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Columns.Contains(qBreachIDColumn.ColumnName) checks the name only. To check
                    ' that this very instance is still in the table, compare qBreachIDColumn.Table
                    ' with Me.
                    Return Me.columnqBreachID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qApprovalIDColumn() As Global.System.Data.DataColumn
                Get
                    ' In a DataView RowFilter, the IS NULL form, as in the ColumnName followed by
                    ' IS NULL, is the one that selects rows whose cell holds DBNull.
                    Return Me.columnqApprovalID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ApprovedDateColumn() As Global.System.Data.DataColumn
                Get
                    ' If this column holds dates, date literals in a filter expression on it are
                    ' written between # signs. They are parsed with the invariant culture, not the
                    ' table's Locale.
                    Return Me.columnApprovedDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFGroupIDColumn() As Global.System.Data.DataColumn
                Get
                    ' DataView.ToTable(True, qUTFGroupIDColumn.ColumnName) returns a new table
                    ' with one row for each distinct value in this column.
                    Return Me.columnqUTFGroupID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qOrderBreachIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Rows.Find works only through the primary key and throws
                    ' MissingPrimaryKeyException without one. Looking up rows by this column
                    ' otherwise needs Select or a loop.
                    Return Me.columnqOrderBreachID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExcludeCostColumn() As Global.System.Data.DataColumn
                Get
                    ' WriteXml leaves out this column's element for a row whose cell is DBNull.
                    ' When ReadXml finds the element missing, the cell gets the column's
                    ' DefaultValue.
                    Return Me.columnExcludeCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
                Get
                    ' Assigning DBNull.Value through row(SettleGroupColumn) clears the cell. It
                    ' throws NoNullAllowedException if AllowDBNull is False.
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSContributeTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' CaseSensitive cannot be set for this column alone. It lives on the table and
                    ' applies to every string column in it.
                    Return Me.columnPRSContributeType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' Reading this cell on a Deleted row throws DeletedRowInaccessibleException.
                    ' row(SwitchTypeColumn, DataRowVersion.Original) still returns the value the
                    ' row had before deletion.
                    Return Me.columnSwitchType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwithcInPercColumn() As Global.System.Data.DataColumn
                Get
                    ' Changing ColumnName to a name already used by another column in this table
                    ' throws DuplicateNameException.
                    Return Me.columnSwithcInPerc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptSendStatusColumn() As Global.System.Data.DataColumn
                Get
                    ' The Table property of this instance points back at this table, so code given
                    ' only the column can reach its table. Table becomes Nothing once the column
                    ' is removed.
                    Return Me.columnRptSendStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' DataTable.Load and a DataAdapter fill this column only when the result set
                    ' has a column of the same name. The mapping is by name, not by position.
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    ' row.IsNull(DealerKeyInByColumn, DataRowVersion.Original) tests the original
                    ' value. It shows whether the cell was null before the latest edit.
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CancelDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Clearing this cell by assigning DBNull.Value counts as a write like any
                    ' other, so an Unchanged row moves to Modified.
                    Return Me.columnCancelDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CancelByColumn() As Global.System.Data.DataColumn
                Get
                    ' DataRow.ClearErrors removes the error on this cell together with the errors
                    ' on every other cell of the row and the RowError text.
                    Return Me.columnCancelBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Passing KeyInDateColumn to Columns.Add on a second table throws
                    ' ArgumentException, because the column already belongs to this one.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    ' DataView.Find and FindRows search on the view's Sort columns. To find rows
                    ' by this column, the view's Sort must name it first.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    ' A LIKE filter on this column accepts the * or % wildcard only at the start
                    ' or end of the pattern. A wildcard in the middle makes the filter throw.
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    ' Sorting and comparing this column's strings follows the table's Locale, so
                    ' the order of accented names can change with the culture.
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrentHoldingColumn() As Global.System.Data.DataColumn
                Get
                    ' Avg in Compute leaves out cells that hold DBNull, both from the total and
                    ' from the count. For example, cells 2, 4 and DBNull average to 3.
                    Return Me.columnCurrentHolding
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HolidayDateColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataView RowFilter that names this column is checked when it is assigned.
                    ' An unknown column name throws EvaluateException at once, not later when rows
                    ' are read.
                    Return Me.columnHolidayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InterSwitchFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataView whose RowStateFilter is DataViewRowState.ModifiedOriginal lists
                    ' the modified rows with this column's value as it was before the edit.
                    Return Me.columnInterSwitchFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IntraSwitchPairCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' DataView.ToTable with this column's ColumnName copies only the named columns
                    ' into a new table. Each copied column is a new DataColumn, separate from this
                    ' instance.
                    Return Me.columnIntraSwitchPairCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IntraSwitchPairNameColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataView Sort over two columns lists their ColumnName values separated by
                    ' a comma, each followed by its own ASC or DESC.
                    Return Me.columnIntraSwitchPairName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDescColumn() As Global.System.Data.DataColumn
                Get
                    ' In a column Expression that joins strings with +, the result is DBNull
                    ' whenever either operand, such as this column's cell, is DBNull.
                    Return Me.columnTrnDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' A bound grid reaches this cell through a DataRowView property named by
                    ' ColumnName. Renaming the column therefore changes which grid columns bind to
                    ' it.
                    Return Me.columnPRSFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EPFFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' An edit made through a DataRowView, as in view(0)(EPFFlagColumn.ColumnName)
                    ' = value, stays in the Proposed version until EndEdit or until the view moves
                    ' to another row.
                    Return Me.columnEPFFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusDescColumn() As Global.System.Data.DataColumn
                Get
                    ' Substring in a column expression counts from 1, so Substring applied to this
                    ' column with start 1 and length 3 takes the first three characters.
                    Return Me.columnStatusDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GroupingFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' table.HasErrors becomes True once any row has a row or column error,
                    ' including one set on GroupingFlagColumn. GetErrors returns exactly those
                    ' rows.
                    Return Me.columnGroupingFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Count is Rows.Count. It includes rows in the Deleted state until AcceptChanges
            ''' removes them, so it can be larger than the number of live rows. It is 0 for an empty
            ''' table. Browsable(False) hides the property from property grids and designer binding
            ''' lists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Remove takes a row out at once and lowers this value, while row.Delete
                    ' leaves the row counted until AcceptChanges. A loop that removes rows while
                    ' indexing forward has to allow for the shift.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is the zero-based position in Rows. A negative index, or one equal to or
            ''' above Count, makes the row collection throw IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetUTFOrderByFundHouseNTradeDtRow
                Get
                    ' The cast assumes every row in Rows is a
                    ' sp_GetUTFOrderByFundHouseNTradeDtRow. Any other row type raises
                    ' InvalidCastException. Rows in the Deleted state are returned as well, and
                    ' reading their current values throws DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),sp_GetUTFOrderByFundHouseNTradeDtRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
