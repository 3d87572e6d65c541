' Defines two strongly typed DataTable classes nested in the dsCALSAVOGeneral DataSet: an
' upload-history table with a locally generated Id key, and an email-notification table. Each
' public constructor wraps InitClass in BeginInit/EndInit to build the columns. The
' deserialization constructor and Clone receive columns that already exist, so they only rebind
' the cached column fields through InitVars. Rows are added, found and removed through typed
' helpers, and the base row-change callbacks are re-raised as typed events. GetTypedTableSchema
' supplies the XML schema and adds the DataSet schema to a schema set only when no identical copy
' is already there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        ''' <summary>
        ''' The XmlSchemaProvider attribute makes XML serializers call the shared
        ''' GetTypedTableSchema for this type's schema instead of reflecting over its public
        ''' members.
        ''' </summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIOFileUploadHstDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFileUploadHstRow)
            
            ''' <summary>
            ''' Cached references to this table's columns, filled by InitClass on a new table or by
            ''' InitVars after deserialization or Clone; the column properties return these fields,
            ''' so they read Nothing until one of those has run.
            ''' </summary>
            Private columnId As DataColumn
            
            Private columnOptionCode As DataColumn
            
            Private columnUploadedFilePath As DataColumn
            
            Private columnUploadedBy As DataColumn
            
            Private columnUploadedDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The TableName is set before the columns are built; a DataSet matches XML
                ' elements to tables by this name when it reads data.
                MyBase.New
                Me.TableName = "aaDORDAVIOFileUploadHst"
                ' BeginInit and EndInit bracket InitClass so the columns and the unique constraint
                ' are set up as one initialisation batch.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when it differs from the owning DataSet, so a table
                ' that just inherits the DataSet's value keeps inheriting it rather than being
                ' pinned to a copy.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture name rather than by reference, so
                ' two separate CultureInfo objects for the same culture count as equal and Locale
                ' is left alone.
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
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base serialization constructor restores the columns from the serialized
                ' data, so only InitVars is needed to rebind the fields by name; running InitClass
                ' here would try to add columns whose names already exist.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IdColumn() As DataColumn
                Get
                    Return Me.columnId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OptionCodeColumn() As DataColumn
                Get
                    Return Me.columnOptionCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedFilePathColumn() As DataColumn
                Get
                    Return Me.columnUploadedFilePath
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedByColumn() As DataColumn
                Get
                    Return Me.columnUploadedBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedDateColumn() As DataColumn
                Get
                    Return Me.columnUploadedDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                    ' after deleting one of three rows Count still reads 3.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFileUploadHstRow
                Get
                    ' Indexes Rows from zero; the cast holds for rows built by this table because
                    ' NewRowFromBuilder creates aaDORDAVIOFileUploadHstRow objects, and an index
                    ' outside the range raises an exception from the row collection.
                    Return CType(Me.Rows(index),aaDORDAVIOFileUploadHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, raised by the OnRow overrides below
            ''' with the row already cast to aaDORDAVIOFileUploadHstRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowChanging As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowChanged As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowDeleting As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowDeleted As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOFileUploadHstRow(ByVal row As aaDORDAVIOFileUploadHstRow)
                ' The row must come from this table's NewRow or NewaaDORDAVIOFileUploadHstRow.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFileUploadHstRow(ByVal OptionCode As String, ByVal UploadedFilePath As String, ByVal UploadedBy As String, ByVal UploadedDate As Date) As aaDORDAVIOFileUploadHstRow
                ' NewRow goes through NewRowFromBuilder, so the cast yields the typed row, and the
                ' auto-increment Id is assigned at this point.
                Dim rowaaDORDAVIOFileUploadHstRow As aaDORDAVIOFileUploadHstRow = CType(Me.NewRow,aaDORDAVIOFileUploadHstRow)
                ' Values must follow the column order created in InitClass: Id, OptionCode,
                ' UploadedFilePath, UploadedBy, UploadedDate. Nothing in the Id slot keeps the
                ' auto-increment value, so the first row added to an empty table gets Id -1 and
                ' the next -2.
                Dim columnValuesArray() As Object = New Object() {Nothing, OptionCode, UploadedFilePath, UploadedBy, UploadedDate}
                rowaaDORDAVIOFileUploadHstRow.ItemArray = columnValuesArray
                ' Adding checks the row against the column rules and the unique constraint, so a
                ' value that breaks them ends in an exception rather than a stored row.
                Me.Rows.Add(rowaaDORDAVIOFileUploadHstRow)
                Return rowaaDORDAVIOFileUploadHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindById(ByVal Id As Integer) As aaDORDAVIOFileUploadHstRow
                ' Rows.Find searches the primary key, which InitClass sets to Id through the
                ' unique constraint. It returns Nothing when no row matches; a row just added with
                ' Id -1 is found by FindById(-1).
                Return CType(Me.Rows.Find(New Object() {Id}),aaDORDAVIOFileUploadHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance and copies the column
                ' structure, but the copy's cached fields are unset; without InitVars, IdColumn
                ' and the other properties would return Nothing on the clone.
                Dim cln As aaDORDAVIOFileUploadHstDataTable = CType(MyBase.Clone,aaDORDAVIOFileUploadHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here is what lets the base Clone produce an object
                ' that the cast in Clone accepts.
                Return New aaDORDAVIOFileUploadHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name; a name missing from the collection leaves the
                ' matching field as Nothing instead of raising an error.
                Me.columnId = MyBase.Columns("Id")
                Me.columnOptionCode = MyBase.Columns("OptionCode")
                Me.columnUploadedFilePath = MyBase.Columns("UploadedFilePath")
                Me.columnUploadedBy = MyBase.Columns("UploadedBy")
                Me.columnUploadedDate = MyBase.Columns("UploadedDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes the ItemArray order that the value
                ' array in AddaaDORDAVIOFileUploadHstRow relies on.
                Me.columnId = New DataColumn("Id", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnId)
                Me.columnOptionCode = New DataColumn("OptionCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOptionCode)
                Me.columnUploadedFilePath = New DataColumn("UploadedFilePath", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadedFilePath)
                Me.columnUploadedBy = New DataColumn("UploadedBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadedBy)
                Me.columnUploadedDate = New DataColumn("UploadedDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadedDate)
                ' The final True makes this constraint the table's primary key on Id, which is
                ' what Rows.Find in FindById needs.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnId}, true))
                Me.columnId.AutoIncrement = true
                ' With seed -1 and step -1, generated keys run -1, -2, -3 and so on, so they stay
                ' negative and cannot equal any positive Id already held in the table.
                Me.columnId.AutoIncrementSeed = -1
                Me.columnId.AutoIncrementStep = -1
                ' Every column rejects DBNull, so a row from NewaaDORDAVIOFileUploadHstRow must have
                ' all four data fields set before it is added.
                Me.columnId.AllowDBNull = false
                ' Id is read-only, so once a row holds its value, assigning a new Id raises an
                ' exception; keys come from the auto-increment or from loaded data.
                Me.columnId.ReadOnly = true
                Me.columnId.Unique = true
                Me.columnOptionCode.AllowDBNull = false
                ' String lengths are capped at 20 for OptionCode, 260 for UploadedFilePath and 50
                ' for UploadedBy; a 21-character option code, for example, is rejected with an
                ' exception.
                Me.columnOptionCode.MaxLength = 20
                Me.columnUploadedFilePath.AllowDBNull = false
                Me.columnUploadedFilePath.MaxLength = 260
                Me.columnUploadedBy.AllowDBNull = false
                Me.columnUploadedBy.MaxLength = 50
                Me.columnUploadedDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFileUploadHstRow() As aaDORDAVIOFileUploadHstRow
                ' Returns a detached typed row that already carries its auto-increment Id; it is
                ' not part of Rows until passed to AddaaDORDAVIOFileUploadHstRow.
                Return CType(Me.NewRow,aaDORDAVIOFileUploadHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, which is why every row the table creates is an
                ' aaDORDAVIOFileUploadHstRow rather than a plain DataRow.
                Return New aaDORDAVIOFileUploadHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds arrays of rows for
                ' this table.
                Return GetType(aaDORDAVIOFileUploadHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the untyped RowChanged event see the
                ' change before typed subscribers do.
                MyBase.OnRowChanged(e)
                ' The hidden Changed-Event delegate is Nothing when nobody has subscribed, and the
                ' check skips building the typed event arguments in that case.
                If (Not (Me.aaDORDAVIOFileUploadHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFileUploadHstRowChanged(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' A typed handler that throws here lets the exception escape before the change is
                ' committed, which stops the change just as an untyped RowChanging handler would.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOFileUploadHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFileUploadHstRowChanging(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after the row is marked Deleted, so a handler can still see the row and
                ' e.Action but can no longer read its current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFileUploadHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFileUploadHstRowDeleted(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the row is marked Deleted; as with RowChanging, an exception from
                ' a handler stops the deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFileUploadHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFileUploadHstRowDeleting(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFileUploadHstRow(ByVal row As aaDORDAVIOFileUploadHstRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted, so unlike
                ' row.Delete it leaves no deleted row behind for later change tracking to pick up.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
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
                ' The DataSet's schema is added to the shared set only once: when the set already
                ' holds schemas for the same target namespace, each one is written out and
                ' compared byte for byte with this one.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate so one stream can be reused for
                            ' every schema in the namespace.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte comparison
                            ' runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop has no body because ReadByte moves both streams
                                ' forward; it stops at the end of s1 or at the first differing
                                ' byte. With two 1200-byte schemas that first differ at byte 40,
                                ' s1.Position ends at 41, so there is no match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in the set and is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no stored schema is byte-identical, so
                ' the DataSet schema is added before the type is returned.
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
            ''' Cached references to this table's columns, read by the column properties below,
            ''' which return Nothing until the columns have been bound.
            ''' </summary>
            Private columnId As Global.System.Data.DataColumn
            
            Private columnGroupIdentifier As Global.System.Data.DataColumn
            
            Private columnEmailTo As Global.System.Data.DataColumn
            
            Private columnEmailCc As Global.System.Data.DataColumn
            
            Private columnEmailSubject As Global.System.Data.DataColumn
            
            Private columnEmailBody As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnLastKeyInDate As Global.System.Data.DataColumn
            
            Private columnLastKeyInBy As Global.System.Data.DataColumn
            
            Private columnMsgId As Global.System.Data.DataColumn
            
            Private columnStatusReason As Global.System.Data.DataColumn
            
            Private columnReportType As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The same construction pattern as the upload-history table: name first, then
                ' InitClass inside BeginInit and EndInit so the column setup is applied as one
                ' batch.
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
                ' Compares the culture names rather than the CultureInfo objects, so an equal
                ' culture from another instance does not override Locale.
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
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only rebinds the cached fields by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached field directly with no lookup, so the result is Nothing
                    ' whenever the fields have not been bound.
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
            
            ''' <summary>
            ''' Typed row events for subscribers that want an _EmailNotificationRow in the arguments
            ''' rather than a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowChanging As _EmailNotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowChanged As _EmailNotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowDeleting As _EmailNotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowDeleted As _EmailNotificationRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
