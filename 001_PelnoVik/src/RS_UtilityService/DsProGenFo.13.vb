' Defines a strongly typed DataSet table of eight columns (two String, two Decimal, four Double),
' plus the XML schema hook for a companion list table. A new table builds its columns in
' InitClass, bracketed by BeginInit and EndInit, and caches each DataColumn in a field. Tables
' rebuilt by deserialization or Clone get their columns from the base class and rebind those
' fields by name in InitVars. Base row notifications are relayed as typed events carrying the
' typed row. The two GetTypedTableSchema methods shape the XML schema type, and each adds the
' dataset's schema to the caller's schema set unless a matching copy is already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Diagnostics


Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class ModelPortfolioFundListDataTable
            Inherits Global.System.Data.TypedTableBase(Of ModelPortfolioFundListRow)
            
            ''' <summary>
            ''' Returns the XML schema type for the list table. The type carries only wildcard
            ''' content and two fixed attributes. As a side effect, the dataset's full schema is
            ''' added to xs unless a serialized copy that passes the byte comparison below is
            ''' already registered. xs must not be Nothing, because its members are called directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type declares no columns of its own. The column definitions reach
                ' the reader through the dataset schema that is added to xs further down.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema. It is neither stored nor returned.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' First wildcard: zero to unbounded elements from the XML Schema namespace,
                ' validated laxly. This leaves room for an inline schema ahead of the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: at least one element from the diffgram namespace. MaxOccurs
                ' keeps its default of one, so the table data is expected as a single diffgram
                ' block.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes tell a reader which dataset namespace and which table
                ' class the content belongs to. The namespace value is whatever ds.Namespace holds
                ' at this point.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ModelPortfolioFundListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of the whole dataset, not just this table, is what gets compared and
                ' registered.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when xs already holds a schema under the same
                ' target namespace. Otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives this dataset's schema once. s2 is reused as the buffer for every
                    ' candidate schema in turn.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Every schema registered under that namespace is tried in order. The
                        ' first one that passes the comparison ends the method without adding
                        ' anything.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 to zero keeps a longer previous candidate's bytes from
                            ' trailing after the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A cheap pre-check: with s1 at 4096 bytes and a candidate at 4100,
                            ' the byte loop is skipped and the next candidate is tried.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound, because Write left each positioned at
                                ' its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams in step. The loop stops when s1
                                ' is exhausted or when the pair just read differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 having reached its length counts as a match, so the type is
                                ' returned and xs is left untouched.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Cleanup sits in Finally, so both buffers are closed on the early match
                        ' return, on normal exit, and when Write or the enumerator throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate passed the comparison; the
                ' dataset schema then joins xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ModelPortfolioFundDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of ModelPortfolioFundDetailsRow)
            
            ''' <summary>
            ''' Table class whose XML serialization goes through GetTypedTableSchema, per its
            ''' schema-provider attribute. Each column field caches one DataColumn so the properties
            ''' below return it without a name lookup. The fields are set by InitClass on normal
            ''' construction and by InitVars after deserialization or Clone. Until one of those
            ''' runs, they are Nothing.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnHolding As Global.System.Data.DataColumn
            
            Private columnPrice As Global.System.Data.DataColumn
            
            Private columnModelPct As Global.System.Data.DataColumn
            
            Private columnNAV As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnNavPct As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the eight column additions are
                ' handled as one initialization step. The table name is fixed here, before the
                ' columns exist.
                MyBase.New
                Me.TableName = "ModelPortfolioFundDetails"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but no columns or rows, and
            ''' InitClass is not called, so the column fields stay Nothing. table must belong to a
            ''' DataSet, because table.DataSet is read on each comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value. Otherwise the new table keeps inheriting from whatever
                ' dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two distinct culture objects both
                ' rendering as "en-US" count as equal, and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' must follow, or every column property would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Like the other column properties, this returns the cached field as last
                    ' bound by InitClass or InitVars. A column added or removed later by other
                    ' means is not reflected.
                    Return Me.columnqStockCode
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
            Public ReadOnly Property HoldingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHolding
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ModelPctColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnModelPct
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NavPctColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNavPct
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted, since those stay in the collection
                    ' until AcceptChanges is called.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ModelPortfolioFundDetailsRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table
                    ' typed. An index outside 0 to Count-1 fails in the Rows indexer.
                    Return CType(Me.Rows(index),ModelPortfolioFundDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the OnRow overrides below, after the base
            ''' handling has run, and only when a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioFundDetailsRowChanging As ModelPortfolioFundDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioFundDetailsRowChanged As ModelPortfolioFundDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioFundDetailsRowDeleting As ModelPortfolioFundDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioFundDetailsRowDeleted As ModelPortfolioFundDetailsRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddModelPortfolioFundDetailsRow(ByVal row As ModelPortfolioFundDetailsRow)
                ' Rows.Add refuses a row that already belongs to another table. Use
                ' NewModelPortfolioFundDetailsRow to obtain a row this table accepts.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddModelPortfolioFundDetailsRow(ByVal qStockCode As String, ByVal StockName As String, ByVal Holding As Decimal, ByVal Price As Double, ByVal ModelPct As Double, ByVal NAV As Decimal, ByVal MarketValueFC As Double, ByVal NavPct As Double) As ModelPortfolioFundDetailsRow
                ' The row starts detached from NewRow. It is filled in full, then attached, so it
                ' enters the table with all eight values already set.
                Dim rowModelPortfolioFundDetailsRow As ModelPortfolioFundDetailsRow = CType(Me.NewRow,ModelPortfolioFundDetailsRow)
                ' Array order must match the column order created in InitClass. For example, the
                ' third value lands in Holding (Decimal) and the fourth in Price (Double); a swap
                ' would misplace values or fail conversion.
                Dim columnValuesArray() As Object = New Object() {qStockCode, StockName, Holding, Price, ModelPct, NAV, MarketValueFC, NavPct}
                rowModelPortfolioFundDetailsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowModelPortfolioFundDetailsRow)
                Return rowModelPortfolioFundDetailsRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema.
                ' InitVars then points the copy's fields at its own columns rather than this
                ' table's.
                Dim cln As ModelPortfolioFundDetailsDataTable = CType(MyBase.Clone,ModelPortfolioFundDetailsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base cloning and copy routines call this, so copies are this typed class and
                ' keep the typed members.
                Return New ModelPortfolioFundDetailsDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnHolding = MyBase.Columns("Holding")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnModelPct = MyBase.Columns("ModelPct")
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnNavPct = MyBase.Columns("NavPct")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column types are fixed here: String for the two text columns, Decimal for
                ' Holding and NAV, Double for the rest. Values in the Add overload must convert to
                ' these types.
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnHolding = New Global.System.Data.DataColumn("Holding", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHolding)
                Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnModelPct = New Global.System.Data.DataColumn("ModelPct", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnModelPct)
                Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnNavPct = New Global.System.Data.DataColumn("NavPct", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNavPct)
                ' Six columns become read-only; StockName and NAV stay writable.
                Me.columnqStockCode.ReadOnly = true
                ' Fifty characters for qStockCode and 200 for StockName. Longer strings are
                ' rejected when assigned.
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.MaxLength = 200
                Me.columnHolding.ReadOnly = true
                Me.columnPrice.ReadOnly = true
                Me.columnModelPct.ReadOnly = true
                Me.columnMarketValueFC.ReadOnly = true
                Me.columnNavPct.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewModelPortfolioFundDetailsRow() As ModelPortfolioFundDetailsRow
                ' The row comes from NewRowFromBuilder and stays detached until passed to
                ' AddModelPortfolioFundDetailsRow.
                Return CType(Me.NewRow,ModelPortfolioFundDetailsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow and row loading go through this factory, which is what makes every row of
                ' this table a ModelPortfolioFundDetailsRow.
                Return New ModelPortfolioFundDetailsRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type this table holds, matching the type made in
                ' NewRowFromBuilder.
                Return GetType(ModelPortfolioFundDetailsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handling runs first so the untyped RowChanged event fires before the typed
                ' one. The row is then wrapped with its action, such as Add or Change.
                MyBase.OnRowChanged(e)
                If (Not (Me.ModelPortfolioFundDetailsRowChangedEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioFundDetailsRowChanged(Me, New ModelPortfolioFundDetailsRowChangeEvent(CType(e.Row,ModelPortfolioFundDetailsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern for the pending change. The base RowChanging handlers run before
                ' ModelPortfolioFundDetailsRowChanging.
                MyBase.OnRowChanging(e)
                If (Not (Me.ModelPortfolioFundDetailsRowChangingEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioFundDetailsRowChanging(Me, New ModelPortfolioFundDetailsRowChangeEvent(CType(e.Row,ModelPortfolioFundDetailsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a row is marked Deleted. The event carries the typed row and its
                ' action.
                MyBase.OnRowDeleted(e)
                If (Not (Me.ModelPortfolioFundDetailsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioFundDetailsRowDeleted(Me, New ModelPortfolioFundDetailsRowChangeEvent(CType(e.Row,ModelPortfolioFundDetailsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the deletion takes effect, after the base RowDeleting handlers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.ModelPortfolioFundDetailsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioFundDetailsRowDeleting(Me, New ModelPortfolioFundDetailsRowChangeEvent(CType(e.Row,ModelPortfolioFundDetailsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveModelPortfolioFundDetailsRow(ByVal row As ModelPortfolioFundDetailsRow)
                ' Removes the row from the collection outright, unlike Delete. No Deleted row is
                ' left for change tracking to report.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ModelPortfolioFundDetailsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Entered only when xs already has a schema for this namespace; an empty set goes
                ' straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Cleared per candidate, so the length test compares only the current
                            ' schema's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together. The loop ends at the end of s1 or
                                ' at the first differing pair read.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Treated as already registered, so xs keeps a single copy of this
                                ' dataset schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both buffers are released on every exit path, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached after no candidate passed, or when the namespace was absent from xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
