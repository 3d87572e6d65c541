' Defines two strongly typed tables nested in dsCALSAVOGeneral: an upload-history table keyed by
' an auto-incrementing Id, and a table of email notification fields. Each table builds its columns
' once at construction and keeps a private field per column. Those fields are rebound by column
' name whenever the column objects change, as after cloning or deserialization. Typed add, find
' and remove methods wrap the base row collection, and overridden row hooks re-raise each change
' as a typed event. A shared schema method describes the table to XML serialization and adds the
' dataset schema to the caller's set at most once per matching check.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Setting
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        ''' <summary>
        ''' The XmlSchemaProvider attribute makes XML serializers call GetTypedTableSchema for this
        ''' type's schema rather than reflecting over its members. Rows are typed through
        ''' TypedTableBase, so enumerating the table yields aaDORDAVIOFileUploadHstRow items
        ''' directly.
        ''' </summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIOFileUploadHstDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFileUploadHstRow)
            
            ''' <summary>
            ''' Each column field is filled in two ways: InitClass creates the column on a fresh
            ''' table, and InitVars looks it up by name when the columns already exist. The *Column
            ''' properties below only hand these fields out.
            ''' </summary>
            Private columnId As DataColumn
            
            Private columnOptionCode As DataColumn
            
            Private columnUploadedFilePath As DataColumn
            
            Private columnUploadedBy As DataColumn
            
            Private columnUploadedDate As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' InitClass runs between BeginInit and EndInit, so the table defers initialization
                ' work until all columns and constraints are in place.
                MyBase.New
                Me.TableName = "aaDORDAVIOFileUploadHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows. InitClass and InitVars are not called here, so the column fields stay Nothing
            ''' until InitVars runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet, because each comparison reads
                ' table.DataSet. CaseSensitive, Locale and Namespace are set only when they differ
                ' from the dataset's values, so matching values keep following the dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' dataset-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so the
                ' fields are rebound by name instead of being created again by InitClass.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties let callers build expressions, sorts and lookups against a
            ''' specific column object without repeating its name as a string.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IdColumn() As DataColumn
                Get
                    Return Me.columnId
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OptionCodeColumn() As DataColumn
                Get
                    Return Me.columnOptionCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedFilePathColumn() As DataColumn
                Get
                    Return Me.columnUploadedFilePath
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedByColumn() As DataColumn
                Get
                    Return Me.columnUploadedBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedDateColumn() As DataColumn
                Get
                    Return Me.columnUploadedDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count counts rows marked Deleted until AcceptChanges runs, so this can
                    ' exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFileUploadHstRow
                Get
                    ' An index outside 0 to Count - 1 fails in the base Rows indexer before the
                    ' cast runs.
                    Return CType(Me.Rows(index),aaDORDAVIOFileUploadHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events carry the typed row and are raised from the overridden On* hooks
            ''' near the end of the class, after the base handlers have run.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowChanging As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowChanged As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowDeleting As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowDeleted As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOFileUploadHstRow(ByVal row As aaDORDAVIOFileUploadHstRow)
                ' The row must come from NewaaDORDAVIOFileUploadHstRow on this table. The base
                ' collection rejects a row that already belongs to this or another table.
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFileUploadHstRow(ByVal OptionCode As String, ByVal UploadedFilePath As String, ByVal UploadedBy As String, ByVal UploadedDate As Date) As aaDORDAVIOFileUploadHstRow
                Dim rowaaDORDAVIOFileUploadHstRow As aaDORDAVIOFileUploadHstRow = CType(Me.NewRow,aaDORDAVIOFileUploadHstRow)
                ' Position 0 is Id and is left as Nothing, so the value the auto-increment gave
                ' the row in NewRow is kept. The other positions must follow the column order set
                ' in InitClass.
                Dim columnValuesArray() As Object = New Object() {Nothing, OptionCode, UploadedFilePath, UploadedBy, UploadedDate}
                rowaaDORDAVIOFileUploadHstRow.ItemArray = columnValuesArray
                ' Constraints are checked here: a null in any of the four non-null columns, or a
                ' duplicate Id, makes the add fail and the row stays detached.
                Me.Rows.Add(rowaaDORDAVIOFileUploadHstRow)
                Return rowaaDORDAVIOFileUploadHstRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindById(ByVal Id As Integer) As aaDORDAVIOFileUploadHstRow
                ' Find uses the primary key that the UniqueConstraint in InitClass sets on Id, and
                ' returns Nothing when no row has that Id.
                Return CType(Me.Rows.Find(New Object() {Id}),aaDORDAVIOFileUploadHstRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' After the base copy, the clone's column objects differ from the ones its fields
                ' were set to by its constructor, so InitVars points the fields at the clone's own
                ' columns.
                Dim cln As aaDORDAVIOFileUploadHstDataTable = CType(MyBase.Clone,aaDORDAVIOFileUploadHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and copy paths call this to get an instance of the typed class,
                ' so the copy keeps the typed row and events.
                Return New aaDORDAVIOFileUploadHstDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by exact column name, so a name not present in Columns leaves the
                ' matching field Nothing and later typed access fails.
                Me.columnId = MyBase.Columns("Id")
                Me.columnOptionCode = MyBase.Columns("OptionCode")
                Me.columnUploadedFilePath = MyBase.Columns("UploadedFilePath")
                Me.columnUploadedBy = MyBase.Columns("UploadedBy")
                Me.columnUploadedDate = MyBase.Columns("UploadedDate")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in a fixed order that ItemArray assignments in
                ' AddaaDORDAVIOFileUploadHstRow depend on. Reordering here shifts every positional
                ' value.
                Me.columnId = New DataColumn("Id", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnId)
                Me.columnOptionCode = New DataColumn("OptionCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOptionCode)
                Me.columnUploadedFilePath = New DataColumn("UploadedFilePath", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadedFilePath)
                Me.columnUploadedBy = New DataColumn("UploadedBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadedBy)
                Me.columnUploadedDate = New DataColumn("UploadedDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadedDate)
                ' The final True argument makes this constraint the primary key, which is what
                ' FindById relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnId}, true))
                ' With seed -1 and step -1, rows added to an empty table get Id -1, then -2, then
                ' -3, so locally added rows always carry negative Ids.
                Me.columnId.AutoIncrement = true
                Me.columnId.AutoIncrementSeed = -1
                Me.columnId.AutoIncrementStep = -1
                Me.columnId.AllowDBNull = false
                ' Id cannot be changed once the row is in the table. Rows loaded with positive Ids
                ' keep them, and the auto-increment only fills rows added without a value.
                Me.columnId.ReadOnly = true
                Me.columnId.Unique = true
                Me.columnOptionCode.AllowDBNull = false
                ' Text longer than a MaxLength (20 for OptionCode, 260 for UploadedFilePath, 50
                ' for UploadedBy) is rejected when assigned, not truncated.
                Me.columnOptionCode.MaxLength = 20
                Me.columnUploadedFilePath.AllowDBNull = false
                Me.columnUploadedFilePath.MaxLength = 260
                Me.columnUploadedBy.AllowDBNull = false
                Me.columnUploadedBy.MaxLength = 50
                Me.columnUploadedDate.AllowDBNull = false
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFileUploadHstRow() As aaDORDAVIOFileUploadHstRow
                ' The new row is not yet in the table. It still has to be added with
                ' AddaaDORDAVIOFileUploadHstRow.
                Return CType(Me.NewRow,aaDORDAVIOFileUploadHstRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this, so every row created by the table is an
                ' aaDORDAVIOFileUploadHstRow and the casts in Item and the Add methods succeed.
                Return New aaDORDAVIOFileUploadHstRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOFileUploadHstRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The base call runs first, so handlers attached to the untyped RowChanged event
                ' see the change before handlers of the typed event.
                RaiseEvent aaDORDAVIOFileUploadHstRowChanged(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' RowChanging fires before the change is committed to the row, unlike RowChanged
                ' above.
                RaiseEvent aaDORDAVIOFileUploadHstRowChanging(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' After deletion the row's current values cannot be read, so handlers of this
                ' event should use the row's original version or its state.
                RaiseEvent aaDORDAVIOFileUploadHstRowDeleted(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOFileUploadHstRowDeleting(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFileUploadHstRow(ByVal row As aaDORDAVIOFileUploadHstRow)
                ' Rows.Remove takes the row out of the collection at once instead of marking it
                ' Deleted, so no delete is left pending for AcceptChanges or a later update to
                ' see.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' The returned type describes the table as open content: any schema elements
                ' followed by a diffgram element, plus two fixed attributes naming the dataset
                ' namespace and this table type.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A new dataset is created only to read its Namespace and its serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The first wildcard admits zero or more inline schema elements and validates them
                ' laxly.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element, which holds the row
                ' data.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFileUploadHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas with the dataset's target namespace, each one
                ' is written out and compared with the dataset schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' The second stream is emptied for each candidate schema so bytes from
                            ' the previous candidate do not remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length are skipped without a byte
                            ' comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read one byte at a time in step, and the loop
                                ' stops at the end of s1 or at the first pair of bytes that
                                ' differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the comparison found no mismatch,
                                ' so the schema is treated as already present and the set is left
                                ' unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every path, including the early return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with the target namespace exists or no candidate matched,
                ' so the dataset schema is added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _EmailNotificationDataTable
            Inherits TypedTableBase(Of _EmailNotificationRow)
            
            ''' <summary>
            ''' The thirteen column fields follow the same pattern as the upload table: set by
            ''' InitClass on a new table or by name in InitVars afterwards.
            ''' </summary>
            Private columnId As DataColumn
            
            Private columnGroupIdentifier As DataColumn
            
            Private columnEmailTo As DataColumn
            
            Private columnEmailCc As DataColumn
            
            Private columnEmailSubject As DataColumn
            
            Private columnEmailBody As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnLastKeyInDate As DataColumn
            
            Private columnLastKeyInBy As DataColumn
            
            Private columnMsgId As DataColumn
            
            Private columnStatusReason As DataColumn
            
            Private columnReportType As DataColumn
            
            Private columnqFundCode As DataColumn
            
            ''' <summary>
            ''' Construction follows the same sequence as the upload table, with the column layout
            ''' built between BeginInit and EndInit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_EmailNotification"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' As in the upload table, the source must belong to a DataSet, and only settings
                ' that differ from the dataset's are copied.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base restores the serialized columns, and InitVars then binds the fields to
                ' them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These properties return the cached column objects, so they return Nothing whenever
            ''' the fields were not bound by InitClass or InitVars.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IdColumn() As DataColumn
                Get
                    Return Me.columnId
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GroupIdentifierColumn() As DataColumn
                Get
                    Return Me.columnGroupIdentifier
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailToColumn() As DataColumn
                Get
                    Return Me.columnEmailTo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailCcColumn() As DataColumn
                Get
                    Return Me.columnEmailCc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailSubjectColumn() As DataColumn
                Get
                    Return Me.columnEmailSubject
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailBodyColumn() As DataColumn
                Get
                    Return Me.columnEmailBody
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
            Public ReadOnly Property LastKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' LastKeyInBy pairs with LastKeyInDate above, and both are exposed only as column
            ''' objects here, with no typed constraints applied in this class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastKeyInByColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
