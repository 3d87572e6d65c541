' Defines typed ADO.NET tables nested in the DsProGenFo dataset: a source table keyed by
' qSourceID, and a mapping table keyed by the pair qSourceID and qFieldName. Each table builds its
' columns and constraints in InitClass and keeps its own references to those columns in private
' fields. The constructors, Clone and InitVars keep those fields pointing at the table's current
' Columns collection. Row creation goes through NewRowFromBuilder so every row is the typed row
' class. Change and delete notifications pass through the base DataTable first and are then raised
' again as typed events carrying the typed row.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoDORDAVIOUploadSourceIDCalsavoDataTable
            Inherits TypedTableBase(Of FoDORDAVIOUploadSourceIDCalsavoRow)
            
            ''' <summary>
            ''' Builds the source table's schema: four columns in the order qSourceID, SourceName,
            ''' KeyInDate, KeyInBy, then a primary key on qSourceID and the null and length limits.
            ''' Positional code such as an ItemArray assignment depends on this column order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqSourceID = New DataColumn("qSourceID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSourceID)
                Me.columnSourceName = New DataColumn("SourceName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceName)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the table's primary key, so Rows.Find can
                ' look rows up by qSourceID and Rows.Add rejects a second row with the same ID
                ' with a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqSourceID}, true))
                ' With AllowDBNull False, a row whose qSourceID is DBNull is rejected when it is
                ' added or its edit ends, so every stored row has an ID.
                Me.columnqSourceID.AllowDBNull = false
                Me.columnqSourceID.Unique = true
                ' MaxLength is checked when the value is set: a 15-character ID is accepted, but a
                ' 16-character one raises an ArgumentException.
                Me.columnqSourceID.MaxLength = 15
                Me.columnSourceName.AllowDBNull = false
                Me.columnSourceName.MaxLength = 250
                ' KeyInDate is a DateTime column that must hold a value, so callers have to supply
                ' a date for every row.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It is not part of Rows until it is
            ''' passed to Rows.Add, so constraints are not checked until then.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoDORDAVIOUploadSourceIDCalsavoRow() As FoDORDAVIOUploadSourceIDCalsavoRow
                ' The cast holds because DataTable.NewRow builds the row through the
                ' NewRowFromBuilder override below.
                Return CType(Me.NewRow,FoDORDAVIOUploadSourceIDCalsavoRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it makes a row, including during loads and merges, so
            ''' every row in the table is the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FoDORDAVIOUploadSourceIDCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row type to use when it needs one, for example when
            ''' it builds row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoDORDAVIOUploadSourceIDCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers are notified before
                ' the typed event fires.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, so no event-args
                ' object is built when nobody is listening.
                If (Not (Me.FoDORDAVIOUploadSourceIDCalsavoRowChangedEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row. That cast cannot fail because
                    ' NewRowFromBuilder makes every row in this table.
                    RaiseEvent FoDORDAVIOUploadSourceIDCalsavoRowChanged(Me, New FoDORDAVIOUploadSourceIDCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadSourceIDCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the change is committed. An exception from a base or typed
                ' handler therefore stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOUploadSourceIDCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOUploadSourceIDCalsavoRowChanging(Me, New FoDORDAVIOUploadSourceIDCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadSourceIDCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Deleted fires after the row is marked deleted. At that point only its original
                ' values can be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOUploadSourceIDCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOUploadSourceIDCalsavoRowDeleted(Me, New FoDORDAVIOUploadSourceIDCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadSourceIDCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires before the delete takes effect, so handlers still see the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOUploadSourceIDCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOUploadSourceIDCalsavoRowDeleting(Me, New FoDORDAVIOUploadSourceIDCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadSourceIDCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOUploadSourceIDCalsavoRow(ByVal row As FoDORDAVIOUploadSourceIDCalsavoRow)
                ' Rows.Remove takes the row out of the collection entirely. Unlike row.Delete, no
                ' deleted state is kept, so a later adapter update has no delete to send.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Gives XML serialization the schema for this table. It builds a complex type that
            ''' accepts any XSD content followed by a diffgram, and marks it with the dataset
            ''' namespace and table type name. It then makes sure the dataset's own schema is in xs,
            ''' adding it unless a byte-identical copy is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A fresh dataset is made only so its Namespace and serializable schema can be
                ' read. It is not kept after the call.
                Dim ds As DsProGenFo = New DsProGenFo
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XSD elements
                ' appear, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements only when a matching schema is known,
                ' and lets them through otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one diffgram element is required after the schema elements, because
                ' MinOccurs is 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' The fixed value ties the namespace attribute to the dataset's namespace, so
                ' serialized content must carry exactly that value.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOUploadSourceIDCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas with the same target namespace are candidates. If none is present,
                ' the code skips straight to adding dsSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1, and each candidate is
                        ' written into s2 to be compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate is written, so earlier bytes do
                            ' not affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte loop runs
                            ' only when the sizes are equal.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left them at the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first differing
                                ' byte or at the end of s1. For example, with two identical 3-byte
                                ' streams, Position reaches 3 and the match is accepted. If the
                                ' bytes differ at the second byte, the loop stops with Position at
                                ' 2.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the same
                                ' schema is already in xs and the type is returned without adding
                                ' a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, so the dataset schema is registered
                ' here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoDORDAVIOUploadMapCalsavoDataTable
            Inherits TypedTableBase(Of FoDORDAVIOUploadMapCalsavoRow)
            
            ''' <summary>
            ''' The column fields are filled by InitClass for a new table, or by InitVars after
            ''' cloning or deserialization. The typed accessors return whatever these fields hold.
            ''' </summary>
            Private columnqSourceID As DataColumn
            
            Private columnqFieldName As DataColumn
            
            Private columnExcelColName As DataColumn
            
            Private columnMapTable As DataColumn
            
            Private columnExtKey As DataColumn
            
            Private columnLocalKey As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so columns and constraints are set up as
                ' one initialization step.
                MyBase.New
                Me.TableName = "FoDORDAVIOUploadMapCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns from the serialized data, and InitVars
                ' then points the fields at those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSourceIDColumn() As DataColumn
                Get
                    Return Me.columnqSourceID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFieldNameColumn() As DataColumn
                Get
                    Return Me.columnqFieldName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExcelColNameColumn() As DataColumn
                Get
                    Return Me.columnExcelColName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MapTableColumn() As DataColumn
                Get
                    Return Me.columnMapTable
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtKeyColumn() As DataColumn
                Get
                    Return Me.columnExtKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LocalKeyColumn() As DataColumn
                Get
                    Return Me.columnLocalKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked deleted but not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOUploadMapCalsavoRow
                Get
                    ' Indexes the underlying row collection and casts the result. An index outside
                    ' 0 to Count-1 fails in Rows.
                    Return CType(Me.Rows(index),FoDORDAVIOUploadMapCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events mirror the base row events, but their handlers receive the typed
            ''' row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadMapCalsavoRowChanging As FoDORDAVIOUploadMapCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadMapCalsavoRowChanged As FoDORDAVIOUploadMapCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadMapCalsavoRowDeleting As FoDORDAVIOUploadMapCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadMapCalsavoRowDeleted As FoDORDAVIOUploadMapCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOUploadMapCalsavoRow(ByVal row As FoDORDAVIOUploadMapCalsavoRow)
                ' Adds a row built by NewFoDORDAVIOUploadMapCalsavoRow. The composite key and
                ' not-null rules are enforced at this point.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoDORDAVIOUploadMapCalsavoRow(ByVal qSourceID As String, ByVal qFieldName As String, ByVal ExcelColName As String, ByVal MapTable As String, ByVal ExtKey As String, ByVal LocalKey As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoDORDAVIOUploadMapCalsavoRow
                ' NewRow gives a detached typed row, which is then filled in one step and added.
                Dim rowFoDORDAVIOUploadMapCalsavoRow As FoDORDAVIOUploadMapCalsavoRow = CType(Me.NewRow,FoDORDAVIOUploadMapCalsavoRow)
                ' The values are positional and must follow the column order set in InitClass:
                ' qSourceID, qFieldName, ExcelColName, MapTable, ExtKey, LocalKey, KeyInDate,
                ' KeyInBy.
                Dim columnValuesArray() As Object = New Object() {qSourceID, qFieldName, ExcelColName, MapTable, ExtKey, LocalKey, KeyInDate, KeyInBy}
                ' Setting ItemArray converts and checks each value against its column. An ExtKey
                ' longer than 50 characters, for example, fails here before the row is added.
                rowFoDORDAVIOUploadMapCalsavoRow.ItemArray = columnValuesArray
                ' Adding checks the composite key: a second row with the same qSourceID and
                ' qFieldName raises a ConstraintException.
                Me.Rows.Add(rowFoDORDAVIOUploadMapCalsavoRow)
                Return rowFoDORDAVIOUploadMapCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqSourceIDqFieldName(ByVal qSourceID As String, ByVal qFieldName As String) As FoDORDAVIOUploadMapCalsavoRow
                ' Find uses the primary key set in InitClass, so the values must be passed in key
                ' order, qSourceID then qFieldName. It returns Nothing when no row has that pair.
                Return CType(Me.Rows.Find(New Object() {qSourceID, qFieldName}),FoDORDAVIOUploadMapCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an instance from CreateInstance. InitVars
                ' then re-reads the column fields by name, so the clone's typed accessors refer to
                ' the clone's own Columns.
                Dim cln As FoDORDAVIOUploadMapCalsavoDataTable = CType(MyBase.Clone,FoDORDAVIOUploadMapCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Overridden so that base cloning and copying produce this typed table rather than
                ' a plain DataTable.
                Return New FoDORDAVIOUploadMapCalsavoDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by column name. A name missing from Columns leaves that
                ' field Nothing, so renaming a column in InitClass requires the same change here.
                Me.columnqSourceID = MyBase.Columns("qSourceID")
                Me.columnqFieldName = MyBase.Columns("qFieldName")
                Me.columnExcelColName = MyBase.Columns("ExcelColName")
                Me.columnMapTable = MyBase.Columns("MapTable")
                Me.columnExtKey = MyBase.Columns("ExtKey")
                Me.columnLocalKey = MyBase.Columns("LocalKey")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Builds the mapping table's eight columns in the positional order that
            ''' AddFoDORDAVIOUploadMapCalsavoRow relies on, then sets the key and column limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqSourceID = New DataColumn("qSourceID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSourceID)
                Me.columnqFieldName = New DataColumn("qFieldName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFieldName)
                Me.columnExcelColName = New DataColumn("ExcelColName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExcelColName)
                Me.columnMapTable = New DataColumn("MapTable", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMapTable)
                Me.columnExtKey = New DataColumn("ExtKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtKey)
                Me.columnLocalKey = New DataColumn("LocalKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalKey)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The primary key is the pair qSourceID and qFieldName. ("A","X") and ("A","Y")
                ' can both exist, but adding another ("A","X") is rejected, and
                ' FindByqSourceIDqFieldName depends on this key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqSourceID, Me.columnqFieldName}, true))
                ' Every column in this table is required, and each string column has its own
                ' length limit, from 15 for qSourceID up to 100 for MapTable.
                Me.columnqSourceID.AllowDBNull = false
                Me.columnqSourceID.MaxLength = 15
                Me.columnqFieldName.AllowDBNull = false
                Me.columnqFieldName.MaxLength = 50
                Me.columnExcelColName.AllowDBNull = false
                Me.columnExcelColName.MaxLength = 50
                Me.columnMapTable.AllowDBNull = false
                ' MapTable allows up to 100 characters, twice the limit of the other name and key
                ' columns.
                Me.columnMapTable.MaxLength = 100
                Me.columnExtKey.AllowDBNull = false
                Me.columnExtKey.MaxLength = 50
                Me.columnLocalKey.AllowDBNull = false
                Me.columnLocalKey.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoDORDAVIOUploadMapCalsavoRow() As FoDORDAVIOUploadMapCalsavoRow
                ' Returns a detached typed row. It must be filled and added through
                ' AddFoDORDAVIOUploadMapCalsavoRow(row) before it belongs to the table.
                Return CType(Me.NewRow,FoDORDAVIOUploadMapCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this for every row it creates, so the cast in Item and in the
                ' row events always succeeds.
                Return New FoDORDAVIOUploadMapCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoDORDAVIOUploadMapCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' As in the source table, the base notification runs before the typed RowChanged
                ' event.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when at least one handler is attached.
                If (Not (Me.FoDORDAVIOUploadMapCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOUploadMapCalsavoRowChanged(Me, New FoDORDAVIOUploadMapCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadMapCalsavoRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
