' Defines part of a typed ADO.NET DataSet: the rest of the holiday table and a full country table,
' which stores one row per two-character country code with a name, an integer calendar template
' and who entered the row and when. Each table forwards the base DataTable row events to strongly
' typed events, so handlers get the typed row instead of a plain DataRow. The public constructor
' builds the columns through InitClass. Clone and the serialization constructor instead rebind the
' cached column fields through InitVars. The two GetTypedTableSchema functions are XML schema
' providers: each describes its table as a wildcard type and adds the owning DataSet schema to the
' caller's set only if a matching one isn't there yet.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCommon
        Inherits System.Data.DataSet
        
        Partial Public Class aaDORDAVIOCommonHolidayCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOCommonHolidayCalsavoRow)
            
            ''' <summary>
            ''' Runs the base handler first, so the generic RowChanging event fires before the typed
            ''' one and can still reject the change by throwing before typed subscribers see it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The hidden backing field of the event is Nothing until a handler is attached, so
                ' the wrapper event object is only allocated when someone is listening.
                If (Not (Me.aaDORDAVIOCommonHolidayCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOCommonHolidayCalsavoRowChanging(Me, New aaDORDAVIOCommonHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCommonHolidayCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row has been deleted. The row is marked Deleted by then, so handlers
            ''' that read its current column values will get a DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOCommonHolidayCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOCommonHolidayCalsavoRowDeleted(Me, New aaDORDAVIOCommonHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCommonHolidayCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a delete is applied, while the row's values can still be read. An
            ''' exception thrown by a handler here stops the delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOCommonHolidayCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOCommonHolidayCalsavoRowDeleting(Me, New aaDORDAVIOCommonHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCommonHolidayCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the collection completely, with no Deleted state left for a
            ''' later update to act on, unlike calling Delete on the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOCommonHolidayCalsavoRow(ByVal row As aaDORDAVIOCommonHolidayCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute, so XML serialization calls it to get the
            ''' table's schema type; it must stay Shared and keep this signature.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh, empty DataSet is created only to read its namespace and its
                ' serializable schema; no data passes through it.
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' which is where an inline schema would appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element in the diffgram namespace, the
                ' format a DataSet uses to carry row data with its change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and the table type name,
                ' so a reader of the schema can tell which typed table the wildcard type stands
                ' for.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOCommonHolidayCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Everything after this point only decides whether the DataSet's own schema still
                ' needs to be put into the caller's schema set; the returned type is the same
                ' either way.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas are grouped by target namespace, so only schemas in the DataSet's
                ' namespace are written out and compared byte by byte.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1; each candidate in the set
                        ' is then serialized into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate, so bytes left over from a longer
                            ' earlier schema can't change the length check or the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different byte lengths rule out a match at once. For example a
                            ' 1,200-byte s1 against a 1,180-byte s2 skips the byte scan.
                            If (s1.Length = s2.Length) Then
                                ' Write leaves both streams positioned at their ends, so both are
                                ' rewound before the scan. Otherwise the first ReadByte calls
                                ' would return -1.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty on purpose. The condition itself reads
                                ' one byte from each stream per pass and stops at the end of s1 or
                                ' at the first byte pair that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken to mean the schema is already in
                                ' the set, so the function returns without adding it. The Finally
                                ' block still runs and closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early Return and any exception
                        ' from Write, so both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace has no schemas yet or when no candidate passed the
                ' comparison, so the DataSet schema gets added to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIOCountryCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOCountryCalsavoRow)
            
            ''' <summary>
            ''' The five column fields cache the DataColumn objects so the typed column properties
            ''' don't need a name lookup each time. InitClass or InitVars must set them before they
            ''' are used.
            ''' </summary>
            Private columnqCountryID As System.Data.DataColumn
            
            Private columnCountryName As System.Data.DataColumn
            
            Private columnCalendarTemplate As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            ''' <summary>
            ''' Used for a new, standalone table. BeginInit and EndInit wrap InitClass so that the
            ''' columns and the primary-key constraint are set up as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOCountryCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, and no columns or rows. The
            ''' check against table.DataSet assumes the source table belongs to a DataSet; if it
            ''' doesn't, the property access fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise the new table keeps inheriting from
                ' whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level default to inherit, so they are
                ' always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores columns from the serialized data, not through
            ''' InitClass, so InitVars has to rebind the cached column fields afterward. Without it
            ''' every typed column property would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the cached fields, so they are only valid after
            ''' InitClass or InitVars has run on this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CountryNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCountryName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CalendarTemplateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCalendarTemplate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers because Browsable is false. Its value is the same as
            ''' Rows.Count, deleted-but-not-accepted rows included.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the untyped row to the typed row class. An index outside 0 to Count - 1 throws
            ''' from the underlying row collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCountryCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOCountryCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the matching OnRow overrides below, and
            ''' always after the base DataTable events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCountryCalsavoRowChanging As aaDORDAVIOCountryCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCountryCalsavoRowChanged As aaDORDAVIOCountryCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCountryCalsavoRowDeleting As aaDORDAVIOCountryCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCountryCalsavoRowDeleted As aaDORDAVIOCountryCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOCountryCalsavoRow(ByVal row As aaDORDAVIOCountryCalsavoRow)
                ' The row must come from NewaaDORDAVIOCountryCalsavoRow on this table. A row belonging to
                ' another table cannot be added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call. Rows.Add runs the constraint checks,
            ''' so a qCountryID already in the table throws a ConstraintException and the row isn't
            ''' added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOCountryCalsavoRow(ByVal qCountryID As String, ByVal CountryName As String, ByVal CalendarTemplate As Integer, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOCountryCalsavoRow
                Dim rowaaDORDAVIOCountryCalsavoRow As aaDORDAVIOCountryCalsavoRow = CType(Me.NewRow,aaDORDAVIOCountryCalsavoRow)
                ' The array order must match the column order created in InitClass (qCountryID,
                ' CountryName, CalendarTemplate, KeyInDate, KeyInBy), because ItemArray assigns by
                ' position.
                Dim columnValuesArray() As Object = New Object() {qCountryID, CountryName, CalendarTemplate, KeyInDate, KeyInBy}
                rowaaDORDAVIOCountryCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOCountryCalsavoRow)
                Return rowaaDORDAVIOCountryCalsavoRow
            End Function
            
            ''' <summary>
            ''' Depends on the primary key set up in InitClass; Rows.Find works only on a table with
            ''' a primary key. It returns Nothing when no row has that code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCountryID(ByVal qCountryID As String) As aaDORDAVIOCountryCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qCountryID}),aaDORDAVIOCountryCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows. InitVars then points the cached
            ''' column fields at the clone's own columns rather than leaving them unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As aaDORDAVIOCountryCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOCountryCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and copy routines call this, so any copy comes back as this typed
            ''' table and not a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New aaDORDAVIOCountryCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by name in the existing Columns collection without creating
            ''' any. If a column name in InitClass changes, the name here has to change with it, or
            ''' the field is left as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnCountryName = MyBase.Columns("CountryName")
                Me.columnCalendarTemplate = MyBase.Columns("CalendarTemplate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Called only from the public constructor. It creates and adds the five columns in the
            ''' order the value-based Add overload relies on, then applies the key, null and length
            ''' rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqCountryID = New System.Data.DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                Me.columnCountryName = New System.Data.DataColumn("CountryName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCountryName)
                Me.columnCalendarTemplate = New System.Data.DataColumn("CalendarTemplate", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCalendarTemplate)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The last argument marks this unique constraint as the primary key, which is what
                ' lets FindByqCountryID call Rows.Find.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqCountryID}, true))
                ' The key column rejects DBNull and duplicates. Unique repeats the rule the
                ' constraint above already enforces.
                Me.columnqCountryID.AllowDBNull = false
                Me.columnqCountryID.Unique = true
                ' A country code longer than two characters is rejected when it is set. For
                ' example "US" is accepted, but a three-character value raises an
                ' ArgumentException.
                Me.columnqCountryID.MaxLength = 2
                Me.columnCountryName.AllowDBNull = false
                ' Names up to 50 characters fit. All four other columns also reject DBNull, so
                ' every field has to be supplied before a row can be added.
                Me.columnCountryName.MaxLength = 50
                ' CalendarTemplate is an Integer column with no default value set, so a row
                ' created with NewRow has DBNull here until it is filled in.
                Me.columnCalendarTemplate.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' Entries over 20 characters raise an ArgumentException when assigned.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' The new row is detached: it takes this table's columns but isn't in Rows until one
            ''' of the Add overloads is called with it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOCountryCalsavoRow() As aaDORDAVIOCountryCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOCountryCalsavoRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this internally. That is why the casts from NewRow to the typed row,
            ''' here and in the Add overload, always succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New aaDORDAVIOCountryCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type it holds, so operations that create rows by type
            ''' produce the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOCountryCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Fires after a row is added, changed or committed, and passes the DataRowAction along
            ''' so handlers can tell these cases apart.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOCountryCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOCountryCalsavoRowChanged(Me, New aaDORDAVIOCountryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCountryCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' A handler that throws here cancels the pending change, such as a duplicate key or a
            ''' value being set, before it is applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOCountryCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOCountryCalsavoRowChanging(Me, New aaDORDAVIOCountryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCountryCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same deleted-row caveat as the holiday table: the row's current values can no longer
            ''' be read when this fires.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOCountryCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOCountryCalsavoRowDeleted(Me, New aaDORDAVIOCountryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCountryCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The last point at which handlers can read the row's current values before the delete
            ''' is applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOCountryCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOCountryCalsavoRowDeleting(Me, New aaDORDAVIOCountryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCountryCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row outright instead of marking it deleted, so a later data adapter
            ''' update won't issue a delete for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOCountryCalsavoRow(ByVal row As aaDORDAVIOCountryCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema routine as the holiday table's, differing only in the fixed
            ''' tableTypeName value. A change to one copy normally needs to be made in the other
            ''' too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOCountryCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' As above, the DataSet schema is added only when no schema already in that
                ' namespace passes the byte comparison.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Resetting s2 for each candidate keeps the length test based on that
                            ' candidate's bytes alone.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream; the scan ends at the
                                ' end of s1 or at the first mismatch.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closes both streams on every exit path, including the early Return when
                        ' a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adds the DataSet schema so that the type returned below can be resolved against
                ' it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
