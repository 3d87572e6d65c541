' Defines typed DataTable classes for the DsProAgyBo DataSet. Each table wraps the base row-change
' hooks and raises its own events that carry typed rows. _AgentAttributeCalsavoDataTable builds
' six columns and a two-column primary key in InitClass when it is constructed. It keeps
' references to those columns in fields, and InitVars fills them again by column name after Clone
' or deserialization. GetTypedTableSchema describes a table to XML schema consumers and makes sure
' the DataSet's own schema is added to the schema set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _AgentBaseRateChartCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentBaseRateChartCalsavoRow)
            
            ''' <summary>
            ''' Passes the base row-changing notification on as the typed
            ''' _AgentBaseRateChartCalsavoRowChanging event, so handlers receive the table's row
            ''' type instead of a plain DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so the standard RowChanging event fires before the
                ' typed handlers see the row.
                MyBase.OnRowChanging(e)
                ' The hidden backing field of the event is Nothing when no handler is attached, so
                ' the argument object is only built when someone is listening.
                If (Not (Me._AgentBaseRateChartCalsavoRowChangingEvent) Is Nothing) Then
                    ' e.Action carries the DataRowAction, such as Add or Change, through to the
                    ' typed arguments unchanged.
                    RaiseEvent _AgentBaseRateChartCalsavoRowChanging(Me, New _AgentBaseRateChartCalsavoRowChangeEvent(CType(e.Row,_AgentBaseRateChartCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern, run after a deletion has been applied. For a row that was already
            ''' committed, the row is now in the Deleted state, and reading its current values in a
            ''' handler throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base notification first, typed event second, as in OnRowChanging above.
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentBaseRateChartCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentBaseRateChartCalsavoRowDeleted(Me, New _AgentBaseRateChartCalsavoRowChangeEvent(CType(e.Row,_AgentBaseRateChartCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the deletion is applied, so handlers can still read the row's current
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base RowDeleting subscribers are notified before the typed ones.
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentBaseRateChartCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentBaseRateChartCalsavoRowDeleting(Me, New _AgentBaseRateChartCalsavoRowChangeEvent(CType(e.Row,_AgentBaseRateChartCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once. Row.Delete only marks a
            ''' row, but a removed row leaves no Deleted entry for a later update to pick up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentBaseRateChartCalsavoRow(ByVal row As _AgentBaseRateChartCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema complex type that describes this table to XML serialization.
            ''' It also adds the whole DataSet schema to xs, unless xs already holds a copy that is
            ''' identical byte for byte.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type holds a sequence of two wildcard elements and two fixed
                ' attributes, with no named table columns.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A temporary DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline XML Schema part
                ' optional and unbounded. Lax processing validates content only where its schema
                ' is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with the default MaxOccurs of 1, requires exactly one element from
                ' the diffgram namespace, which carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties this table's XML to the namespace of the owning DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Names the typed table class, so a schema reader can tell which table type the
                ' element stands for.
                attribute2.FixedValue = "_AgentBaseRateChartCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is serialized here so it can be compared against schemas
                ' already present in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Another table of the same DataSet may already have added this schema. Only then
                ' is the comparison below needed.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written once into s1. Each candidate in the loop is written
                        ' into s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cut back to zero length before each candidate, so bytes left
                            ' from a longer earlier schema cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot match, so they are skipped
                            ' without a byte-by-byte check.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound, because writing the schemas left their
                                ' positions at the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because ReadByte advances both streams.
                                ' The loop stops at the end of s1 or at the first byte that
                                ' differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The end of s1 is reached only when every byte matched. Example:
                                ' two identical 1200-byte schemas run the position to 1200, so the
                                ' type is returned without adding a duplicate. If the bytes at
                                ' index 39 differ, both reads have already advanced, so the
                                ' position stops at 40, and the next candidate is tried.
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
                ' Reached when xs holds no schema for this target namespace, or when none matched
                ' byte for byte. The DataSet schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentAttributeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentAttributeCalsavoRow)
            
            ''' <summary>
            ''' The column fields are set by InitClass when the table is built and set again by
            ''' InitVars after Clone or deserialization. The Column properties below return these
            ''' fields.
            ''' </summary>
            Private columnAgentAttributeCode As Global.System.Data.DataColumn
            
            Private columnAgentAttribute As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnSortOrder As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table named _AgentAttributeCalsavo with its full column set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentAttributeCalsavo"
                ' InitClass runs between BeginInit and EndInit, so the columns and the key
                ' constraint are added as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. It adds no columns and no rows.
            ''' table.DataSet must not be Nothing, because the three checks below read it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source table differs
                ' from its own DataSet. Otherwise this table keeps the value it would inherit.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores columns and data from the serialized stream. InitVars
            ''' then looks the columns up by name to fill the fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column. The value is Nothing until InitClass or InitVars has set
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentAttributeCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgentAttributeCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentAttributeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgentAttribute
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SortOrderColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSortOrder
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this from designer property grids. The count equals
            ''' Rows.Count, which still includes rows marked Deleted until changes are accepted.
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
            ''' Indexes Rows by position. An index outside 0 to Count - 1 throws from the row
            ''' collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentAttributeCalsavoRow
                Get
                    ' The cast holds because NewRowFromBuilder creates only
                    ' _AgentAttributeCalsavoRow instances for this table.
                    Return CType(Me.Rows(index),_AgentAttributeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the On* overrides below. Each one carries the
            ''' row and its DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentAttributeCalsavoRowChanging As _AgentAttributeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentAttributeCalsavoRowChanged As _AgentAttributeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentAttributeCalsavoRowDeleting As _AgentAttributeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentAttributeCalsavoRowDeleted As _AgentAttributeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from New_AgentAttributeCalsavoRow on this table. Adding a row
            ''' that belongs to another table throws ArgumentException, and a duplicate key pair or
            ''' a missing required value throws when the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentAttributeCalsavoRow(ByVal row As _AgentAttributeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. Example: ("A01", "Colour", "text", 3,
            ''' "user", Now) yields a row with SortOrder 3. A second call with ("A01", "Colour",
            ''' ...) throws ConstraintException, and no row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentAttributeCalsavoRow(ByVal AgentAttributeCode As String, ByVal AgentAttribute As String, ByVal Description As String, ByVal SortOrder As Short, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentAttributeCalsavoRow
                Dim row_AgentAttributeCalsavoRow As _AgentAttributeCalsavoRow = CType(Me.NewRow,_AgentAttributeCalsavoRow)
                ' The array order must match the order in which InitClass adds the columns,
                ' because ItemArray assigns values by position.
                Dim columnValuesArray() As Object = New Object() {AgentAttributeCode, AgentAttribute, Description, SortOrder, KeyInBy, KeyInDate}
                ' The values are set while the row is still detached, so the constraints are only
                ' checked by Rows.Add below.
                row_AgentAttributeCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_AgentAttributeCalsavoRow)
                Return row_AgentAttributeCalsavoRow
            End Function
            
            ''' <summary>
            ''' Searches the primary key set in InitClass, with the values in the order code, then
            ''' attribute. It returns Nothing when no row has that pair, and string comparison
            ''' follows the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByAgentAttributeCodeAgentAttribute(ByVal AgentAttributeCode As String, ByVal AgentAttribute As String) As _AgentAttributeCalsavoRow
                Return CType(Me.Rows.Find(New Object() {AgentAttributeCode, AgentAttribute}),_AgentAttributeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure without rows. InitVars then points the fields at
            ''' the clone's own columns, looked up by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _AgentAttributeCalsavoDataTable = CType(MyBase.Clone,_AgentAttributeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _AgentAttributeCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by name. A name that is not in the table leaves its field as
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnAgentAttributeCode = MyBase.Columns("AgentAttributeCode")
                Me.columnAgentAttribute = MyBase.Columns("AgentAttribute")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnSortOrder = MyBase.Columns("SortOrder")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            ''' <summary>
            ''' Defines the schema. The order in which columns are added sets their positions, which
            ''' the ItemArray in Add_AgentAttributeCalsavoRow depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element rather than
                ' an attribute.
                Me.columnAgentAttributeCode = New Global.System.Data.DataColumn("AgentAttributeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentAttributeCode)
                Me.columnAgentAttribute = New Global.System.Data.DataColumn("AgentAttribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentAttribute)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnSortOrder = New Global.System.Data.DataColumn("SortOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSortOrder)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' A unique constraint over code and attribute. The final True also makes this pair
                ' the primary key, which Find relies on. ("A01", "Colour") and ("A01", "Size") can
                ' coexist, but a second ("A01", "Colour") is rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAgentAttributeCode, Me.columnAgentAttribute}, true))
                ' All six columns reject DBNull. The MaxLength values 15, 50, 500 and 50 limit
                ' only the string columns, while SortOrder and KeyInDate have no length limit.
                Me.columnAgentAttributeCode.AllowDBNull = false
                Me.columnAgentAttributeCode.MaxLength = 15
                Me.columnAgentAttribute.AllowDBNull = false
                Me.columnAgentAttribute.MaxLength = 50
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                ' SortOrder is a Short, so values range from -32768 to 32767.
                Me.columnSortOrder.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentAttributeCalsavoRow() As _AgentAttributeCalsavoRow
                ' The new row is detached. It joins the table only when it is passed to
                ' Add_AgentAttributeCalsavoRow, and the non-null rules are checked at that point.
                Return CType(Me.NewRow,_AgentAttributeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Rows built here are always _AgentAttributeCalsavoRow, which makes the casts in Item
                ' and the row events valid.
                Return New _AgentAttributeCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class to use when it creates typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_AgentAttributeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Runs after an add or change has been applied, and raises the typed Changed event
            ''' only when a handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._AgentAttributeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgentAttributeCalsavoRowChanged(Me, New _AgentAttributeCalsavoRowChangeEvent(CType(e.Row,_AgentAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. The base event fires first, then the typed one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentAttributeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentAttributeCalsavoRowChanging(Me, New _AgentAttributeCalsavoRowChangeEvent(CType(e.Row,_AgentAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a deletion. A committed row is now Deleted, so its current values can
            ''' no longer be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentAttributeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentAttributeCalsavoRowDeleted(Me, New _AgentAttributeCalsavoRowChangeEvent(CType(e.Row,_AgentAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a deletion, while the row's values are still readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentAttributeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentAttributeCalsavoRowDeleting(Me, New _AgentAttributeCalsavoRowChangeEvent(CType(e.Row,_AgentAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row outright instead of marking it Deleted, so no deletion remains for a
            ''' later update to send.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentAttributeCalsavoRow(ByVal row As _AgentAttributeCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
