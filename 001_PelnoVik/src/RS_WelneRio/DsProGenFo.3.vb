' Defines part of a strongly typed DataSet: a schema method for one nested table, a complete
' five-column table class, and the constructor of a third table. A table's public constructor sets
' its name and runs InitClass between BeginInit and EndInit. InitClass creates the columns in a
' fixed order, which the positional add method relies on, and sets a primary key and limits.
' InitVars re-reads those columns by name after cloning or deserialization. The OnRow overrides
' pass each base row event on as a typed event. GetTypedTableSchema describes a table for XML
' serialization and adds the DataSet schema to the caller's set only when no byte-identical copy
' is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
            
            ''' <summary>
            ''' Builds the XML Schema complex type for this table: any number of XSD elements
            ''' followed by one diffgram element, plus two fixed attributes. It also makes sure the
            ''' DataSet's own schema is in xs, adding it only when no schema in xs with the same
            ''' target namespace has the same serialized bytes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' Zero up to unbounded elements from the XML Schema namespace, processed laxly,
                ' leave room for an inline schema ahead of the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element, which carries the rows.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values let a reader check which DataSet namespace and which
                ' table type the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOInstructionTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas are compared only when xs already holds one for this target namespace.
                ' Otherwise the code falls straight through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is serialized once into s1. Each candidate is serialized into
                        ' s2, which is emptied with SetLength(0) before every write so earlier
                        ' bytes never linger.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be identical, so the byte
                            ' comparison is skipped for that candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams together. The loop ends at the
                                ' end of s1 or just past the first differing byte. For two
                                ' 120-byte streams that differ at index 40, it stops at position
                                ' 41, so the check below fails and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an equal
                                ' schema is already present and the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' streams are closed whether or not a match was found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none of them matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class FoCTMMapStockPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCTMMapStockPdfRow)
            
            ''' <summary>
            ''' Cached column references. InitClass sets them when the columns are created, and
            ''' InitVars sets them again after cloning or deserialization. The column properties
            ''' below simply return them.
            ''' </summary>
            Private columnqExtCode As Global.System.Data.DataColumn
            
            Private columnqLocalCode As Global.System.Data.DataColumn
            
            Private columnSourceType As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Bracketing InitClass with BeginInit and EndInit applies the column and constraint
            ''' setup as one initialization batch.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoCTMMapStockPdf"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but creates no columns.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ''' DataSet's, so matching values stay inherited. The passed table must belong to a
            ''' DataSet, since its DataSet properties are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than by object identity.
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
            ''' The base constructor restores columns and rows from the serialized data, and
            ''' InitVars then points the cached fields at those restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qExtCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqExtCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qLocalCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqLocalCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSourceType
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
            
            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) keeps it out of designer property lists.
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
            ''' The cast holds because NewRowFromBuilder makes every row of this table a
            ''' FoCTMMapStockPdfRow. An index outside 0 to Count-1 raises from Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMMapStockPdfRow
                Get
                    Return CType(Me.Rows(index),FoCTMMapStockPdfRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging, after the base handler runs and only when a handler is
            ''' attached, with a typed event argument wrapping the row and action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowChanging As FoCTMMapStockPdfRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowChanged As FoCTMMapStockPdfRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowDeleting As FoCTMMapStockPdfRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowDeleted As FoCTMMapStockPdfRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewFoCTMMapStockPdfRow on this table. Adding it runs the
            ''' primary key, non-null and length checks set up in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCTMMapStockPdfRow(ByVal row As FoCTMMapStockPdfRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position, so the array order must match the column order
            ''' fixed in InitClass: qExtCode, qLocalCode, SourceType, KeyInDate, KeyInBy. A qExtCode
            ''' already in the table violates Constraint1, and the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoCTMMapStockPdfRow(ByVal qExtCode As String, ByVal qLocalCode As String, ByVal SourceType As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCTMMapStockPdfRow
                Dim rowFoCTMMapStockPdfRow As FoCTMMapStockPdfRow = CType(Me.NewRow,FoCTMMapStockPdfRow)
                Dim columnValuesArray() As Object = New Object() {qExtCode, qLocalCode, SourceType, KeyInDate, KeyInBy}
                rowFoCTMMapStockPdfRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowFoCTMMapStockPdfRow)
                Return rowFoCTMMapStockPdfRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key, which InitClass sets to qExtCode through
            ''' Constraint1. It returns Nothing when no row has that code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqExtCode(ByVal qExtCode As String) As FoCTMMapStockPdfRow
                Return CType(Me.Rows.Find(New Object() {qExtCode}),FoCTMMapStockPdfRow)
            End Function
            
            ''' <summary>
            ''' Rows.Find only works here because Constraint1 was created as the primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance. InitVars then re-reads
                ' the columns by name from the clone, so its column properties refer to the
                ' clone's own columns.
                Dim cln As FoCTMMapStockPdfDataTable = CType(MyBase.Clone,FoCTMMapStockPdfDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a fresh table of the same type, for
            ''' example in Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoCTMMapStockPdfDataTable()
            End Function
            
            ''' <summary>
            ''' Lookups are by column name, so these strings must match the names used in InitClass.
            ''' A name that isn't found leaves its field as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqExtCode = MyBase.Columns("qExtCode")
                Me.columnqLocalCode = MyBase.Columns("qLocalCode")
                Me.columnSourceType = MyBase.Columns("SourceType")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls fixes the column ordinals that the positional
            ''' AddFoCTMMapStockPdfRow overload depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqExtCode = New Global.System.Data.DataColumn("qExtCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExtCode)
                Me.columnqLocalCode = New Global.System.Data.DataColumn("qLocalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLocalCode)
                Me.columnSourceType = New Global.System.Data.DataColumn("SourceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceType)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes Constraint1 the table's primary key on qExtCode. Rows.Find
                ' in FindByqExtCode needs that key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqExtCode}, true))
                ' All five columns reject DBNull. The four string columns are capped at 50
                ' characters, so a 51-character qLocalCode is refused when set. KeyInDate is a
                ' Date and has no length limit.
                Me.columnqExtCode.AllowDBNull = false
                Me.columnqExtCode.Unique = true
                Me.columnqExtCode.MaxLength = 50
                Me.columnqLocalCode.AllowDBNull = false
                Me.columnqLocalCode.MaxLength = 50
                Me.columnSourceType.AllowDBNull = false
                Me.columnSourceType.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It becomes part of the table only
            ''' after it is passed to AddFoCTMMapStockPdfRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCTMMapStockPdfRow() As FoCTMMapStockPdfRow
                Return CType(Me.NewRow,FoCTMMapStockPdfRow)
            End Function
            
            ''' <summary>
            ''' NewRow and the base row machinery call this factory, which is why each row in this
            ''' table can be cast to FoCTMMapStockPdfRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoCTMMapStockPdfRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class the row type it should expect when creating rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoCTMMapStockPdfRow)
            End Function
            
            ''' <summary>
            ''' Base handling runs first. The typed event is raised only when at least one handler
            ''' is attached, checked through the event's backing field, so no argument object is
            ''' built otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.FoCTMMapStockPdfRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowChanged(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed. An exception thrown by a handler propagates
            ''' to the code that changed the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FoCTMMapStockPdfRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowChanging(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as the other overrides: the base event first, then the typed Deleted
            ''' event wrapping the row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoCTMMapStockPdfRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowDeleted(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as the other overrides, for the Deleting notification raised before the
            ''' deletion completes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCTMMapStockPdfRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowDeleting(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely rather than marking it
            ''' Deleted, so it no longer appears among the table's pending deletions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCTMMapStockPdfRow(ByVal row As FoCTMMapStockPdfRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same construction as the schema method above, differing only in the fixed
            ''' tableTypeName value, which here names this table class.
            ''' </summary>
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
                attribute2.FixedValue = "FoCTMMapStockPdfDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema with this target namespace already in xs triggers the byte comparison.
                ' Otherwise the schema is added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs from dsSchema's are
                            ' skipped without a byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Walks both equal-length streams together until the end of s1 or
                                ' the first mismatched byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full pass through s1 with no mismatch counts as an
                                ' existing identical schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing happens in Finally so both streams are released even when the
                        ' loop returns early.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adds the DataSet schema only when nothing identical was found for its namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexPositionMstHst_OverviewDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionMstHst_OverviewRow)
            
            ''' <summary>
            ''' Names the table, then runs InitClass between BeginInit and EndInit so the column
            ''' setup is applied as one batch, as in the constructor above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexPositionMstHst_Overview"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
