' Defines, inside the typed DataSet dsCALSAVOGeneral, a strongly typed table for
' aaDORDAVIOFileUploadHst rows and the construction and column accessors of a second typed table,
' _EmailNotification. The public constructor builds columns and constraints through InitClass. The
' copy and deserialization paths instead rebind the column fields by name through InitVars, so the
' typed column properties return Nothing until one of those has run. Rows are created with
' NewaaDORDAVIOFileUploadHstRow or the value-list Add overload, found by primary key with
' FindById, and each DataTable row notification is re-raised as a typed event. GetTypedTableSchema
' gives XML serialization a schema type for the table and adds the DataSet's schema to the
' caller's set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_UtilityService
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed table whose every row is an aaDORDAVIOFileUploadHstRow; the XmlSchemaProvider
    ''' attribute makes XML serialization ask GetTypedTableSchema for the table's schema instead of
    ''' inferring one.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class aaDORDAVIOFileUploadHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFileUploadHstRow)
        
        ''' <summary>
        ''' Each column field is set in one of two ways: InitClass creates the column, or InitVars
        ''' looks up an existing one by name. The matching read-only property hands it out so
        ''' callers can address columns without string names.
        ''' </summary>
        Private columnId As Global.System.Data.DataColumn
        
        Private columnOptionCode As Global.System.Data.DataColumn
        
        Private columnUploadedFilePath As Global.System.Data.DataColumn
        
        Private columnUploadedBy As Global.System.Data.DataColumn
        
        Private columnUploadedDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before InitClass so that the columns and the named constraint
            ' are created on a table that already has its final name.
            MyBase.New
            Me.TableName = "aaDORDAVIOFileUploadHst"
            ' InitClass runs between BeginInit and EndInit, the table's ISupportInitialize
            ' bracket, so the column and constraint setup is completed as one initialization step.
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
            ' Locales are compared by their culture names through ToString, so two equal cultures
            ' held in different CultureInfo objects do not count as a difference.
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
            ' The base constructor restores the columns from the serialized data; InitVars then
            ' points the column fields at those restored columns, because InitClass is never
            ' called on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OptionCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptionCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadedFilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadedFilePath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked deleted but not yet accepted,
                ' since those stay in the collection until AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFileUploadHstRow
            Get
                ' The index is zero-based over Rows, so any index below 0 or at or above Count
                ' throws from the collection rather than returning Nothing.
                Return CType(Me.Rows(index),aaDORDAVIOFileUploadHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror DataTable's RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted. They are raised from the On* overrides below, after the base class has
        ''' notified its own untyped handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFileUploadHstRowChanging As aaDORDAVIOFileUploadHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFileUploadHstRowChanged As aaDORDAVIOFileUploadHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFileUploadHstRowDeleting As aaDORDAVIOFileUploadHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFileUploadHstRowDeleted As aaDORDAVIOFileUploadHstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOFileUploadHstRow(ByVal row As aaDORDAVIOFileUploadHstRow)
            ' The row must be detached and created by this table, for example by
            ' NewaaDORDAVIOFileUploadHstRow. A row that belongs to another table is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOFileUploadHstRow(ByVal OptionCode As String, ByVal UploadedFilePath As String, ByVal UploadedBy As String, ByVal UploadedDate As Date) As aaDORDAVIOFileUploadHstRow
            ' NewRow returns a detached row that already holds the next auto-increment Id, so the
            ' Id is fixed before any caller value is applied.
            Dim rowaaDORDAVIOFileUploadHstRow As aaDORDAVIOFileUploadHstRow = CType(Me.NewRow,aaDORDAVIOFileUploadHstRow)
            ' The array follows the column order set by InitClass (Id, OptionCode,
            ' UploadedFilePath, UploadedBy, UploadedDate). ItemArray skips Nothing entries, so the
            ' Id slot keeps its generated value. For example, the first row added to a new table
            ' gets -1 and the second gets -2. Nothing passed for any other column also leaves that
            ' column unset, and the non-null rules then reject the row when it is added.
            Dim columnValuesArray() As Object = New Object() {Nothing, OptionCode, UploadedFilePath, UploadedBy, UploadedDate}
            rowaaDORDAVIOFileUploadHstRow.ItemArray = columnValuesArray
            ' Adding the row enforces the column rules: Rows.Add throws if a required column is
            ' still DBNull or if the Id duplicates an existing key.
            Me.Rows.Add(rowaaDORDAVIOFileUploadHstRow)
            Return rowaaDORDAVIOFileUploadHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As aaDORDAVIOFileUploadHstRow
            ' Rows.Find searches the primary key that InitClass sets on Id, and returns Nothing
            ' when no row has that key. Locally created rows carry negative keys, so FindById(-1)
            ' returns the first row added by this table while it still holds its generated Id.
            Return CType(Me.Rows.Find(New Object() {Id}),aaDORDAVIOFileUploadHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone obtains a fresh instance through CreateInstance and copies the schema
            ' into it. InitVars then rebinds the clone's column fields by name, so they point at
            ' the columns the clone actually holds rather than at any built earlier.
            Dim cln As aaDORDAVIOFileUploadHstDataTable = CType(MyBase.Clone,aaDORDAVIOFileUploadHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy produce this typed class instead of a plain DataTable,
            ' which the cast in Clone depends on.
            Return New aaDORDAVIOFileUploadHstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' DataColumnCollection returns Nothing for a name it does not hold, so a column absent
            ' from the table leaves its field Nothing instead of throwing.
            Me.columnId = MyBase.Columns("Id")
            Me.columnOptionCode = MyBase.Columns("OptionCode")
            Me.columnUploadedFilePath = MyBase.Columns("UploadedFilePath")
            Me.columnUploadedBy = MyBase.Columns("UploadedBy")
            Me.columnUploadedDate = MyBase.Columns("UploadedDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls fixes each column's ordinal, which the ItemArray in the
            ' value-list Add overload relies on.
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnOptionCode = New Global.System.Data.DataColumn("OptionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionCode)
            Me.columnUploadedFilePath = New Global.System.Data.DataColumn("UploadedFilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadedFilePath)
            Me.columnUploadedBy = New Global.System.Data.DataColumn("UploadedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadedBy)
            Me.columnUploadedDate = New Global.System.Data.DataColumn("UploadedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadedDate)
            ' The last argument marks this unique constraint as the primary key, which is what
            ' Rows.Find in FindById searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            ' Seed -1 and step -1 make locally created rows count downward, so the first three
            ' rows get Ids -1, -2 and -3 in order of creation.
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = -1
            Me.columnId.AutoIncrementStep = -1
            Me.columnId.AllowDBNull = false
            ' Callers do not set the Id through the row; its value comes from the auto-increment
            ' and is kept through the Nothing slot in the value-list Add overload.
            Me.columnId.ReadOnly = true
            Me.columnId.Unique = true
            ' Every non-key column is required. A string longer than its MaxLength (20, 260 and 50
            ' characters here) is rejected when it is set on a row.
            Me.columnOptionCode.AllowDBNull = false
            Me.columnOptionCode.MaxLength = 20
            Me.columnUploadedFilePath.AllowDBNull = false
            Me.columnUploadedFilePath.MaxLength = 260
            Me.columnUploadedBy.AllowDBNull = false
            Me.columnUploadedBy.MaxLength = 50
            Me.columnUploadedDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOFileUploadHstRow() As aaDORDAVIOFileUploadHstRow
            ' The returned row is detached: it already has an Id but belongs to no row collection
            ' until it is passed to the row overload of AddaaDORDAVIOFileUploadHstRow.
            Return CType(Me.NewRow,aaDORDAVIOFileUploadHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is an aaDORDAVIOFileUploadHstRow. The casts in Item and in
            ' the row events rely on that.
            Return New aaDORDAVIOFileUploadHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it builds typed row arrays, for
            ' example for Select results.
            Return GetType(aaDORDAVIOFileUploadHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers see the change before
            ' the typed event. The check on the backing delegate skips building the wrapper event
            ' object when nobody has subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOFileUploadHstRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFileUploadHstRowChanged(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied, from the same base-first sequence as
            ' OnRowChanged; e.Action tells subscribers whether the row is being added, changed or
            ' committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOFileUploadHstRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFileUploadHstRowChanging(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row is marked deleted. The row stays in Rows until AcceptChanges, so
            ' the cast to the typed row still succeeds here.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOFileUploadHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFileUploadHstRowDeleted(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a deletion takes effect, with the row still holding its current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOFileUploadHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFileUploadHstRowDeleting(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOFileUploadHstRow(ByVal row As aaDORDAVIOFileUploadHstRow)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' deleted, so no deleted-row record remains for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type is a sequence of any number of elements from the XML
            ' Schema namespace, followed by at least one element from the DataSet diffgram
            ' namespace. Both use lax validation.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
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
            ' Fixed attributes record the DataSet's namespace and this table's type name, so a
            ' reader of the schema can identify which typed table the element stands for.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOFileUploadHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full schema of a new dsCALSAVOGeneral is what this method registers in the
            ' caller's set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for the same target namespace, each one is
            ' serialized and compared with this DataSet's schema. The method returns before adding
            ' a duplicate as soon as one compares as a match.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds this DataSet's schema bytes once. s2 is cleared with SetLength(0)
                    ' and refilled for each candidate, so one buffer serves the whole loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first rules out most candidates without reading any
                        ' bytes; only schemas of equal size go on to the byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until the bytes differ or s1 is
                            ' exhausted. Reaching the end of s1 is then treated as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well as on a normal exit or an exception, so
                    ' both memory streams are closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or when no schema in it compared
            ' as a match; the DataSet's schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _EmailNotificationDataTable
        Inherits Global.System.Data.TypedTableBase(Of _EmailNotificationRow)
        
        ''' <summary>
        ''' Creates the _EmailNotification table in the same order as the other table: it names the
        ''' table first, then runs InitClass inside the BeginInit/EndInit bracket.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_EmailNotification"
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
            ' As in the other table, the serialized data supplies the columns, and InitVars binds
            ' the typed fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field set by InitClass or InitVars. It yields Nothing
        ''' on a table built by the copy constructor until InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GroupIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailCcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailCc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailBody
            End Get
        End Property
        
        ''' <summary>
        ''' Status, LastKeyInDate and LastKeyInBy are exposed the same way. They return DataColumn
        ''' objects for use in expressions, sorting or binding, not the values held by any row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastKeyInBy
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
