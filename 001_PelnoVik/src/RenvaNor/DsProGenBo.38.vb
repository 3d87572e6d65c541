Option Strict Off
Option Explicit On

Imports System

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
        
        ''' <summary>
        ''' The DebuggerNonUserCode attribute here and on every other member in this class makes the
        ''' debugger step over the member by default, so a breakpoint is needed to stop inside it.
        ''' This parameterless constructor builds a stand-alone table. It sets the name first and
        ''' then the schema, and the ReadOnly column properties depend on that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' MyBase.New runs the TypedTableBase and DataTable set-up first. That creates the
            ' Columns and Rows collections that TableName and InitClass then work on.
            MyBase.New
            ' The name set here is the key the owning DataSet uses to find this table and the
            ' element name used when the table is written to or read from XML. Renaming it breaks
            ' any lookup or stored XML that uses the current name.
            Me.TableName = "pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"
            ' BeginInit and EndInit bracket InitClass, so the set-up is treated as one
            ' initialisation step. EndInit must follow InitClass, and no rows should be added
            ' before it has run.
            Me.BeginInit
            ' Of the three constructors, only this one calls InitClass. The Friend copy
            ' constructor and the serialization constructor never call it, so code added to
            ' InitClass does not run for tables built those ways.
            Me.InitClass
            ' Anything DataTable defers between BeginInit and EndInit, such as constraints or
            ' column expressions, takes effect at this call. An error in that set-up therefore
            ' shows up here rather than inside InitClass.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Friend limits callers to the same assembly. The parameter is a plain DataTable, not this
        ''' typed class. For example, a source with CaseSensitive True whose DataSet has False gets
        ''' True set explicitly here. When both are False, nothing is set and the value stays
        ''' inherited.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' This constructor copies table-level settings from the given table. It copies no
            ' columns, rows or constraints, so the new table starts empty apart from what is set
            ' below.
            MyBase.New
            ' TableName is read before any check. If table is Nothing, this line throws a
            ' NullReferenceException before anything on the new table has been changed.
            Me.TableName = table.TableName
            ' The table passed in must belong to a DataSet. If table.DataSet is Nothing, this
            ' first comparison throws a NullReferenceException before any setting is copied.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' A DataTable takes CaseSensitive, Locale and Namespace from its DataSet unless
                ' they are set explicitly. Each value is copied only when it differs from the
                ' source's DataSet, so a table that was inheriting keeps inheriting once it is
                ' added to a DataSet.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name rather than by object. For example, two
            ' separate CultureInfo instances for "en-US" count as equal, and no explicit Locale is
            ' set.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' Once Locale is assigned explicitly, this table keeps that culture even after it
                ' joins a DataSet with a different Locale. The culture affects string comparison
                ' and sorting in Select, RowFilter and Sort on this table.
                Me.Locale = table.Locale
            End If
            ' The VB string <> operator treats Nothing and an empty string as equal. A source
            ' whose Namespace is Nothing while its DataSet's is "" therefore does not trigger the
            ' assignment.
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' Namespace is the XML namespace used for this table's elements when it is written
                ' or read as XML. A table whose Namespace is set explicitly keeps it when moved
                ' into a DataSet with a different Namespace.
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they match the DataSet. Neither
            ' value is inherited from a DataSet, so there is no default to preserve.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only controls how much row storage the table reserves in advance.
            ' Copying it changes memory use, not contents, since no rows are copied.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The serialization runtime calls a constructor with this signature when it recreates the
        ''' table from a stream. Protected keeps ordinary callers out while still letting derived
        ''' classes chain to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds the table, including its columns and rows, from the
            ' serialization stream. It must complete before InitVars runs, because until then the
            ' deserialized columns do not exist. InitClass is not called here, since the schema
            ' comes from the stream.
            MyBase.New(info, context)
            ' Nothing runs after InitVars in this constructor. Any column field that InitVars
            ' leaves unassigned keeps its default of Nothing for a deserialized table, and the
            ' matching property returns Nothing.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column objects work well as keys. row(column) and row.IsNull(column) use the column
        ''' reference directly and skip the name lookup that row("name") performs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
            Get
                ' All the ...Column properties follow this pattern: they return the stored
                ' DataColumn itself, not a copy. A caller that changes it, for example its Caption
                ' or DefaultValue, changes the column of this table.
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        ''' <summary>
        ''' A column reference is valid only while the column belongs to this table. If a caller
        ''' removes it with Columns.Remove, this property still returns the removed object, its
        ''' Table becomes Nothing, and using it with a row of this table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        ''' <summary>
        ''' The property is ReadOnly with no setter. Callers can change the column's settings but
        ''' cannot swap in a different column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        ''' <summary>
        ''' String lookups, RowFilter text, Sort strings and Select expressions must use the
        ''' column's ColumnName, not this property's name. Renaming the column breaks those strings
        ''' but not code that holds this reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        ''' <summary>
        ''' Columns.IndexOf with the returned column gives its current position, or -1 once it has
        ''' been removed from this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        ''' <summary>
        ''' Setting ReadOnly to True on the returned column makes any later assignment to it throw
        ''' once a row has been added to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        ''' <summary>
        ''' AllowDBNull on the returned column decides whether a row may hold DBNull for it. Turning
        ''' AllowDBNull off while existing rows already hold DBNull throws at that moment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Unique on the returned column adds a UniqueConstraint to this table. If existing
        ''' rows share a value, the change fails at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' A DefaultValue set on the returned column applies to rows created after the change, for
        ''' example by NewRow. Existing rows keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Expression on the returned column turns it into a computed, read-only column.
        ''' Its values are then calculated and can no longer be assigned directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        ''' <summary>
        ''' The DataType of the returned column can change only while the table holds no data for
        ''' it. Once rows exist, assigning a new DataType throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' ColumnMapping on the returned column controls whether it is written to XML as an
        ''' element, an attribute, simple content or not at all. Changing it changes both the XML
        ''' this table writes and the XML it expects to read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal is the column's position in Columns. It shifts when earlier columns are removed
        ''' or when SetOrdinal moves columns, so keep the column object rather than a stored
        ''' ordinal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        ''' <summary>
        ''' Bound grids usually show Caption as the column header. Caption defaults to the
        ''' ColumnName, and changing it does not affect lookups by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevCostFC
            End Get
        End Property
        
        ''' <summary>
        ''' Used with a row, the returned column reads the current value by default. row(column,
        ''' DataRowVersion.Original) reads the value as it stood at the last AcceptChanges, and
        ''' throws for a row that was added and has no original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        ''' <summary>
        ''' In a RowFilter or Select expression, put this column's ColumnName in square brackets if
        ''' the name contains spaces or characters the expression parser treats specially.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookValue
            End Get
        End Property
        
        ''' <summary>
        ''' String comparisons against this column in Select and RowFilter follow this table's
        ''' CaseSensitive and Locale, which are the settings the copy constructor may set
        ''' explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        ''' <summary>
        ''' Removing the returned column from Columns fails while a constraint or a relation in the
        ''' owning DataSet uses it. Those must be removed first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        ''' <summary>
        ''' Each call costs only a field read and always returns the same object, so calling it
        ''' inside a loop over rows adds no lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRelation that pairs the returned column with a column of another table needs both
        ''' columns to have the same DataType, or the relation cannot be created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefMarketValueFC
            End Get
        End Property
        
        ''' <summary>
        ''' Values read through the returned column come back as Object. A missing value is
        ''' DBNull.Value rather than Nothing, so test with row.IsNull(column) before casting to the
        ''' column's DataType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        ''' <summary>
        ''' A DataColumn can belong to only one table at a time. Adding the returned column to
        ''' another table's Columns throws, so copy its settings into a new DataColumn instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRate
            End Get
        End Property
        
        ''' <summary>
        ''' The ColumnChanging and ColumnChanged events report the affected column by reference. A
        ''' handler can compare e.Column with this property to react to this one column only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        ''' <summary>
        ''' The column's own Namespace and Prefix default to the table's values, which the copy
        ''' constructor may have set. Setting them on the returned column affects only that column's
        ''' XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRGainsStock
            End Get
        End Property
        
        ''' <summary>
        ''' ExtendedProperties on the returned column stores caller data by key. It has no effect on
        ''' values, lookups or constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRGainsStock
            End Get
        End Property
        
        ''' <summary>
        ''' Compute on this table, as in Compute("Sum(name)", filter), takes the name string, so the
        ''' text must match this column's ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        ''' <summary>
        ''' Clone and Copy on this table create new column objects. The returned column cannot index
        ''' rows of the clone, so use the clone's own columns with its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRGainsExchg
            End Get
        End Property
        
        ''' <summary>
        ''' Merge and DataView matching work by column name, not by these references. A column
        ''' renamed in one table no longer lines up with its partner in another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        ''' <summary>
        ''' Lookups by name in Columns ignore case unless two names differ only in case. Holding
        ''' this reference avoids depending on that rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValGains
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.PrimaryKey takes an array of columns. Adding the returned column to it sets
        ''' AllowDBNull to False and requires unique values, which fails if existing rows break
        ''' either rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckValReturn
            End Get
        End Property
        
        ''' <summary>
        ''' row.SetColumnError(column, text) records an error against this column.
        ''' row.GetColumnError(column) reads it back, and while any such error is set, HasErrors is
        ''' True for the row and the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatio
            End Get
        End Property
        
        ''' <summary>
        ''' LoadDataRow and ItemArray take values in Ordinal order. If this column's position
        ''' changes, every caller that builds value arrays by position must change with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        ''' <summary>
        ''' The Field(Of T) extension from System.Data.DataSetExtensions accepts the returned
        ''' column. It yields Nothing for DBNull when T is a nullable type, and it throws for DBNull
        ''' when T is a non-nullable value type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        ''' <summary>
        ''' A DataView Sort string names this column by its ColumnName, followed by ASC or DESC. The
        ''' reference itself cannot be used there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property
        
        ''' <summary>
        ''' A value assigned through the returned column is converted to the column's DataType. If
        ''' the conversion fails, the assignment throws and the row keeps its old value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        ''' <summary>
        ''' Inside BeginEdit and EndEdit on a row, a value assigned through this column is held as
        ''' the Proposed version. It becomes Current only at EndEdit, and CancelEdit drops it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRAccruedInt
            End Get
        End Property
        
        ''' <summary>
        ''' RejectChanges restores the value read through this column to its Original version. For a
        ''' row that was added since the last AcceptChanges, RejectChanges removes the row instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        ''' <summary>
        ''' Another column whose Expression refers to this column by name recomputes when values
        ''' here change. A failure in that calculation surfaces at the assignment made through this
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        ''' <summary>
        ''' When a DataRelation in the owning DataSet uses the returned column as its child column,
        ''' a ForeignKeyConstraint checks each value assigned here against the parent table while
        ''' constraints are enforced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' While the owning DataSet has EnforceConstraints set to False, unique and foreign-key
        ''' checks on the returned column wait. Setting it back to True checks every row at once and
        ''' throws if any row fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' A value set through the returned column marks a Unchanged row as Modified. GetChanges on
        ''' the table then includes that row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiminution
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column's DataType decides how RowFilter compares literal values. A quoted
        ''' string compared with a numeric column is converted first, and the filter throws if that
        ''' conversion fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRDiminution
            End Get
        End Property
        
        ''' <summary>
        ''' Select with a filter on the returned column returns rows in Rows order unless a sort
        ''' string is given. Deleted rows are left out unless a DataViewRowState asks for them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRDiminution
            End Get
        End Property
        
        ''' <summary>
        ''' DataColumn.ColumnName must stay unique within Columns. Renaming the returned column to a
        ''' name already in use throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        ''' <summary>
        ''' Reading this column's value from a row in the Deleted state throws. Use row(column,
        ''' DataRowVersion.Original) to see what that row held.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column's ReadOnly setting does not protect rows from Delete or Remove. It
        ''' only blocks changes to this one column's values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRank
            End Get
        End Property
        
        ''' <summary>
        ''' For the returned column, WriteXml omits a row's element when the value is DBNull.
        ''' ReadXml then leaves that value as DBNull, or as the DefaultValue if one is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoard
            End Get
        End Property
        
        ''' <summary>
        ''' Because this table can be deserialized from a stream, the returned column's settings may
        ''' come from that stream rather than from InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseCycle
            End Get
        End Property
        
        ''' <summary>
        ''' DataColumnCollection.Contains takes a name, not a column. Use Columns.Contains with this
        ''' column's ColumnName to check for the column by name, or IndexOf with the reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        ''' <summary>
        ''' Setting AutoIncrement on the returned column makes it an integer column if it is not one
        ''' already, and that type change throws once rows exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        ''' <summary>
        ''' A DataView created over this table exposes the same column objects. The returned column
        ''' can therefore read values from DataRowView.Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBndCalc_c
            End Get
        End Property
        
        ''' <summary>
        ''' CopyToDataTable and ImportRow carry this column's values into another table. The target
        ''' needs a matching column, which these references do not provide.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column belongs to this table only. The owning DataSet's relations and
        ''' constraints refer to it by reference, so replacing it in Columns breaks them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcq
            End Get
        End Property
        
        ''' <summary>
        ''' Setting MaxLength on the returned column limits the length of string values stored in
        ''' it. An assignment longer than MaxLength throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcqSC
            End Get
        End Property
        
        ''' <summary>
        ''' DateTimeMode on the returned column matters only if its DataType is DateTime. It
        ''' controls how values are stored and written to XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreAcqSC
            End Get
        End Property
        
        ''' <summary>
        ''' Rows from GetChanges carry the same column names but belong to a new table. The returned
        ''' column cannot be used to index those rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestValue
            End Get
        End Property
        
        ''' <summary>
        ''' A filter on the returned column in a DataView is evaluated against each row's current
        ''' version unless RowStateFilter asks for another version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        ''' <summary>
        ''' An AcceptChanges call after edits through the returned column makes the current values
        ''' the new Original values. Any earlier Original version is then no longer available.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniMultiEvtFlag
            End Get
        End Property
        
        ''' <summary>
        ''' DataColumn.Table on the returned column gives back this table while the column is
        ''' attached, and Nothing after it is removed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property
        
        ''' <summary>
        ''' Typed code that reads this column without a DBNull check throws when a row holds DBNull.
        ''' Test IsNull first when the column allows nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfRefPrice
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column can be passed to DataRow.HasVersion checks indirectly through
        ''' row(column, version) reads. Check HasVersion first to avoid an exception when that
        ''' version does not exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniDelta
            End Get
        End Property
        
        ''' <summary>
        ''' Values set through the returned column are stored in the table, not in the row object. A
        ''' row that has been removed from the table can no longer read them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Sorting on the returned column in a DataView builds an index for that view. Changing
        ''' values through the column keeps the index up to date, at a cost on each write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        ''' <summary>
        ''' Aggregate functions in Compute or in another column's Expression can name this column. A
        ''' non-numeric value there makes Sum and Avg throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityProfit
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Unique and AllowDBNull False together on the returned column makes it usable as
        ''' an alternate key. Rows with duplicate values or with DBNull then fail on insert.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column's ColumnName is what WriteXml uses as the element or attribute name.
        ''' Renaming the column changes the XML this table produces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' WriteXmlSchema writes the returned column's DataType, AllowDBNull and DefaultValue.
        ''' Changing them at run time changes the schema this table writes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyPair
            End Get
        End Property
        
        ''' <summary>
        ''' After Clear on this table, the returned column is unchanged and still attached. Only the
        ''' rows are removed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDerType
            End Get
        End Property
        
        ''' <summary>
        ''' Reset on this table removes its columns. After that call, the returned column no longer
        ''' belongs to the table, and using it with new rows throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnderlyingAssetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnderlyingAsset
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column's Expression, if any, is evaluated against this table's rows.
        ''' Referring to a parent or child table needs a relation in the owning DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DayCountBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayCountBasis
            End Get
        End Property
        
        ''' <summary>
        ''' Setting ColumnMapping to Hidden on the returned column keeps its values in memory but
        ''' leaves them out of the XML that WriteXml writes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValCode
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column compares strings by this table's Locale and CaseSensitive settings.
        ''' A Unique constraint on it follows the same rules, so "A" and "a" clash when
        ''' CaseSensitive is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        ''' <summary>
        ''' RowFilter comparisons that name the returned column treat DBNull specially. Use
        ''' IsNull(name, replacement) or "name IS NULL" to match rows where it is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFloatCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFloatCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' A numeric literal in a filter against the returned column is read with invariant-culture
        ''' rules, whatever this table's Locale is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapValue
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column is one of the objects held in this table's Columns collection.
        ''' Iterating Columns reaches the same object that this property returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecondPrincipalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecondPrincipal
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids. Count reads Rows.Count on
        ''' every call, so it always reflects rows added or removed since the last read, with no
        ''' cached value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count includes rows in the Deleted state until AcceptChanges removes them. After
                ' a row is deleted, Count can therefore be larger than the number of rows a caller
                ' can still read. An empty table gives 0.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default makes table(i) shorthand for table.Item(i). Rows(index) follows the order of
        ''' Rows, not the sort or filter of any DataView. A row in the Deleted state is still
        ''' returned, and reading its current values then throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
            Get
                ' The index must be in the range 0 to Count minus 1. Outside that range,
                ' Rows(index) throws IndexOutOfRangeException. The CType throws
                ' InvalidCastException for any row that is not of the typed row class.
                Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
