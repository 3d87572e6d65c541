Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Builds a standalone, empty typed table whose rows come back as
            ''' pvLorvoVexPositionMstHstGetDerHoldingSelectRow objects. Because the class inherits
            ''' TypedTableBase(Of that row type), the table can be enumerated directly and queried
            ''' with LINQ, and it yields typed rows without a Cast step. The
            ''' XmlSchemaProviderAttribute on the class tells XmlSerializer to call a shared method
            ''' named GetTypedTableSchema to get the XML schema, so that method's name and the
            ''' string in the attribute have to stay the same.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base DataTable constructor runs first and leaves the table empty, with no
                ' name and no columns. Everything below builds on that empty state.
                MyBase.New
                ' DataSet XML reading and merging match incoming data to a table by its TableName.
                ' If this string no longer matches the name the service sends, the rows are not
                ' loaded into this typed table.
                Me.TableName = "pvLorvoVexPositionMstHstGetDerHoldingSelect"
                ' DataTable.BeginInit holds back some of the setup until EndInit runs. InitClass
                ' must stay between BeginInit and EndInit, so the table is complete before
                ' anything uses it.
                Me.BeginInit
                ' Of the three constructors, this is the only one that calls InitClass. The Friend
                ' copy constructor and the serialization constructor both skip it, so setup that
                ' lives only in InitClass does not happen for a table created through either of
                ' them.
                Me.InitClass
                ' If EndInit is skipped, the table stays in its initializing state, and the
                ' deferred setup never takes effect.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates a new table that takes over the table-wide settings of an existing one.
            ''' Because it is Friend, only code in the same assembly can call it. It assigns none of
            ''' the column fields and calls neither InitClass nor InitVars, so the column accessors
            ''' return whatever those fields already held. A Nothing argument fails on the first
            ''' line with a NullReferenceException, before any setting has been copied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' This constructor copies table-level settings from another table. No rows and no
                ' columns are copied here, so the new table starts with none.
                MyBase.New
                ' The name is copied first so the new table stands in for the source under the
                ' same name. DataSet lookups and XML reading then find it where they found the
                ' source.
                Me.TableName = table.TableName
                ' Every comparison here reads table.DataSet, so the table passed in must belong to
                ' a DataSet. A DataTable inside a DataSet follows the DataSet's setting until it
                ' gets its own. Copying only when the two differ keeps that link for a source that
                ' simply followed its DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' An explicit assignment marks CaseSensitive as set on this table, so the
                    ' table no longer follows a DataSet it is later added to. For example, a
                    ' source set to True inside a DataSet set to False gives a new table in which
                    ' "abc" and "ABC" count as different values in Select filters and sorting.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, not by object identity. For example,
                ' "en-US" against "en-GB" differs and is copied, while two separate CultureInfo
                ' objects for "en-US" are treated as equal. When the names match, nothing is
                ' copied, and the new table keeps following its DataSet's locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Locale drives string comparison and sorting within the table. A locale
                    ' assigned here is kept even if the table is later placed in a DataSet with a
                    ' different locale. For example, a source on "de-DE" inside an "en-US" DataSet
                    ' gives a new table that compares and sorts text by the "de-DE" rules.
                    Me.Locale = table.Locale
                End If
                ' The namespace follows the same rule as the two settings above. It is only copied
                ' when the source had its own value that differs from its DataSet's. This keeps
                ' the new table following a namespace it never set itself.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Namespace sets the XML namespace of this table's elements for WriteXml and
                    ' ReadXml. For example, a source on "urn:a" inside a DataSet on "urn:b" gives
                    ' a new table whose row elements are written under "urn:a", and incoming XML
                    ' has to use that namespace for its rows to be matched to this table.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no check against the
                ' DataSet. The new table always takes the source's values for these two.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only reserves room and adds no rows. For example, a source with
                ' MinimumCapacity 500 gives an empty table with space set aside for 500 rows.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Runtime serialization finds this constructor by its exact parameter list,
            ''' SerializationInfo and StreamingContext, because the class is marked Serializable and
            ''' DataTable implements ISerializable. Changing that signature makes deserialization of
            ''' this type fail. The constructor is Protected, so only this class and classes derived
            ''' from it can call it, and a derived class has to chain to it with MyBase.New(info,
            ''' context) to get its rows restored.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base serialization constructor restores the table's name, columns and rows
                ' from the stream. That is why this path does not build the columns again.
                MyBase.New(info, context)
                ' This constructor does not run the InitClass path that the parameterless
                ' constructor runs; it only calls InitVars. The column fields start as Nothing, so
                ' the accessors return Nothing until something assigns them. InitVars is the only
                ' call here that could assign them.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each accessor below returns its field directly, with no lookup and no copy.
            ''' DataColumn is a reference type, so when a caller changes a property on the returned
            ''' object, such as AllowDBNull or DefaultValue, the change applies to that column
            ''' object itself and not to a private copy.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' Callers should use these accessors rather than Columns("name"). That avoids
                    ' a name lookup, and a renamed column then shows up at compile time instead of
                    ' failing at run time.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' Read a cell with row(table.HistoryDateColumn). If the field holds Nothing,
                    ' the DataRow indexer throws ArgumentNullException instead of returning a
                    ' value, so a table whose fields have not been assigned fails here and not
                    ' later.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' Because the property is ReadOnly, callers cannot replace the column object
                    ' through it. Only code inside the class can reassign the field behind it, so
                    ' every caller that reads the property between such reassignments gets the
                    ' same object.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    ' Check row.IsNull(table.qProductTypeColumn) before reading a cell that may be
                    ' empty. An empty cell read through the untyped indexer returns DBNull.Value,
                    ' and converting that to a value type such as Integer throws
                    ' InvalidCastException.
                    Return Me.columnqProductType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    ' Filter strings passed to Select or DataView.RowFilter, and Sort strings,
                    ' name columns as text rather than going through these accessors. If a column
                    ' is renamed, code that uses PurchaseDateColumn still compiles, but those
                    ' strings fail at run time.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    ' The returned column's Ordinal is its position in Columns. Indexing a row by
                    ' that number is quick, but the number shifts when a column before it is
                    ' removed, so holding on to the column object is the steadier key.
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    ' One DataColumn object works as the key for row(column) on every row of its
                    ' own table. Passing it to a row of a different table throws
                    ' ArgumentException, because the row checks that the column belongs to the
                    ' row's table.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    ' Setting AllowDBNull to False on the returned column makes a row reject
                    ' DBNull for it. Assigning DBNull.Value to that cell, or adding a row that
                    ' leaves it empty, then throws NoNullAllowedException.
                    Return Me.columnParcelID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    ' Setting Unique to True on the returned column adds a unique constraint. It
                    ' throws ConstraintException at once if two rows already share a value, and
                    ' later it throws when an added or edited row would duplicate one.
                    Return Me.columnCostSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    ' Reading row(table.DevCostFCColumn, DataRowVersion.Original) gives the value
                    ' as it was last accepted, while the plain indexer gives the current value.
                    ' For example, after a cell changes from 10 to 12 and before AcceptChanges,
                    ' the first read returns 10 and the second returns 12.
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    ' For aggregates, Compute takes the column name as text. Building that text
                    ' from table.BookValueColumn.ColumnName, for example "Sum(" & name & ")",
                    ' keeps the expression in step with the column's current name; a hard-coded
                    ' name would not.
                    Return Me.columnBookValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    ' Assigning an Expression to the returned column turns it into a computed
                    ' column. Its cells are then worked out from the expression, and writing to
                    ' one of them throws ReadOnlyException.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    ' Setting ReadOnly to True on the returned column blocks changes to the
                    ' column's cells in rows already in the table: assigning a new value then
                    ' throws ReadOnlyException. The value given when a row is first added is still
                    ' accepted.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    ' ColumnMapping on the returned column decides how WriteXml writes it.
                    ' MappingType.Element writes a child element, MappingType.Attribute writes an
                    ' attribute on the row element, and MappingType.Hidden leaves the column out
                    ' of the XML.
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As DataColumn
                Get
                    Return Me.columnTIncome
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As DataColumn
                Get
                    ' DefaultValue on the returned column fills this cell in each row made by
                    ' NewRow, until the caller assigns something else. Changing DefaultValue does
                    ' not alter rows that already exist.
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    ' Caption and ColumnName are separate properties on the returned column.
                    ' Changing Caption alters only display text, while changing ColumnName breaks
                    ' every filter, sort and Compute string that names the column.
                    Return Me.columnValGains
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    ' Inside BeginEdit and EndEdit, reading with DataRowVersion.Proposed returns
                    ' the value being edited, while the default read inside the edit also returns
                    ' the proposed value. After EndEdit, the proposed value becomes current, and
                    ' CancelEdit discards it.
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    ' DataRow.HasVersion(DataRowVersion.Original) is False for a row added since
                    ' the last AcceptChanges. Reading such a row with the Original version throws
                    ' VersionNotFoundException instead of returning a value.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' MaxLength on the returned column limits the length of string values.
                    ' Assigning a longer string throws ArgumentException, so the check happens
                    ' when the cell is set, not when the row is saved.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    ' The underscore in BndCalc_cColumn carries over into the property name as it
                    ' stands. Code that refers to this accessor has to spell it exactly that way,
                    ' because VB matches the name ignoring only letter case.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    ' DataColumn.DataType can only be changed while the table holds no data. Once
                    ' rows exist, assigning a new DataType to the returned column throws
                    ' ArgumentException.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    ' Looking a column up by text with Columns("...") returns Nothing when the
                    ' name does not match any column, and the failure only shows up where that
                    ' Nothing is used later. This accessor returns its field without any name
                    ' lookup.
                    Return Me.columnValFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Declaring this event does not hook into DataTable.RowChanging. The two are separate
            ''' events, so a handler added here is not called for RowChanging, and a handler added
            ''' to RowChanging is not called for this one.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' In VB, only code inside the declaring class can raise this event with RaiseEvent; a
            ''' derived class or outside code cannot. If no handler is attached when it is raised,
            ''' RaiseEvent does nothing. An exception thrown by a handler goes back to the code that
            ''' raised the event.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' The Deleting and Deleted events are separate from the base DataTable RowDeleting and
            ''' RowDeleted events. Subscribe to the one that is actually raised for the path you
            ''' care about.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' A handler that reads a row that has already been deleted gets
            ''' DeletedRowInaccessibleException from the default read. Reading with
            ''' DataRowVersion.Original still works until AcceptChanges removes the row for good.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
