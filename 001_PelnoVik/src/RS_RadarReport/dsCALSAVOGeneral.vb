' Strongly typed ADO.NET tables for a dataset: one holds email addresses keyed by group, the other
' holds group validation entries with a sequence and description. Each table class binds its
' DataColumn fields to real columns, by building them in InitClass or by looking them up by name
' in InitVars; the typed accessors, add methods and Find depend on those fields. Row events from
' the base DataTable are passed on as typed events carrying the typed row and action.
' GetTypedTableSchema lets XML serialization describe a table, and adds the dataset's schema to
' the schema set at most once per identical content.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOEmailAddCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOEmailAddCalsavoRow)
            
            ''' <summary>
            ''' The typed events are raised only from the OnRow* overrides below, after the base
            ''' DataTable handlers have run, so subscribers see the row already cast to the typed
            ''' row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEmailAddCalsavoRowDeleting As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Visual Basic backs each event with a hidden delegate field named after the event
            ''' plus "Event"; the overrides test that field so that no event object is built when
            ''' nobody listens.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEmailAddCalsavoRowDeleted As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOEmailAddCalsavoRow(ByVal row As aaDORDAVIOEmailAddCalsavoRow)
                ' The row must come from NewaaDORDAVIOEmailAddCalsavoRow on this table; adding it fails if
                ' it already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call and returns it; the caller gets the
            ''' attached row, not a detached copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOEmailAddCalsavoRow(ByVal qEmailGrp As String, ByVal EmailAdd As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOEmailAddCalsavoRow
                Dim rowaaDORDAVIOEmailAddCalsavoRow As aaDORDAVIOEmailAddCalsavoRow = CType(Me.NewRow,aaDORDAVIOEmailAddCalsavoRow)
                ' The array positions must follow the column order set by InitClass: qEmailGrp,
                ' EmailAdd, KeyInDate, KeyInBy; swapping two arguments of the same type is not
                ' caught.
                Dim columnValuesArray() As Object = New Object() {qEmailGrp, EmailAdd, KeyInDate, KeyInBy}
                rowaaDORDAVIOEmailAddCalsavoRow.ItemArray = columnValuesArray
                ' Constraints are checked here: a Nothing value in any of the four non-null
                ' columns, or a qEmailGrp and EmailAdd pair already in the table, makes Rows.Add
                ' throw, and the row is not added.
                Me.Rows.Add(rowaaDORDAVIOEmailAddCalsavoRow)
                Return rowaaDORDAVIOEmailAddCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the two-column primary key set up in InitClass; the argument order
            ''' must match the key order, qEmailGrp first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEmailGrpEmailAdd(ByVal qEmailGrp As String, ByVal EmailAdd As String) As aaDORDAVIOEmailAddCalsavoRow
                ' Rows.Find returns Nothing when no row has this key pair, so callers must test
                ' the result before using it.
                Return CType(Me.Rows.Find(New Object() {qEmailGrp, EmailAdd}),aaDORDAVIOEmailAddCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy of the schema with no rows, typed as the same table class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOEmailAddCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOEmailAddCalsavoDataTable)
                ' The base clone carries its own column objects, so the typed column fields must
                ' be looked up again on the clone; without this they would be Nothing or would
                ' point at the source table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base DataTable calls this when it needs a fresh instance, for example in
                ' Clone, so the copy keeps the typed class instead of a plain DataTable.
                Return New aaDORDAVIOEmailAddCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the column fields by name to columns that already exist, as after cloning or
            ''' deserialization; a column missing under that exact name leaves its field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEmailGrp = MyBase.Columns("qEmailGrp")
                Me.columnEmailAdd = MyBase.Columns("EmailAdd")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Builds the four columns and their rules the first time; it is the only place the
            ''' column order and the key are defined for this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEmailGrp = New DataColumn("qEmailGrp", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEmailGrp)
                Me.columnEmailAdd = New DataColumn("EmailAdd", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailAdd)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the primary key on qEmailGrp plus
                ' EmailAdd, which FindByqEmailGrpEmailAdd needs; the same address may appear under
                ' different groups, but not twice in one group.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEmailGrp, Me.columnEmailAdd}, true))
                Me.columnqEmailGrp.AllowDBNull = false
                ' MaxLength is checked when a value is set: a 21-character group value is rejected
                ' with an exception, while 20 characters are accepted.
                Me.columnqEmailGrp.MaxLength = 20
                Me.columnEmailAdd.AllowDBNull = false
                Me.columnEmailAdd.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOEmailAddCalsavoRow() As aaDORDAVIOEmailAddCalsavoRow
                ' The row stays detached until it is passed to AddaaDORDAVIOEmailAddCalsavoRow. It must get
                ' values for all four non-null columns before being added.
                Return CType(Me.NewRow,aaDORDAVIOEmailAddCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base class calls this for every new row, which is why the casts to
                ' aaDORDAVIOEmailAddCalsavoRow in this class succeed.
                Return New aaDORDAVIOEmailAddCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class to create, so that it matches
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOEmailAddCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so handlers attached through the DataTable's own
                ' RowChanged event are called before the typed event.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, which saves building
                ' the event-args object on each change.
                If (Not (Me.aaDORDAVIOEmailAddCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOEmailAddCalsavoRowChanged(Me, New aaDORDAVIOEmailAddCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEmailAddCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The Changing event fires before the change is committed, so a handler that throws
            ''' here stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOEmailAddCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOEmailAddCalsavoRowChanging(Me, New aaDORDAVIOEmailAddCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEmailAddCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' After deletion the row is in the Deleted state, so handlers of this event cannot
            ''' read its current column values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOEmailAddCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOEmailAddCalsavoRowDeleted(Me, New aaDORDAVIOEmailAddCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEmailAddCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting fires while the row's values can still be read, so handlers that need the
            ''' deleted data should use this event instead of Deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOEmailAddCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOEmailAddCalsavoRowDeleting(Me, New aaDORDAVIOEmailAddCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEmailAddCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and detaches it at once, so the removal is not kept as a
            ''' pending delete for a later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOEmailAddCalsavoRow(ByVal row As aaDORDAVIOEmailAddCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider attribute; XML serialization calls it to get the
            ''' table's schema type and passes in the schema set to fill.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The first wildcard admits any number of XML Schema elements, with
                ' Decimal.MaxValue standing for unbounded, so the inline schema can travel with
                ' the data.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace, the form in which the table's rows are written.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the dataset namespace and the table class name,
                ' so a reader can tell which typed table the XML describes.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOEmailAddCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' From here the dataset's schema is added to the set only when no schema with
                ' identical content is already under its target namespace.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the target namespace is absent there is nothing to compare, so the code
                ' goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' Both schemas are written out as bytes and compared byte for byte, since
                        ' XmlSchema objects give no content-based equality.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' The same stream is reused for each candidate, so it is emptied
                            ' first; otherwise the bytes of the previous schema would stay in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules the candidate out without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the end of s1 or at the first pair of bytes
                                ' that differ; both ReadByte calls move their stream forward on
                                ' each test.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present and the function returns without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every way out, including the early Return of a
                        ' matching schema and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched; the set then holds
                ' this schema for the returned type to refer to.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOGrpValidationCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOGrpValidationCalsavoRow)
            
            ''' <summary>
            ''' The six column fields are filled in InitClass or InitVars and are read by the typed
            ''' column properties.
            ''' </summary>
            Private columnqFieldName As DataColumn
            
            Private columnqValidGroup As DataColumn
            
            Private columnSequence As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass so the columns are created on a table that
                ' already has its final name.
                Me.TableName = "aaDORDAVIOGrpValidationCalsavo"
                ' BeginInit and EndInit around InitClass delay the table's initialization work
                ' until all columns and constraints are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds an empty typed table that copies the settings of an existing table, which
            ''' must belong to a DataSet because the checks below read table.DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' differs from its dataset; otherwise the new table keeps following the dataset's
                ' values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied with no condition.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized: the base constructor restores the columns from
            ''' the stream, and InitVars then binds the typed fields to them by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached field, which is Nothing until InitClass or
            ''' InitVars has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFieldNameColumn() As DataColumn
                Get
                    Return Me.columnqFieldName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qValidGroupColumn() As DataColumn
                Get
                    Return Me.columnqValidGroup
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SequenceColumn() As DataColumn
                Get
                    Return Me.columnSequence
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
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
            
            ''' <summary>
            ''' Browsable(False) hides this from the designer's property grid; the value is the same
            ''' as Rows.Count.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOGrpValidationCalsavoRow
                Get
                    ' An index outside zero to Count minus one makes Rows throw, and the cast
                    ' always succeeds because NewRowFromBuilder creates only typed rows.
                    Return CType(Me.Rows(index),aaDORDAVIOGrpValidationCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' As with the email table, these events are raised only after the matching base
            ''' DataTable handler has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGrpValidationCalsavoRowChanging As aaDORDAVIOGrpValidationCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGrpValidationCalsavoRowChanged As aaDORDAVIOGrpValidationCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGrpValidationCalsavoRowDeleting As aaDORDAVIOGrpValidationCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGrpValidationCalsavoRowDeleted As aaDORDAVIOGrpValidationCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and belong to this table's schema; adding a row that
            ''' already has a table makes Rows.Add throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOGrpValidationCalsavoRow(ByVal row As aaDORDAVIOGrpValidationCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills all six columns in one call and returns the attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOGrpValidationCalsavoRow(ByVal qFieldName As String, ByVal qValidGroup As String, ByVal Sequence As Integer, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOGrpValidationCalsavoRow
                Dim rowaaDORDAVIOGrpValidationCalsavoRow As aaDORDAVIOGrpValidationCalsavoRow = CType(Me.NewRow,aaDORDAVIOGrpValidationCalsavoRow)
                ' The array order, qFieldName, qValidGroup, Sequence, Description, KeyInDate,
                ' KeyInBy, must match the table's column order; Sequence is boxed as an Integer.
                Dim columnValuesArray() As Object = New Object() {qFieldName, qValidGroup, Sequence, Description, KeyInDate, KeyInBy}
                rowaaDORDAVIOGrpValidationCalsavoRow.ItemArray = columnValuesArray
                ' Any constraint on the table is checked here, and if it fails Rows.Add throws and
                ' the row stays out of the table.
                Me.Rows.Add(rowaaDORDAVIOGrpValidationCalsavoRow)
                Return rowaaDORDAVIOGrpValidationCalsavoRow
            End Function
            
        End Class
        
    End Class
    
End Namespace
