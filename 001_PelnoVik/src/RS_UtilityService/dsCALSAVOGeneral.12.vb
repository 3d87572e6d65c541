' Defines two typed in-memory tables nested in the dsCALSAVOGeneral dataset: one holds saved
' enquiry scripts keyed by a unique script ID, and the other holds four-column mail-list rows.
' When a table is built fresh, InitClass creates its columns, lengths, null rules and primary key.
' After cloning or deserialization, InitVars instead binds the cached column fields by name to
' columns that already exist. Rows are created through the base NewRow, which calls
' NewRowFromBuilder, so every row is the typed row class that the casts throughout depend on. The
' OnRow overrides forward base change notifications to typed events, and GetTypedTableSchema
' supplies the XML schema, adding the dataset's schema to a schema set only when no matching one
' is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOSqlEnqCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSqlEnqCalsavoRow)
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but adds no columns and leaves
            ''' the column fields unset. CaseSensitive, Locale and Namespace are copied only where
            ''' they differ from the source's dataset, so values the source merely inherited stay
            ''' inherited here. The source table must belong to a DataSet; otherwise reading
            ''' table.DataSet throws a NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string, so two distinct CultureInfo
                ' objects for the same culture count as equal and nothing is copied.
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
            
            ''' <summary>
            ''' Deserialization constructor. The base restores columns, constraints and rows from
            ''' the serialized info, and InitClass is not run. InitVars then points the cached
            ''' column fields at the restored columns by name; without it every Column property
            ''' would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns a cached field, so it is only as current as the last
            ''' InitClass or InitVars call on this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEnqScriptIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEnqScriptID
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
            Public ReadOnly Property EnqSelectColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEnqSelect
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EnqConditionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEnqCondition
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PivotGridLayoutColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPivotGridLayout
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StoreProcParamsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStoreProcParams
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) keeps it out of designer property grids, where
            ''' it would otherwise clash with the row-list view.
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
            ''' Indexes by position in Rows, so an index outside 0 to Count-1 throws from the
            ''' collection. The cast holds because NewRowFromBuilder makes every row of this table
            ''' the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSqlEnqCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOSqlEnqCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, always after the
            ''' matching base notification has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSqlEnqCalsavoRowChanging As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSqlEnqCalsavoRowChanged As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSqlEnqCalsavoRowDeleting As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSqlEnqCalsavoRowDeleted As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and made by this table's NewRow. Rows.Add enforces the
            ''' schema: a second row with an existing qEnqScriptID throws a ConstraintException, and
            ''' a null in any non-null column throws a NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOSqlEnqCalsavoRow(ByVal row As aaDORDAVIOSqlEnqCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a detached typed row, fills it in one assignment through ItemArray and adds
            ''' it, so constraints are checked once at the Add. A Nothing argument leaves its column
            ''' at its default DBNull, which Rows.Add accepts only for PivotGridLayout and
            ''' StoreProcParams. A 26-character qEnqScriptID is rejected because that column's
            ''' MaxLength is 25.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOSqlEnqCalsavoRow(ByVal qEnqScriptID As String, ByVal Description As String, ByVal EnqSelect As String, ByVal EnqCondition As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal PivotGridLayout() As Byte, ByVal StoreProcParams As String) As aaDORDAVIOSqlEnqCalsavoRow
                Dim rowaaDORDAVIOSqlEnqCalsavoRow As aaDORDAVIOSqlEnqCalsavoRow = CType(Me.NewRow,aaDORDAVIOSqlEnqCalsavoRow)
                ' The array order must match the column order fixed by the Columns.Add calls in
                ' InitClass. Swapping two entries would put values in the wrong columns or fail
                ' the Date and Byte() type conversions.
                Dim columnValuesArray() As Object = New Object() {qEnqScriptID, Description, EnqSelect, EnqCondition, KeyInDate, KeyInBy, PivotGridLayout, StoreProcParams}
                rowaaDORDAVIOSqlEnqCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOSqlEnqCalsavoRow)
                Return rowaaDORDAVIOSqlEnqCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key that InitClass sets on qEnqScriptID, and returns
            ''' Nothing when no row has that ID. String matching follows the table's CaseSensitive
            ''' setting, so "abc" finds a row keyed "ABC" unless case sensitivity is on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEnqScriptID(ByVal qEnqScriptID As String) As aaDORDAVIOSqlEnqCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qEnqScriptID}),aaDORDAVIOSqlEnqCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema, but not the rows, into an instance from
            ''' CreateInstance. InitVars then rebinds the clone's column fields to the clone's own
            ''' columns by name, so its Column properties never refer to columns of the original.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIOSqlEnqCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSqlEnqCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base Clone and Copy so that they produce this typed table instead of a
            ''' plain DataTable; the cast in Clone depends on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOSqlEnqCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by its exact name. A name missing from Columns yields Nothing
            ''' rather than an error, so these strings must stay identical to those used in
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            ''' <summary>
            ''' Builds the full schema for a fresh table. The Columns.Add order fixes each column's
            ''' ordinal, which the ItemArray in the value-taking Add overload relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEnqScriptID = New Global.System.Data.DataColumn("qEnqScriptID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEnqScriptID)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnEnqSelect = New Global.System.Data.DataColumn("EnqSelect", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEnqSelect)
                Me.columnEnqCondition = New Global.System.Data.DataColumn("EnqCondition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEnqCondition)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnPivotGridLayout = New Global.System.Data.DataColumn("PivotGridLayout", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPivotGridLayout)
                Me.columnStoreProcParams = New Global.System.Data.DataColumn("StoreProcParams", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStoreProcParams)
                ' The final True makes this unique constraint the table's primary key, which is
                ' what lets FindByqEnqScriptID use Rows.Find. Together with AllowDBNull false,
                ' every row must carry a distinct, non-null script ID.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEnqScriptID}, true))
                Me.columnqEnqScriptID.AllowDBNull = false
                Me.columnqEnqScriptID.Unique = true
                ' Assigning a qEnqScriptID longer than 25 characters throws an ArgumentException
                ' at assignment time, before the row is even added.
                Me.columnqEnqScriptID.MaxLength = 25
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnEnqSelect.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so EnqSelect, EnqCondition and StoreProcParams
                ' have no practical length limit, unlike the 25, 500 and 20 character caps on the
                ' other string columns.
                Me.columnEnqSelect.MaxLength = 2147483647
                Me.columnEnqCondition.AllowDBNull = false
                Me.columnEnqCondition.MaxLength = 2147483647
                ' KeyInDate gets no MaxLength because length limits apply only to string columns.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' StoreProcParams and PivotGridLayout are the only two columns left nullable. All
                ' six other columns must be set before a row can be added.
                Me.columnStoreProcParams.MaxLength = 2147483647
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOSqlEnqCalsavoRow() As aaDORDAVIOSqlEnqCalsavoRow
                ' The new row is detached. It joins the table only through AddaaDORDAVIOSqlEnqCalsavoRow,
                ' and every non-null column must be set first.
                Return CType(Me.NewRow,aaDORDAVIOSqlEnqCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this to build each row. The casts to aaDORDAVIOSqlEnqCalsavoRow
                ' elsewhere in this class depend on it returning that type.
                Return New aaDORDAVIOSqlEnqCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class this table holds, matching what
            ''' NewRowFromBuilder builds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOSqlEnqCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers hear of the change
            ''' before typed ones. The check on the backing delegate field skips building the event
            ''' args when nobody has subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowChanged(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed. An exception thrown by a handler propagates
            ''' out of the call that changed the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowChanging(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this fires, the row's state is Deleted, so a handler reading its current
            ''' field values gets a DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowDeleted(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted, so handlers can still read its values here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowDeleting(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove acts as Delete followed by AcceptChanges, so the row is gone outright
            ''' and no Deleted-state row is left for a later database update. The row must belong to
            ''' this table. Both deleting events fire.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOSqlEnqCalsavoRow(ByVal row As aaDORDAVIOSqlEnqCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML type for this table: a sequence of zero or more elements from the XML
            ''' Schema namespace, then one diffgram element, plus fixed attributes naming the
            ''' dataset namespace and the table type. It also makes sure the dataset's own schema is
            ''' present in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits any number of inline schema elements, including none.
                ' Lax processing validates them only when a matching declaration is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' MaxOccurs is left at its default of 1, so with MinOccurs 1 exactly one diffgram
                ' element must follow the schema elements.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace attribute to the dataset's own namespace ties a serialized
                ' table to this dataset type. A new dsCALSAVOGeneral is built on each call only to
                ' read that namespace and its schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOSqlEnqCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' When xs already holds schemas for the dataset's target namespace, the dataset
                ' schema is written once to s1, and each existing schema is written to s2 and
                ' compared with it. A match returns early without adding, so calling this twice
                ' with the same xs does not give the set a duplicate schema.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, while s1 keeps the
                            ' single serialized dataset schema for every comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized lengths differ are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or when a
                                ' pair of bytes differs. The loop body is empty because all the
                                ' work happens in the condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If reading reached the end of s1, the candidate is treated as
                                ' the matching schema and the type is returned without touching
                                ' xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate matched, so the
                ' dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _RptMailListDataTable
            Inherits Global.System.Data.TypedTableBase(Of _RptMailListRow)
            
            ''' <summary>
            ''' Cached references to this table's four columns, set by InitClass in the
            ''' parameterless constructor and by InitVars after deserialization.
            ''' </summary>
            Private columnMailGroup As Global.System.Data.DataColumn
            
            Private columnvaDesc As Global.System.Data.DataColumn
            
            Private columnEmail As Global.System.Data.DataColumn
            
            Private columnsType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table with the fixed name "_RptMailList", which is how the dataset
            ''' and XML serialization identify it. BeginInit and EndInit bracket InitClass so that
            ''' constraint checks are deferred until the whole schema is in place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_RptMailList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same rule as the other table's copy constructor: only settings that differ from the
            ''' source's dataset are copied, and the source must belong to a DataSet.
            ''' </summary>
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
            
            ''' <summary>
            ''' After the base restores the serialized schema and rows, InitVars binds the four
            ''' column fields to the restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each of these four properties returns the cached field, so it reflects the columns
            ''' bound by InitClass or InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMailGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmail
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnsType
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count and is hidden from property grids by Browsable(false).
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
            ''' Positional access with a cast to the typed row class. An out-of-range index throws
            ''' from Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _RptMailListRow
                Get
                    Return CType(Me.Rows(index),_RptMailListRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
