' Holds part of a typed DataSet with two row tables. Each table stores a date, a text code, a
' Double value, an entry date and an entry-by string, keyed on the date and code pair. InitClass
' builds a table's columns and key when the table is created, while InitVars only looks up
' existing columns by name after cloning or deserialization, so the typed column fields point at
' the table's own columns. NewRowFromBuilder makes every row the table creates a typed row, which
' the casts in the add, find, indexer and event members depend on. Row events go to the base
' handlers first and then to the typed events. GetTypedTableSchema describes a table for XML
' serialization and adds the DataSet schema to the schema set unless an identical copy is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVORateRef
    Inherits DataSet
    
    Partial Public Class aaDORDAVIORateBenchmarkCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIORateBenchmarkCalsavoRow)
        
        ''' <summary>
        ''' Builds the schema of a freshly constructed table: five columns in a fixed order, a
        ''' composite key and per-column limits. The order of the Add calls fixes each column's
        ''' ordinal position, which is the position a value takes in a row's ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqDate = New DataColumn("qDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDate)
            Me.columnqBenchmarkCode = New DataColumn("qBenchmarkCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBenchmarkCode)
            Me.columnRate = New DataColumn("Rate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this unique constraint the table's primary key. Adding a second
            ' row with the same qDate and qBenchmarkCode raises a ConstraintException, and
            ' Rows.Find searches on this pair in this order.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqDate, Me.columnqBenchmarkCode}, true))
            ' Every column rejects DBNull, so a row left with any unset column fails when it is
            ' added to the table.
            Me.columnqDate.AllowDBNull = false
            Me.columnqBenchmarkCode.AllowDBNull = false
            ' String limits are 15 characters for the code and 25 for KeyInBy; assigning a
            ' 16-character code is rejected at assignment time rather than when the row is added.
            Me.columnqBenchmarkCode.MaxLength = 15
            Me.columnRate.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 25
        End Sub
        
        ''' <summary>
        ''' Returns a detached row holding default values. The caller must set every column, since
        ''' all of them reject DBNull, and then pass the row to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIORateBenchmarkCalsavoRow() As aaDORDAVIORateBenchmarkCalsavoRow
            ' The cast cannot fail, because NewRow obtains its row from the NewRowFromBuilder
            ' override below.
            Return CType(Me.NewRow,aaDORDAVIORateBenchmarkCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it needs a row object, so each row in the table is of
        ''' the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New aaDORDAVIORateBenchmarkCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table so that it can create and check rows of
        ''' the right type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(aaDORDAVIORateBenchmarkCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before the
        ''' typed event. The ...Event field is the delegate behind the event and is Nothing when no
        ''' handler is attached, so the typed argument object is only built when someone is
        ''' listening.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIORateBenchmarkCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORateBenchmarkCalsavoRowChanged(Me, New aaDORDAVIORateBenchmarkCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORateBenchmarkCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but this runs before the change is committed. A handler of
        ''' either event that throws stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIORateBenchmarkCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORateBenchmarkCalsavoRowChanging(Me, New aaDORDAVIORateBenchmarkCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORateBenchmarkCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been deleted; e.Row is the same row object, cast to the typed class
        ''' for the typed handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIORateBenchmarkCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORateBenchmarkCalsavoRowDeleted(Me, New aaDORDAVIORateBenchmarkCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORateBenchmarkCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before deletion, with the base handlers notified ahead of the typed ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIORateBenchmarkCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORateBenchmarkCalsavoRowDeleting(Me, New aaDORDAVIORateBenchmarkCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORateBenchmarkCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than marking it Deleted. As a
        ''' result, no pending deletion remains for AcceptChanges or an adapter update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIORateBenchmarkCalsavoRow(ByVal row As aaDORDAVIORateBenchmarkCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table: a sequence of wildcard content plus two
        ''' fixed attributes. The DataSet's schema is added to the given set only if no
        ''' byte-identical copy is already registered under the same target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
            ' The first wildcard admits zero or more elements from the XML Schema namespace and
            ' validates them laxly, so elements that cannot be resolved are accepted.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace. This
            ' is the element that carries row data and change state when a DataSet is serialized.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes carry the DataSet's namespace and the table's type name, so a
            ' reader can tell which typed table the content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIORateBenchmarkCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole DataSet schema is serialized here, so the set receives one shared schema
            ' for all tables rather than one schema per table.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when the set already holds schemas for this target
            ' namespace; otherwise the code falls through to adding the schema directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the DataSet schema written once; s2 is reused for each existing schema
                ' in turn.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write stops bytes of an earlier, longer
                        ' candidate from remaining after a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length are skipped without reading. For example, a
                        ' 500-byte s1 against a 480-byte candidate moves straight on to the next
                        ' schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first byte pair that
                            ' differs or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match: the schema already in
                            ' the set is kept and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit path, including the early Return
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no existing schema matched, so the DataSet
            ' schema is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaBNDInflationIndexDataTable
        Inherits TypedTableBase(Of aaBNDInflationIndexRow)
        
        ''' <summary>
        ''' Each field caches one column of this table so that accessors avoid lookups by name.
        ''' InitClass or InitVars sets these fields, and they must refer to this table's own
        ''' columns.
        ''' </summary>
        Private columnHistoryDate As DataColumn
        
        Private columnqIndexCode As DataColumn
        
        Private columnIndexValue As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the columns and the key constraint are set
        ''' up as a single initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaBNDInflationIndex"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table without creating any columns. It reads
        ''' table.DataSet, so the source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are set only where the source table differs
            ' from its DataSet. Settings that match are left inherited rather than pinned on this
            ' table.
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
        ''' The base constructor restores the columns from serialized data. InitVars then only binds
        ''' the fields to them; calling InitClass here would add the same columns a second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIndexCodeColumn() As DataColumn
            Get
                Return Me.columnqIndexCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndexValueColumn() As DataColumn
            Get
                Return Me.columnIndexValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from property browsers; the value is the number of rows in Rows, including rows
        ''' marked Deleted.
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
        ''' Indexes by position in Rows. An index outside 0 to Count-1 raises the collection's
        ''' out-of-range exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As aaBNDInflationIndexRow
            Get
                Return CType(Me.Rows(index),aaBNDInflationIndexRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base row events. They are raised from the On...
        ''' overrides with the row already cast to the typed class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaBNDInflationIndexRowChanging As aaBNDInflationIndexRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaBNDInflationIndexRowChanged As aaBNDInflationIndexRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaBNDInflationIndexRowDeleting As aaBNDInflationIndexRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaBNDInflationIndexRowDeleted As aaBNDInflationIndexRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built elsewhere; the key, null and length rules from InitClass are checked at
        ''' this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaBNDInflationIndexRow(ByVal row As aaBNDInflationIndexRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. The key code is not passed directly but taken
        ''' from the first column of the given parent row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaBNDInflationIndexRow(ByVal HistoryDate As Date, ByVal parentaaDORDAVIOIndexTypeCalsavoRowByFK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo As aaDORDAVIOIndexTypeCalsavoRow, ByVal IndexValue As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaBNDInflationIndexRow
            Dim rowaaBNDInflationIndexRow As aaBNDInflationIndexRow = CType(Me.NewRow,aaBNDInflationIndexRow)
            ' Values follow the column order from InitClass: HistoryDate, qIndexCode, IndexValue,
            ' KeyInDate, KeyInBy. Position 1 starts as Nothing until a parent row is given.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, Nothing, IndexValue, KeyInDate, KeyInBy}
            If (Not (parentaaDORDAVIOIndexTypeCalsavoRowByFK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo) Is Nothing) Then
                ' With a parent whose first column holds a given code, that code becomes
                ' qIndexCode. If no parent is passed, position 1 stays Nothing, the code column
                ' gets no value, and the Rows.Add below fails because the column rejects DBNull.
                columnValuesArray(1) = parentaaDORDAVIOIndexTypeCalsavoRowByFK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo(0)
            End If
            ' Assigning the whole array sets every column in one step and converts each value to
            ' its column's type; a value that cannot be converted is rejected here.
            rowaaBNDInflationIndexRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaBNDInflationIndexRow)
            Return rowaaBNDInflationIndexRow
        End Function
        
        ''' <summary>
        ''' Relies on the primary key set in InitClass. The arguments must be given in key order,
        ''' date then code, and the method returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByHistoryDateqIndexCode(ByVal HistoryDate As Date, ByVal qIndexCode As String) As aaBNDInflationIndexRow
            Return CType(Me.Rows.Find(New Object() {HistoryDate, qIndexCode}),aaBNDInflationIndexRow)
        End Function
        
        ''' <summary>
        ''' After the base clone, InitVars binds the clone's fields to the clone's own columns by
        ''' name, so its typed accessors do not point at this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As aaBNDInflationIndexDataTable = CType(MyBase.Clone,aaBNDInflationIndexDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base table calls this when it needs a new, empty table of the same class, for
        ''' example while cloning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New aaBNDInflationIndexDataTable()
        End Function
        
        ''' <summary>
        ''' Only looks columns up by name and creates nothing. A column missing from Columns leaves
        ''' its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqIndexCode = MyBase.Columns("qIndexCode")
            Me.columnIndexValue = MyBase.Columns("IndexValue")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' Same construction as the other table, with HistoryDate and qIndexCode as the key and
        ''' different string limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqIndexCode = New DataColumn("qIndexCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexCode)
            Me.columnIndexValue = New DataColumn("IndexValue", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexValue)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Makes HistoryDate plus qIndexCode the primary key that FindByHistoryDateqIndexCode
            ' searches. A duplicate pair raises a ConstraintException when the row is added.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnHistoryDate, Me.columnqIndexCode}, true))
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqIndexCode.AllowDBNull = false
            ' The code may be up to 10 characters and KeyInBy up to 20. For example, a
            ' 12-character code is rejected when it is assigned.
            Me.columnqIndexCode.MaxLength = 10
            Me.columnIndexValue.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row; every column must be set before the row is added, since
        ''' none accepts DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaBNDInflationIndexRow() As aaBNDInflationIndexRow
            Return CType(Me.NewRow,aaBNDInflationIndexRow)
        End Function
        
        ''' <summary>
        ''' Ensures each row the base table creates is an aaBNDInflationIndexRow, which keeps the
        ''' casts in Item, Find and the event overrides valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New aaBNDInflationIndexRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives the base table the typed row class it uses when creating and checking rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(aaBNDInflationIndexRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged handlers run first; the typed event is raised only when a handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaBNDInflationIndexRowChangedEvent) Is Nothing) Then
                RaiseEvent aaBNDInflationIndexRowChanged(Me, New aaBNDInflationIndexRowChangeEvent(CType(e.Row,aaBNDInflationIndexRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. An exception from a handler here stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaBNDInflationIndexRowChangingEvent) Is Nothing) Then
                RaiseEvent aaBNDInflationIndexRowChanging(Me, New aaBNDInflationIndexRowChangeEvent(CType(e.Row,aaBNDInflationIndexRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after deletion, passing the same row to typed handlers together with the action
        ''' reported by the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaBNDInflationIndexRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaBNDInflationIndexRowDeleted(Me, New aaBNDInflationIndexRowChangeEvent(CType(e.Row,aaBNDInflationIndexRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
