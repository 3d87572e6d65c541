' Completes one typed table of a DataSet and declares a second, so callers work with rows of a
' known class instead of raw DataRow objects. Each table creates its own row class through
' NewRowFromBuilder, and that is why the casts in the typed accessors and events hold. Row events
' go from the base DataTable into the On… overrides. These call the base handler first and then
' raise a typed event only when a handler is attached. The event log table builds its nine columns
' once in InitClass and rebinds its column fields by name in InitVars when an instance is made by
' deserialization or cloning. The shared schema method describes a table for XML serialization and
' adds the DataSet's schema to a schema set only when no copy that compares equal is already
' there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet

    Partial Public Class aaDORDAVIOEnquiryCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOEnquiryCalsavoRow)

        ''' <summary>
        ''' The returned row is detached. It has this table's columns and defaults but is not yet in
        ''' Rows, so no constraint is checked until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewaaDORDAVIOEnquiryCalsavoRow() As aaDORDAVIOEnquiryCalsavoRow
            Return CType(Me.NewRow, aaDORDAVIOEnquiryCalsavoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table builds, including rows created while loading data, comes from
            ' here. That keeps every row an aaDORDAVIOEnquiryCalsavoRow.
            Return New aaDORDAVIOEnquiryCalsavoRow(builder)
        End Function

        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder creates, so the base table and this
        ''' method agree on the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOEnquiryCalsavoRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so the untyped RowChanged event fires before the typed one.
        ''' The implicit ...Event field is the delegate behind the typed event and is Nothing when
        ''' no handler is attached; the check then skips building the event-args object. The cast of
        ''' e.Row holds because every row comes from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowChanged(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern as OnRowChanged for the before-change notification; e.Action tells a
        ''' handler whether the row is being added, changed, committed or rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowChanging(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires after the delete; a handler receives the row in its Deleted or Detached state,
        ''' whose current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowDeleted(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before the delete takes effect, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowDeleting(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' pending delete is left for a later update; passing a row that is not in this table
        ''' fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub RemoveaaDORDAVIOEnquiryCalsavoRow(ByVal row As aaDORDAVIOEnquiryCalsavoRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Describes this table for XML serialization. It returns a complex type that allows
        ''' optional XML Schema content followed by a DiffGram element, tagged with the DataSet
        ''' namespace and this table's class name. It also makes sure the DataSet's own schema is in
        ''' the caller's schema set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' First particle: any number of elements from the XML Schema namespace, including
            ' none; Lax validates them only when a schema for them is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Second particle: exactly one element from the DiffGram namespace, since MaxOccurs
            ' keeps its default of 1. It carries the row data and its change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes let a reader of the schema find the DataSet namespace and the
            ' table class; the fresh dsCALSAVOGeneral is made only to read its namespace and
            ' schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOEnquiryCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' When the set already holds schemas for the same target namespace, each is written
            ' out and compared byte by byte with this DataSet's schema, so an equal copy is not
            ' added twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Clears the buffer so that bytes from a longer earlier schema do not
                        ' remain after a shorter one is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths cannot be the same schema, so the byte comparison is
                        ' skipped. Example: a 4,000-byte and a 4,010-byte schema go straight to
                        ' the next candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing left them at their ends.
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads one byte from each stream per step while s1 has bytes left and
                            ' the bytes read are equal; because the lengths match, s2 has as many
                            ' bytes as s1.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 is taken to mean the schemas are the same, so
                            ' the type is returned without adding dsSchema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop and any exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the set held no schema for this namespace or none compared equal;
            ' dsSchema is then added to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class aaDORDAVIOEventLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOEventLogRow)

        ''' <summary>
        ''' These fields cache the columns so the typed properties avoid a name lookup on each
        ''' access. InitClass creates them, and InitVars rebinds them by name after deserialization
        ''' or cloning.
        ''' </summary>
        Private columnqEventId As Global.System.Data.DataColumn

        Private columnEventDateTime As Global.System.Data.DataColumn

        Private columnqEventType As Global.System.Data.DataColumn

        Private columnEventSource As Global.System.Data.DataColumn

        Private columnEventMethod As Global.System.Data.DataColumn

        Private columnEventNum As Global.System.Data.DataColumn

        Private columnEventDesc As Global.System.Data.DataColumn

        Private columnEventUserID As Global.System.Data.DataColumn

        Private columnEventComputer As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds an empty table with all its columns and the key constraint. BeginInit and EndInit
        ''' bracket InitClass so the schema is set up as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "aaDORDAVIOEventLog"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns; the column
        ''' fields stay Nothing until InitVars runs. The table passed in must belong to a DataSet,
        ''' because its settings are compared with that DataSet's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Each setting is copied only when the source table overrides its DataSet; otherwise
            ' it stays unset, so this table follows the DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two CultureInfo objects for the same
            ' culture count as equal.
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
        ''' Used on deserialization. The base constructor restores the columns, and InitVars then
        ''' points the column fields at them by name, because InitClass does not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' These properties expose the cached columns for expressions, binding or reading a row by
        ''' column object; each returns Nothing if its field was never bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qEventIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property EventDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventDateTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qEventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property EventSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventSource
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property EventMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventMethod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property EventNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property EventDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property EventUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventUserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property EventComputerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventComputer
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that are not yet accepted;
        ''' Browsable(False) hides the property from designers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position; an index outside 0 to Count - 1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Default Public ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOEventLogRow
            Get
                Return CType(Me.Rows(index), aaDORDAVIOEventLogRow)
            End Get
        End Property

        ''' <summary>
        ''' These are the typed counterparts of the base row events. The On… overrides raise them
        ''' after the base events and pass the row already cast to aaDORDAVIOEventLogRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event aaDORDAVIOEventLogRowChanging As aaDORDAVIOEventLogRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event aaDORDAVIOEventLogRowChanged As aaDORDAVIOEventLogRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event aaDORDAVIOEventLogRowDeleting As aaDORDAVIOEventLogRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event aaDORDAVIOEventLogRowDeleted As aaDORDAVIOEventLogRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewaaDORDAVIOEventLogRow. Constraints are checked here, including the
        ''' unique qEventId and the non-null columns, so a duplicate key or a missing value fails at
        ''' this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub AddaaDORDAVIOEventLogRow(ByVal row As aaDORDAVIOEventLogRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. Values are assigned through ItemArray by
        ''' position, so the array order must match the column order in InitClass, and adding or
        ''' reordering a column means changing both. Example: the second value, EventDateTime, lands
        ''' in the second column, which is typed Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AddaaDORDAVIOEventLogRow(ByVal qEventId As String, ByVal EventDateTime As Date, ByVal qEventType As String, ByVal EventSource As String, ByVal EventMethod As String, ByVal EventNum As String, ByVal EventDesc As String, ByVal EventUserID As String, ByVal EventComputer As String) As aaDORDAVIOEventLogRow
            Dim rowaaDORDAVIOEventLogRow As aaDORDAVIOEventLogRow = CType(Me.NewRow, aaDORDAVIOEventLogRow)
            Dim columnValuesArray() As Object = New Object() {qEventId, EventDateTime, qEventType, EventSource, EventMethod, EventNum, EventDesc, EventUserID, EventComputer}
            ' A Nothing argument leaves its column null, which Rows.Add then rejects. A string
            ' longer than its column's MaxLength, such as a 16-character qEventId, is also
            ' refused.
            rowaaDORDAVIOEventLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOEventLogRow)
            Return rowaaDORDAVIOEventLogRow
        End Function

        ''' <summary>
        ''' Looks up the row by the primary key that InitClass sets on qEventId and returns Nothing
        ''' when no row has that key; matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function FindByqEventId(ByVal qEventId As String) As aaDORDAVIOEventLogRow
            Return CType(Me.Rows.Find(New Object() {qEventId}), aaDORDAVIOEventLogRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema, but not the data, into a new instance from
        ''' CreateInstance. InitVars then rebinds the column fields by name so the clone's typed
        ''' properties refer to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOEventLogDataTable = CType(MyBase.Clone, aaDORDAVIOEventLogDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Must return this typed class. Clone casts the base result to aaDORDAVIOEventLogDataTable and
        ''' would fail with any other type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOEventLogDataTable()
        End Function

        ''' <summary>
        ''' Binds each field by name to the column already in Columns. A name that is not found
        ''' leaves the field Nothing, so renaming a column in InitClass must be matched here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnqEventId = MyBase.Columns("qEventId")
            Me.columnEventDateTime = MyBase.Columns("EventDateTime")
            Me.columnqEventType = MyBase.Columns("qEventType")
            Me.columnEventSource = MyBase.Columns("EventSource")
            Me.columnEventMethod = MyBase.Columns("EventMethod")
            Me.columnEventNum = MyBase.Columns("EventNum")
            Me.columnEventDesc = MyBase.Columns("EventDesc")
            Me.columnEventUserID = MyBase.Columns("EventUserID")
            Me.columnEventComputer = MyBase.Columns("EventComputer")
        End Sub

        ''' <summary>
        ''' Creates the nine columns in the order AddaaDORDAVIOEventLogRow fills them, then applies
        ''' the key and per-column rules; none of the columns allows nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnqEventId = New Global.System.Data.DataColumn("qEventId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventId)
            Me.columnEventDateTime = New Global.System.Data.DataColumn("EventDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventDateTime)
            Me.columnqEventType = New Global.System.Data.DataColumn("qEventType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventType)
            Me.columnEventSource = New Global.System.Data.DataColumn("EventSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventSource)
            Me.columnEventMethod = New Global.System.Data.DataColumn("EventMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventMethod)
            Me.columnEventNum = New Global.System.Data.DataColumn("EventNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNum)
            Me.columnEventDesc = New Global.System.Data.DataColumn("EventDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventDesc)
            Me.columnEventUserID = New Global.System.Data.DataColumn("EventUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventUserID)
            Me.columnEventComputer = New Global.System.Data.DataColumn("EventComputer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventComputer)
            ' The True argument makes this unique constraint the primary key, which FindByqEventId
            ' relies on; the Unique setting below restates the same rule on the column.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventId}, True))
            Me.columnqEventId.AllowDBNull = False
            Me.columnqEventId.Unique = True
            ' MaxLength caps string values: qEventId takes at most 15 characters, qEventType 10,
            ' and EventSource and EventMethod 100 each.
            Me.columnqEventId.MaxLength = 15
            Me.columnEventDateTime.AllowDBNull = False
            Me.columnqEventType.AllowDBNull = False
            Me.columnqEventType.MaxLength = 10
            Me.columnEventSource.AllowDBNull = False
            Me.columnEventSource.MaxLength = 100
            Me.columnEventMethod.AllowDBNull = False
            Me.columnEventMethod.MaxLength = 100
            Me.columnEventNum.AllowDBNull = False
            Me.columnEventNum.MaxLength = 50
            Me.columnEventDesc.AllowDBNull = False
            ' EventDesc's limit is Integer.MaxValue, so in practice its length is not capped.
            Me.columnEventDesc.MaxLength = 2147483647
            Me.columnEventUserID.AllowDBNull = False
            Me.columnEventUserID.MaxLength = 50
            Me.columnEventComputer.AllowDBNull = False
            Me.columnEventComputer.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewaaDORDAVIOEventLogRow() As aaDORDAVIOEventLogRow
            ' The cast holds because NewRowFromBuilder creates every row as aaDORDAVIOEventLogRow.
            Return CType(Me.NewRow, aaDORDAVIOEventLogRow)
        End Function

        ''' <summary>
        ''' Base row factory for this table; returning the typed row here is what lets the casts in
        ''' Item, FindByqEventId and the row events succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOEventLogRow(builder)
        End Function

        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOEventLogRow)
        End Function

        ''' <summary>
        ''' The base RowChanged fires first, then the typed event, which is raised only when a
        ''' handler is attached through the implicit ...Event delegate field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOEventLogRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEventLogRowChanged(Me, New aaDORDAVIOEventLogRowChangeEvent(CType(e.Row, aaDORDAVIOEventLogRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Typed before-change notification, raised after the base RowChanging with the same action
        ''' and row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOEventLogRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEventLogRowChanging(Me, New aaDORDAVIOEventLogRowChangeEvent(CType(e.Row, aaDORDAVIOEventLogRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row is deleted; handlers receive it in its Deleted or Detached state,
        ''' whose current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOEventLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEventLogRowDeleted(Me, New aaDORDAVIOEventLogRowChangeEvent(CType(e.Row, aaDORDAVIOEventLogRow), e.Action))
            End If
        End Sub

    End Class

End Class
End Namespace
