' Holds part of a typed DataSet with two tables: a benchmark table with one row per
' qBenchmarkCode, carrying a description and who keyed it in and when, and a rate table holding a
' Rate for each qDate and qBenchmarkCode pair. Rows come from NewRow as typed rows, get filled
' through ItemArray in column order, and are then added to Rows, where the column rules and key
' constraints are checked. The rate table's add overload takes a parent benchmark row and copies
' its code, which links the two tables by qBenchmarkCode. Clone, deserialization and the
' table-copying constructor rebind the typed column fields through InitVars, which needs the same
' column names that InitClass creates. GetTypedTableSchema gives the XML schema for serializing a
' table and adds the dataset schema to the caller's schema set only when no byte-identical schema
' is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOBenchmarkCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOBenchmarkCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base table has finished its own deletion handling.
            ''' Handlers get the deleted row already cast to the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBenchmarkCalsavoRowDeleted As aaDORDAVIOBenchmarkCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewaaDORDAVIOBenchmarkCalsavoRow on this same table and
            ''' must not already belong to any table. A row that is attached elsewhere makes
            ''' Rows.Add throw. The key and column rules are checked during Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOBenchmarkCalsavoRow(ByVal row As aaDORDAVIOBenchmarkCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The argument order matches the column order set by InitClass. For example, calling
            ''' this twice with the same code "ABC" makes the second Rows.Add throw a
            ''' ConstraintException, because qBenchmarkCode is the primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOBenchmarkCalsavoRow(ByVal qBenchmarkCode As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOBenchmarkCalsavoRow
                ' NewRow returns a detached row with default values. If a later step throws, the
                ' row is never attached, and the table stays unchanged.
                Dim rowaaDORDAVIOBenchmarkCalsavoRow As aaDORDAVIOBenchmarkCalsavoRow = CType(Me.NewRow,aaDORDAVIOBenchmarkCalsavoRow)
                ' Assigning the whole ItemArray writes all four columns in one step. A value that
                ' breaks a column rule, such as a string longer than the column's MaxLength, is
                ' rejected at this point, before the row is added.
                Dim columnValuesArray() As Object = New Object() {qBenchmarkCode, Description, KeyInDate, KeyInBy}
                rowaaDORDAVIOBenchmarkCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOBenchmarkCalsavoRow)
                Return rowaaDORDAVIOBenchmarkCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBenchmarkCode(ByVal qBenchmarkCode As String) As aaDORDAVIOBenchmarkCalsavoRow
                ' The single key value matches the one-column primary key declared in InitClass.
                ' Find returns Nothing when no row has that code.
                Return CType(Me.Rows.Find(New Object() {qBenchmarkCode}),aaDORDAVIOBenchmarkCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies only the schema, and it gets its new instance through
                ' CreateInstance, so the cast holds. The clone's column fields start unset, so
                ' InitVars must rebind them, or the typed column properties would return Nothing.
                Dim cln As aaDORDAVIOBenchmarkCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOBenchmarkCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy build this typed class instead of a plain
                ' DataTable. Without it, the casts in Clone would fail.
                Return New aaDORDAVIOBenchmarkCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqBenchmarkCode = MyBase.Columns("qBenchmarkCode")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which the columns are added fixes their positions. The ItemArray in
                ' AddaaDORDAVIOBenchmarkCalsavoRow and the parent(0) lookup in the rate table both rely on
                ' qBenchmarkCode being column 0.
                Me.columnqBenchmarkCode = New Global.System.Data.DataColumn("qBenchmarkCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBenchmarkCode)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True argument makes this unique constraint the table's primary key,
                ' which is what FindByqBenchmarkCode and Rows.Find depend on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBenchmarkCode}, true))
                ' Benchmark codes are required and at most 15 characters long. For example, a
                ' 16-character code is rejected when it is assigned.
                Me.columnqBenchmarkCode.AllowDBNull = false
                Me.columnqBenchmarkCode.Unique = true
                Me.columnqBenchmarkCode.MaxLength = 15
                ' Every column is declared non-null. A row that leaves any of them unset fails
                ' when it is added to Rows.
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOBenchmarkCalsavoRow() As aaDORDAVIOBenchmarkCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOBenchmarkCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This makes NewRow produce typed rows. The CType casts in NewaaDORDAVIOBenchmarkCalsavoRow
                ' and AddaaDORDAVIOBenchmarkCalsavoRow depend on it.
                Return New aaDORDAVIOBenchmarkCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use when it creates typed row arrays,
                ' for example for Select results.
                Return GetType(aaDORDAVIOBenchmarkCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base method runs first, so the untyped RowChanged listeners are notified
                ' before the typed event fires.
                MyBase.OnRowChanged(e)
                ' Checking the event's backing field skips creating the event-args object when
                ' nobody is subscribed. The action in e tells handlers whether this was an add, a
                ' change, a commit or a rollback.
                If (Not (Me.aaDORDAVIOBenchmarkCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBenchmarkCalsavoRowChanged(Me, New aaDORDAVIOBenchmarkCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBenchmarkCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is applied, so handlers still see the row as it was
                ' before this edit.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOBenchmarkCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBenchmarkCalsavoRowChanging(Me, New aaDORDAVIOBenchmarkCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBenchmarkCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' When this runs, the row is already in the Deleted state. Handlers that read its
                ' values must ask for DataRowVersion.Original, because reading the current values
                ' throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOBenchmarkCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBenchmarkCalsavoRowDeleted(Me, New aaDORDAVIOBenchmarkCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBenchmarkCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised while the row can still be read normally, before it is marked as deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOBenchmarkCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBenchmarkCalsavoRowDeleting(Me, New aaDORDAVIOBenchmarkCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBenchmarkCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOBenchmarkCalsavoRow(ByVal row As aaDORDAVIOBenchmarkCalsavoRow)
                ' Rows.Remove takes the row out of the table at once, unlike DataRow.Delete. The
                ' row is therefore not kept as a pending deletion for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only for its namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' With MinOccurs 0 and MaxOccurs set to Decimal.MaxValue, any number of XML Schema
                ' elements may appear, which covers an inline schema written before the data.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element is required exactly once. It carries the row data along
                ' with row states.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' Fixed attributes tie the serialized element to this dataset's namespace and to
                ' this table's type name.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOBenchmarkCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas in the set are compared only when one already has the same target
                ' namespace. Otherwise the dataset schema goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each existing schema is then
                        ' written into s2, so the two can be compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate schema. Clearing it keeps bytes
                            ' from the previous candidate from changing the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so only equal-length
                            ' candidates get the byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together until s1 runs out or two bytes
                                ' differ. For example, with two 1200-byte streams that differ at
                                ' byte 37, the loop stops with s1.Position at 38, not 1200, and
                                ' the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already in the set. The type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path out of the Try,
                        ' including the early Return when a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is new or when no existing schema matched byte for
                ' byte. The dataset schema is added to the set here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIORateBenchmarkCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORateBenchmarkCalsavoRow)
            
            ''' <summary>
            ''' Column fields are reached through the typed column properties and are rebound by
            ''' InitVars. Each one is Nothing until the table's columns are bound.
            ''' </summary>
            Private columnqDate As Global.System.Data.DataColumn
            
            Private columnqBenchmarkCode As Global.System.Data.DataColumn
            
            Private columnRate As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' InitClass runs between BeginInit and EndInit, so the column and constraint setup
                ' is applied as a single initialization.
                MyBase.New
                Me.TableName = "aaDORDAVIORateBenchmarkCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared by their culture name strings, not as object
                ' references.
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
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then points the typed fields at them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBenchmarkCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBenchmarkCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRate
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORateBenchmarkCalsavoRow
                Get
                    ' The index is passed through to Rows, so an out-of-range index throws there.
                    ' The cast assumes that the table creates typed rows.
                    Return CType(Me.Rows(index),aaDORDAVIORateBenchmarkCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, declared with a handler type that
            ''' carries rows of this table's row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORateBenchmarkCalsavoRowChanging As aaDORDAVIORateBenchmarkCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORateBenchmarkCalsavoRowChanged As aaDORDAVIORateBenchmarkCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORateBenchmarkCalsavoRowDeleting As aaDORDAVIORateBenchmarkCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORateBenchmarkCalsavoRowDeleted As aaDORDAVIORateBenchmarkCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORateBenchmarkCalsavoRow(ByVal row As aaDORDAVIORateBenchmarkCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORateBenchmarkCalsavoRow(ByVal qDate As Date, ByVal parentaaDORDAVIOBenchmarkCalsavoRowByFK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo As aaDORDAVIOBenchmarkCalsavoRow, ByVal Rate As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIORateBenchmarkCalsavoRow
                Dim rowaaDORDAVIORateBenchmarkCalsavoRow As aaDORDAVIORateBenchmarkCalsavoRow = CType(Me.NewRow,aaDORDAVIORateBenchmarkCalsavoRow)
                ' The array follows the column order qDate, qBenchmarkCode, Rate, KeyInDate,
                ' KeyInBy. Slot 1 stays Nothing until a parent row is given.
                Dim columnValuesArray() As Object = New Object() {qDate, Nothing, Rate, KeyInDate, KeyInBy}
                If (Not (parentaaDORDAVIOBenchmarkCalsavoRowByFK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo) Is Nothing) Then
                    ' Copies column 0 of the parent, which is its qBenchmarkCode. For example, a
                    ' parent with code "ABC" makes this rate row's qBenchmarkCode "ABC". When no
                    ' parent is passed, the slot stays Nothing, and the column takes its default
                    ' value.
                    columnValuesArray(1) = parentaaDORDAVIOBenchmarkCalsavoRowByFK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo(0)
                End If
                rowaaDORDAVIORateBenchmarkCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIORateBenchmarkCalsavoRow)
                Return rowaaDORDAVIORateBenchmarkCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqDateqBenchmarkCode(ByVal qDate As Date, ByVal qBenchmarkCode As String) As aaDORDAVIORateBenchmarkCalsavoRow
                ' The key values must follow the table's primary-key column order, qDate first and
                ' qBenchmarkCode second. Find returns Nothing when no row matches both values.
                Return CType(Me.Rows.Find(New Object() {qDate, qBenchmarkCode}),aaDORDAVIORateBenchmarkCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' As in the benchmark table, the base clone is built through CreateInstance and
                ' has unbound column fields until InitVars runs.
                Dim cln As aaDORDAVIORateBenchmarkCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIORateBenchmarkCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Supplies the typed instance that the base Clone and Copy create, which the cast
                ' in Clone depends on.
                Return New aaDORDAVIORateBenchmarkCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqDate = MyBase.Columns("qDate")
                Me.columnqBenchmarkCode = MyBase.Columns("qBenchmarkCode")
                Me.columnRate = MyBase.Columns("Rate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
