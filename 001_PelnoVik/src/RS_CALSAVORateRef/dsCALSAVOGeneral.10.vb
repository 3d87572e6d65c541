' Defines two strongly typed DataTable classes inside the dsCALSAVOGeneral DataSet: one holds
' enquiry script records keyed by qEnqScriptID, and the other holds mail list report rows.
' InitClass creates the columns and stores them in private fields. InitVars binds those fields
' again by column name after Clone or deserialization, so the typed column properties always point
' at the table's own columns. NewRowFromBuilder makes every NewRow call produce the typed row
' class, which the casts in the add, find and indexer members rely on. The OnRow overrides pass
' each base row event on as a typed event, and GetTypedTableSchema gives XML serialization the
' table's schema type.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Windows.Forms
Imports System.Xml.Serialization
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOSqlEnqCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOSqlEnqCalsavoRow)
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table, but not its columns or
            ''' rows. CaseSensitive, Locale and Namespace are set only when they differ from the
            ''' owning DataSet's values, so any setting left alone keeps following the DataSet. The
            ''' passed table must belong to a DataSet, because table.DataSet is read without a
            ''' check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two different CultureInfo
                ' objects with the same name count as equal and nothing is copied.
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
            ''' The base constructor restores columns and rows from the serialized data. InitVars
            ''' must then bind the column fields by name, or every typed column property would
            ''' return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field set by InitClass or InitVars. The value is
            ''' Nothing until one of those has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEnqScriptIDColumn() As DataColumn
                Get
                    Return Me.columnqEnqScriptID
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
            Public ReadOnly Property EnqSelectColumn() As DataColumn
                Get
                    Return Me.columnEnqSelect
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EnqConditionColumn() As DataColumn
                Get
                    Return Me.columnEnqCondition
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PivotGridLayoutColumn() As DataColumn
                Get
                    Return Me.columnPivotGridLayout
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StoreProcParamsColumn() As DataColumn
                Get
                    Return Me.columnStoreProcParams
                End Get
            End Property
            
            ''' <summary>
            ''' Returns Rows.Count. Browsable(false) hides it from designer property grids so it is
            ''' not taken for a column.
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
            ''' Positional indexer over Rows. An out-of-range index throws from the Rows collection.
            ''' The cast succeeds because NewRowFromBuilder makes every row this typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSqlEnqCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOSqlEnqCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each typed event is raised by the matching OnRow override below, after the base
            ''' DataTable event has run, and carries the typed row together with the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSqlEnqCalsavoRowChanging As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSqlEnqCalsavoRowChanged As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSqlEnqCalsavoRowDeleting As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSqlEnqCalsavoRowDeleted As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewRow. Adding a row that already belongs to
            ''' another table throws. Adding fails if qEnqScriptID duplicates an existing key, or if
            ''' any column marked AllowDBNull = false is still null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOSqlEnqCalsavoRow(ByVal row As aaDORDAVIOSqlEnqCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds the row in one step, so constraints are checked at once. An
            ''' ID longer than 25 characters is rejected when assigned. A qEnqScriptID that matches
            ''' an existing row throws ConstraintException, and the row is not added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOSqlEnqCalsavoRow(ByVal qEnqScriptID As String, ByVal Description As String, ByVal EnqSelect As String, ByVal EnqCondition As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal PivotGridLayout() As Byte, ByVal StoreProcParams As String) As aaDORDAVIOSqlEnqCalsavoRow
                Dim rowaaDORDAVIOSqlEnqCalsavoRow As aaDORDAVIOSqlEnqCalsavoRow = CType(Me.NewRow,aaDORDAVIOSqlEnqCalsavoRow)
                ' Array positions must match column ordinals. For example, KeyInDate sits at index
                ' 4 because it is the fifth column created in InitClass.
                Dim columnValuesArray() As Object = New Object() {qEnqScriptID, Description, EnqSelect, EnqCondition, KeyInDate, KeyInBy, PivotGridLayout, StoreProcParams}
                rowaaDORDAVIOSqlEnqCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOSqlEnqCalsavoRow)
                Return rowaaDORDAVIOSqlEnqCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the primary key that InitClass sets on qEnqScriptID, and
            ''' returns Nothing when no row matches. String matching follows the table's
            ''' CaseSensitive setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEnqScriptID(ByVal qEnqScriptID As String) As aaDORDAVIOSqlEnqCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qEnqScriptID}),aaDORDAVIOSqlEnqCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance made by CreateInstance.
            ''' InitVars then points the clone's column fields at the clone's own columns, so its
            ''' typed properties do not read columns of the original table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOSqlEnqCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSqlEnqCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Clone and Copy in the base class call this method, so the copies are of this typed
            ''' class. Without it, the cast in Clone would fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOSqlEnqCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name. If a column is missing from the collection, the lookup
            ''' returns Nothing and no error is raised, so a renamed column only shows up later as a
            ''' Nothing reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEnqScriptID = MyBase.Columns("qEnqScriptID")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnEnqSelect = MyBase.Columns("EnqSelect")
                Me.columnEnqCondition = MyBase.Columns("EnqCondition")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnPivotGridLayout = MyBase.Columns("PivotGridLayout")
                Me.columnStoreProcParams = MyBase.Columns("StoreProcParams")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their ordinal. AddaaDORDAVIOSqlEnqCalsavoRow
                ' fills ItemArray by position, so this order and that array must stay in step.
                Me.columnqEnqScriptID = New DataColumn("qEnqScriptID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEnqScriptID)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnEnqSelect = New DataColumn("EnqSelect", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEnqSelect)
                Me.columnEnqCondition = New DataColumn("EnqCondition", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEnqCondition)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnPivotGridLayout = New DataColumn("PivotGridLayout", GetType(Byte()), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPivotGridLayout)
                Me.columnStoreProcParams = New DataColumn("StoreProcParams", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStoreProcParams)
                ' Passing True makes this unique constraint the table's primary key, which
                ' FindByqEnqScriptID needs for Rows.Find.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEnqScriptID}, true))
                Me.columnqEnqScriptID.AllowDBNull = false
                Me.columnqEnqScriptID.Unique = true
                ' Together with AllowDBNull = false and Unique, every row needs a distinct,
                ' non-null ID of at most 25 characters. A 26-character ID is rejected.
                Me.columnqEnqScriptID.MaxLength = 25
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnEnqSelect.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so in practice the length of the select and
                ' condition text is not limited.
                Me.columnEnqSelect.MaxLength = 2147483647
                Me.columnEnqCondition.AllowDBNull = false
                Me.columnEnqCondition.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' StoreProcParams keeps the default AllowDBNull of True, so it may stay null.
                ' PivotGridLayout gets no MaxLength because MaxLength applies only to string
                ' columns.
                Me.columnStoreProcParams.MaxLength = 2147483647
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. The caller must fill every non-null column before adding it
            ''' with AddaaDORDAVIOSqlEnqCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOSqlEnqCalsavoRow() As aaDORDAVIOSqlEnqCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOSqlEnqCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow create aaDORDAVIOSqlEnqCalsavoRow instances. The casts in
                ' NewaaDORDAVIOSqlEnqCalsavoRow and AddaaDORDAVIOSqlEnqCalsavoRow depend on this.
                Return New aaDORDAVIOSqlEnqCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class to use when it creates typed arrays of
            ''' rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOSqlEnqCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so handlers on the plain RowChanged event see the
            ''' change before the typed event fires. The check for handlers only skips creating the
            ''' event object when nobody has subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowChanged(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a row change is committed. An exception thrown by a handler propagates
            ''' and stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowChanging(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row given here is already deleted, so a handler that reads its current values
            ''' throws DeletedRowInaccessibleException. Only the Original version can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowDeleted(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion while the row's values can still be read. A handler that
            ''' throws stops the delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowDeleting(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and removes it from the table at once, raising the
            ''' Deleting and Deleted events. Unlike DataRow.Delete, it leaves no Deleted row for a
            ''' data adapter to send as a database delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOSqlEnqCalsavoRow(ByVal row As aaDORDAVIOSqlEnqCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called through XmlSchemaProvider to describe the table's XML. The complex type holds
            ''' a sequence of two elements: any number of elements from the XML Schema namespace,
            ''' then at least one element from the DataSet diffgram namespace. It also has fixed
            ''' attributes giving the DataSet namespace and this table's type name. As a side
            ''' effect, the full DataSet schema is added to xs unless an identical copy is already
            ''' there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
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
                attribute2.FixedValue = "aaDORDAVIOSqlEnqCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Avoids adding a duplicate. The DataSet schema is written to s1, and each schema
                ' already registered under the same target namespace is written to s2 for a
                ' byte-by-byte comparison.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears s2 so the same stream can be reused for each candidate
                            ' schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length check first rules out most mismatches cheaply. Only schemas
                            ' of equal length go on to the byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams even on a mismatch. With two
                                ' 1200-byte schemas that differ at byte 40, the loop stops with
                                ' Position 41, not 1200, and the next candidate is tried. If every
                                ' byte matches, Position reaches 1200.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means the schemas are byte-identical, so the
                                ' existing schema is used and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return and on exceptions too, so both memory streams
                        ' are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace is not present, or when no registered schema
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _RptMailListDataTable
            Inherits TypedTableBase(Of _RptMailListRow)
            
            ''' <summary>
            ''' Backing fields for the mail list columns. They are exposed through the Column
            ''' properties and assigned when the table's columns are set up.
            ''' </summary>
            Private columnMailGroup As DataColumn
            
            Private columnvaDesc As DataColumn
            
            Private columnEmail As DataColumn
            
            Private columnsType As DataColumn
            
            ''' <summary>
            ''' Sets the fixed table name "_RptMailList" and then builds the columns between
            ''' BeginInit and EndInit, so checking of constraints and expressions waits until every
            ''' column exists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_RptMailList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Follows the same copying rules as the enquiry table's constructor: CaseSensitive,
            ''' Locale and Namespace are copied only when they differ from the owning DataSet's. The
            ''' source table must belong to a DataSet, and no columns are copied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            ''' <summary>
            ''' After the base constructor restores the serialized columns and rows, InitVars binds
            ''' the four column fields again by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column field. It is Nothing if the table was built without
            ''' InitClass or InitVars having run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailGroupColumn() As DataColumn
                Get
                    Return Me.columnMailGroup
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaDescColumn() As DataColumn
                Get
                    Return Me.columnvaDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailColumn() As DataColumn
                Get
                    Return Me.columnEmail
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sTypeColumn() As DataColumn
                Get
                    Return Me.columnsType
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count and is hidden from designer property grids.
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
            ''' Positional access to a typed row. An out-of-range index throws from the Rows
            ''' collection, and the cast to _RptMailListRow depends on the table creating only that
            ''' row type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _RptMailListRow
                Get
                    Return CType(Me.Rows(index),_RptMailListRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
