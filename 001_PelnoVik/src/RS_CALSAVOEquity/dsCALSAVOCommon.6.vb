' Holds two typed ADO.NET tables nested in the dsCALSAVOCommon DataSet: a currency table keyed by
' a three-character code and a two-column stock list whose columns cannot be edited once a row is
' in the table. Each table builds its columns in InitClass when it is constructed. Each table
' calls InitVars to rebind its column fields by name after a clone or deserialization. Rows are
' created through the base NewRow, which calls NewRowFromBuilder, so every row the table makes is
' already the typed row class the casts expect. Row events from the base DataTable are forwarded
' as typed events. GetTypedTableSchema supplies the XML schema used when the currency table is
' serialized and registers the dataset schema in the caller's schema set at most once.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOCurrencyCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCurrencyCalsavoRow)
        
        ''' <summary>
        ''' Raised by OnRowDeleted after the base handling has run, and only when at least one
        ''' handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOCurrencyCalsavoRowDeleted As aaDORDAVIOCurrencyCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built earlier with NewaaDORDAVIOCurrencyCalsavoRow. Adding the same row
        ''' twice, or a row made by another table, makes Rows.Add throw. A qCurrencyCode already in
        ''' the table breaks the unique key and throws a ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOCurrencyCalsavoRow(ByVal row As aaDORDAVIOCurrencyCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, and returns the attached row so the caller
        ''' can keep editing it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOCurrencyCalsavoRow( _
                    ByVal qCurrencyCode As String,  _
                    ByVal CurrencyName As String,  _
                    ByVal qCountryID As String,  _
                    ByVal RoundOption As Integer,  _
                    ByVal RoundDecPoint As Integer,  _
                    ByVal SettTolerance As Double,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As aaDORDAVIOCurrencyCalsavoRow
            Dim rowaaDORDAVIOCurrencyCalsavoRow As aaDORDAVIOCurrencyCalsavoRow = CType(Me.NewRow,aaDORDAVIOCurrencyCalsavoRow)
            ' The array positions must follow the column order in InitClass (code, name, country,
            ' round option, decimal point, tolerance, key-in date, key-in by). Reordering either
            ' side puts values into the wrong columns or fails type conversion.
            Dim columnValuesArray() As Object = New Object() {qCurrencyCode, CurrencyName, qCountryID, RoundOption, RoundDecPoint, SettTolerance, KeyInDate, KeyInBy}
            ' Values are converted to each column's type here, while the row is still detached.
            ' The not-null and unique rules come into play when the row is added on the next line.
            rowaaDORDAVIOCurrencyCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOCurrencyCalsavoRow)
            Return rowaaDORDAVIOCurrencyCalsavoRow
        End Function
        
        ''' <summary>
        ''' Looks the code up through the primary key that InitClass sets on qCurrencyCode. Without
        ''' that key, Rows.Find would throw instead of searching.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCurrencyCode(ByVal qCurrencyCode As String) As aaDORDAVIOCurrencyCalsavoRow
            ' Returns Nothing when no row has the code. For example, FindByqCurrencyCode("ABC")
            ' gives either the single matching row or Nothing. Matching follows the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qCurrencyCode}),aaDORDAVIOCurrencyCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but no rows, and builds the copy through
            ' CreateInstance. InitVars then points the typed column fields at the columns the copy
            ' actually holds.
            Dim cln As aaDORDAVIOCurrencyCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOCurrencyCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base class create copies (Clone, Copy) as this typed table rather than as a
            ' plain DataTable.
            Return New aaDORDAVIOCurrencyCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name from the existing Columns collection. A name that is
        ''' not present leaves its field as Nothing, and any typed accessor that uses that field
        ''' then fails. Keep these names identical to those in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnCurrencyName = MyBase.Columns("CurrencyName")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnRoundOption = MyBase.Columns("RoundOption")
            Me.columnRoundDecPoint = MyBase.Columns("RoundDecPoint")
            Me.columnSettTolerance = MyBase.Columns("SettTolerance")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the order that fixes their ItemArray positions, then applies the
        ''' key and the length and null rules. Runs once from the constructor, between BeginInit and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnCurrencyName = New Global.System.Data.DataColumn("CurrencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyName)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnRoundOption = New Global.System.Data.DataColumn("RoundOption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundOption)
            Me.columnRoundDecPoint = New Global.System.Data.DataColumn("RoundDecPoint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundDecPoint)
            Me.columnSettTolerance = New Global.System.Data.DataColumn("SettTolerance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettTolerance)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The last argument marks this unique constraint as the primary key. Both
            ' FindByqCurrencyCode and the duplicate check on add depend on it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCurrencyCode}, true))
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.Unique = true
            ' A code longer than three characters is rejected when it is assigned. For example,
            ' "ABCD" throws, while "ABC" is accepted.
            Me.columnqCurrencyCode.MaxLength = 3
            ' From here on, every column is required, so adding a row that leaves any of them null
            ' fails.
            Me.columnCurrencyName.AllowDBNull = false
            Me.columnCurrencyName.MaxLength = 50
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            Me.columnRoundOption.AllowDBNull = false
            Me.columnRoundDecPoint.AllowDBNull = false
            Me.columnSettTolerance.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the table's schema. It takes part in Find, Count and the
        ''' events only after it is passed to AddaaDORDAVIOCurrencyCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOCurrencyCalsavoRow() As aaDORDAVIOCurrencyCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOCurrencyCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow and by loading code, so every row the table creates is this
        ''' typed class. That is why the CType casts elsewhere succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOCurrencyCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it builds typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOCurrencyCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Lets the base class raise its own RowChanged first, then raises the typed event with the
        ''' row cast to the typed class. The argument object is built only when a handler exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOCurrencyCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowChanged(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but runs before a change is committed to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOCurrencyCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowChanging(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards deletions after the base handling; the row passed on is already in the Deleted
        ''' state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOCurrencyCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowDeleted(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the notice that a row is about to be deleted, before the row's state changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOCurrencyCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowDeleting(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted. As a result,
        ''' no deletion remains in the table's change tracking for that row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOCurrencyCalsavoRow(ByVal row As aaDORDAVIOCurrencyCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the table for XML serialization as a sequence of any schema elements followed
        ''' by one diffgram element, tagged with fixed namespace and tableTypeName attributes. It
        ''' also makes sure the whole dataset schema appears in the caller's set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Allows zero to unbounded elements from the XML Schema namespace, checked only where
            ' a matching definition is known (Lax).
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Requires at least one diffgram element, which carries the row data and change
            ' states.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the dataset's own Namespace, so the serialized type
            ' names its owning dataset.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOCurrencyCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Uses the schema of the whole dataset, not just this table, because the table's type
            ' is defined inside it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison below runs only when the set already holds schemas for the same
            ' target namespace. Otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the dataset schema as bytes, and s2 is reused for each candidate schema
                ' already in the set.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so each candidate is written into an empty stream and no
                        ' bytes are left over from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte lengths cannot match, so only equal-length
                        ' pairs reach the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte.
                            ' The comparison counts reaching the end of s1 as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returns early when an equal schema is already present, so the
                                ' set never receives a second copy.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit path, the early Return included, so both memory streams
                    ' are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no equal schema was found, including when a schema with the same
            ' namespace but different content is already in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class StockViewDropListDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockViewDropListRow)
        
        ''' <summary>
        ''' Set by InitClass on construction and by InitVars after clone or deserialization; read
        ''' through qStockCodeColumn.
        ''' </summary>
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit wrap InitClass, so the columns and their settings are applied as
        ''' one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StockViewDropList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies name and settings from an existing table but creates no columns. CaseSensitive,
        ''' Locale and Namespace are copied only where they differ from the source dataset's values;
        ''' otherwise they keep following whatever dataset holds this table. The source table must
        ''' belong to a DataSet, because each comparison reads table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from serialized data, so only InitVars is
        ''' needed to bind the typed fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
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
        
        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given index to the typed class. An index outside 0 to Count - 1
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StockViewDropListRow
            Get
                Return CType(Me.Rows(index),StockViewDropListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging before a change to a row is committed, and only when a handler
        ''' is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockViewDropListRowChanging As StockViewDropListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockViewDropListRowChanged As StockViewDropListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockViewDropListRowDeleting As StockViewDropListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockViewDropListRowDeleted As StockViewDropListRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created earlier by NewStockViewDropListRow. There is no key on this table, so
        ''' duplicate codes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddStockViewDropListRow(ByVal row As StockViewDropListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddStockViewDropListRow(ByVal qStockCode As String, ByVal StockName As String) As StockViewDropListRow
            Dim rowStockViewDropListRow As StockViewDropListRow = CType(Me.NewRow,StockViewDropListRow)
            ' Order must match InitClass: qStockCode first, then StockName.
            Dim columnValuesArray() As Object = New Object() {qStockCode, StockName}
            ' The columns are read-only, but they can still be filled here because the row is not
            ' yet in the table. Setting the same values after the Add on the next line would
            ' throw.
            rowStockViewDropListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStockViewDropListRow)
            Return rowStockViewDropListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema without rows. InitVars then binds this clone's own
            ' column fields by name.
            Dim cln As StockViewDropListDataTable = CType(MyBase.Clone,StockViewDropListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Makes base copies of this table come back as StockViewDropListDataTable.
            Return New StockViewDropListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnqStockCode.ReadOnly = true
            ' Codes longer than 50 characters, or names longer than 200 below, are rejected when
            ' assigned.
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.ReadOnly = true
            Me.columnStockName.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewStockViewDropListRow() As StockViewDropListRow
            Return CType(Me.NewRow,StockViewDropListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StockViewDropListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StockViewDropListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.StockViewDropListRowChangedEvent) Is Nothing) Then
                RaiseEvent StockViewDropListRowChanged(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StockViewDropListRowChangingEvent) Is Nothing) Then
                RaiseEvent StockViewDropListRowChanging(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
