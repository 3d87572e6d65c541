' Two strongly typed tables of a DataSet are defined here: the later part of the enquiry table and
' the full event log table, which has nine required columns keyed by qEventId. Rows are made
' through NewRow, which DataTable routes to NewRowFromBuilder so that each row is the typed row
' class. The public constructor builds the columns with InitClass. Deserialization and Clone
' instead call InitVars, which points the cached column fields at columns that already exist. Base
' row notifications pass through the OnRow overrides, which call the base first and then raise a
' typed event only when a handler is attached. GetTypedTableSchema supplies the XML schema and
' adds the DataSet schema to the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_GarleNo
Partial Public Class dsCALSAVOGeneral
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOEnquiryCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOEnquiryCalsavoRow)
        
        ''' <summary>
        ''' Returns a detached row that is not yet in Rows. NewRow calls NewRowFromBuilder below,
        ''' which is why the cast to the typed row always succeeds. The row joins the table only
        ''' when it is passed to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOEnquiryCalsavoRow() As aaDORDAVIOEnquiryCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOEnquiryCalsavoRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it needs a row instance. Returning the typed class here is
        ''' what makes every row in this table an aaDORDAVIOEnquiryCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New aaDORDAVIOEnquiryCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' DataTable uses this type when it creates row arrays, such as the results of Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOEnquiryCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, so plain RowChanged handlers see the change before typed handlers
        ''' do. The Nothing check on the event's backing field skips building the typed argument
        ''' when nobody listens. e.Action carries the base action, for example Add or Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowChanged(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change takes effect. An exception thrown from a handler propagates out
        ''' of the operation that started the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowChanging(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By this point the row is in the Deleted state, so handlers must read its values through
        ''' DataRowVersion.Original. Reading the current version throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowDeleted(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row still holds its current values, before it is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowDeleting(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row outright rather than marking it Deleted, so no deletion is
        ''' left pending for later processing. It throws if the row does not belong to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOEnquiryCalsavoRow(ByVal row As aaDORDAVIOEnquiryCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type used when this table is serialized as XML. The type is a
        ''' sequence of any number of XML Schema elements followed by exactly one diffgram element,
        ''' with fixed attributes for the DataSet namespace and the table type name. It then makes
        ''' sure the whole DataSet schema is present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' This instance exists only so its Namespace and serializable schema can be read; no
            ' data goes through it.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MinOccurs of 0 together with Decimal.MaxValue as MaxOccurs lets any number of
            ' schema elements appear, including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one diffgram element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value ties the serialized table to the namespace of the DataSet that owns
            ' it.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOEnquiryCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is written to
            ' bytes and compared with the DataSet schema. The purpose is to avoid adding the same
            ' schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' The second buffer is emptied before each candidate so that bytes from an
                        ' earlier schema cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte scan when sizes differ. For
                        ' example, a 2048-byte schema is never scanned against a 2050-byte one.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per pass. The scan stops at the first
                            ' differing byte or when s1 reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the schema is treated as already
                            ' present and the type is returned without adding anything to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every path, including the early return above, so both buffers are
                    ' closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema was registered for the namespace or when none matched byte
            ' for byte. Adding the schema lets the caller's set resolve the type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOEventLogDataTable
        Inherits TypedTableBase(Of aaDORDAVIOEventLogRow)
        
        ''' <summary>
        ''' Cached column references backing the column properties below. InitClass sets them on
        ''' construction, and InitVars sets them again after deserialization or Clone.
        ''' </summary>
        Private columnqEventId As DataColumn
        
        Private columnEventDateTime As DataColumn
        
        Private columnqEventType As DataColumn
        
        Private columnEventSource As DataColumn
        
        Private columnEventMethod As DataColumn
        
        Private columnEventNum As DataColumn
        
        Private columnEventDesc As DataColumn
        
        Private columnEventUserID As DataColumn
        
        Private columnEventComputer As DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass runs. BeginInit and EndInit wrap the column and
        ''' constraint setup so it completes as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOEventLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings; no columns are created and the column fields stay
        ''' unset. CaseSensitive, Locale and Namespace are copied only when they differ from the
        ''' source's DataSet, so that otherwise they follow the DataSet this table later joins. The
        ''' source table must belong to a DataSet, because its DataSet's settings are read. Locales
        ''' are compared through their ToString text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        ''' The base restores the columns from the serialized data, so InitVars only looks them up
        ''' by name. Calling InitClass here would try to add them a second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each property returns its cached field. The value is Nothing until InitClass or InitVars
        ''' has bound it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventIdColumn() As DataColumn
            Get
                Return Me.columnqEventId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventDateTimeColumn() As DataColumn
            Get
                Return Me.columnEventDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTypeColumn() As DataColumn
            Get
                Return Me.columnqEventType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventSourceColumn() As DataColumn
            Get
                Return Me.columnEventSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventMethodColumn() As DataColumn
            Get
                Return Me.columnEventMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventNumColumn() As DataColumn
            Get
                Return Me.columnEventNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventDescColumn() As DataColumn
            Get
                Return Me.columnEventDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventUserIDColumn() As DataColumn
            Get
                Return Me.columnEventUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventComputerColumn() As DataColumn
            Get
                Return Me.columnEventComputer
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps this shortcut out of property grids. The count includes rows that
        ''' are marked Deleted but not yet accepted.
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
        ''' Indexes by position in Rows, which still includes rows marked Deleted. An index outside
        ''' 0 to Count minus 1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOEventLogRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOEventLogRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each event is raised from its matching OnRow override only when at least one handler is
        ''' attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEventLogRowChanging As aaDORDAVIOEventLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEventLogRowChanged As aaDORDAVIOEventLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEventLogRowDeleting As aaDORDAVIOEventLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEventLogRowDeleted As aaDORDAVIOEventLogRowChangeEventHandler
        
        ''' <summary>
        ''' Adding enforces the table's rules. A qEventId that is already in use raises a
        ''' ConstraintException, and any column still null raises a NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOEventLogRow(ByVal row As aaDORDAVIOEventLogRow)
            ' The row must come from NewaaDORDAVIOEventLogRow on this table. A row that is already
            ' attached is rejected.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The array order must match the column order in InitClass: qEventId first, then
        ''' EventDateTime, and so on. Every argument is required by the non-null rules. Length
        ''' limits apply as well: an 11-character qEventType exceeds MaxLength 10, so the call
        ''' throws and no row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOEventLogRow( _
                    ByVal qEventId As String,  _
                    ByVal EventDateTime As Date,  _
                    ByVal qEventType As String,  _
                    ByVal EventSource As String,  _
                    ByVal EventMethod As String,  _
                    ByVal EventNum As String,  _
                    ByVal EventDesc As String,  _
                    ByVal EventUserID As String,  _
                    ByVal EventComputer As String) As aaDORDAVIOEventLogRow
            Dim rowaaDORDAVIOEventLogRow As aaDORDAVIOEventLogRow = CType(Me.NewRow,aaDORDAVIOEventLogRow)
            Dim columnValuesArray() As Object = New Object() {qEventId, EventDateTime, qEventType, EventSource, EventMethod, EventNum, EventDesc, EventUserID, EventComputer}
            rowaaDORDAVIOEventLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOEventLogRow)
            Return rowaaDORDAVIOEventLogRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works only because InitClass makes qEventId the primary key. It returns
        ''' Nothing when no row matches. Whether "ab" matches "AB" depends on the table's
        ''' CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventId(ByVal qEventId As String) As aaDORDAVIOEventLogRow
            Return CType(Me.Rows.Find(New Object() {qEventId}),aaDORDAVIOEventLogRow)
        End Function
        
        ''' <summary>
        ''' The base copies the schema into an instance obtained from CreateInstance. InitVars then
        ''' points the clone's cached fields at the clone's own columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As aaDORDAVIOEventLogDataTable = CType(MyBase.Clone,aaDORDAVIOEventLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations that build a new table, such as Clone, produce this typed class
        ''' rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New aaDORDAVIOEventLogDataTable()
        End Function
        
        ''' <summary>
        ''' Each lookup is by column name. A name that is not present yields Nothing instead of an
        ''' error, so the matching property would then return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        ''' The order of the Columns.Add calls fixes the ItemArray order used by the value-based Add
        ''' overload. All nine columns reject nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventId = New DataColumn("qEventId", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventId)
            Me.columnEventDateTime = New DataColumn("EventDateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventDateTime)
            Me.columnqEventType = New DataColumn("qEventType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventType)
            Me.columnEventSource = New DataColumn("EventSource", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventSource)
            Me.columnEventMethod = New DataColumn("EventMethod", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventMethod)
            Me.columnEventNum = New DataColumn("EventNum", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNum)
            Me.columnEventDesc = New DataColumn("EventDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventDesc)
            Me.columnEventUserID = New DataColumn("EventUserID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventUserID)
            Me.columnEventComputer = New DataColumn("EventComputer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventComputer)
            ' The final true argument makes this constraint the primary key on qEventId, which
            ' FindByqEventId depends on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventId}, true))
            Me.columnqEventId.AllowDBNull = false
            Me.columnqEventId.Unique = true
            Me.columnqEventId.MaxLength = 15
            Me.columnEventDateTime.AllowDBNull = false
            Me.columnqEventType.AllowDBNull = false
            Me.columnqEventType.MaxLength = 10
            Me.columnEventSource.AllowDBNull = false
            Me.columnEventSource.MaxLength = 100
            Me.columnEventMethod.AllowDBNull = false
            Me.columnEventMethod.MaxLength = 100
            Me.columnEventNum.AllowDBNull = false
            Me.columnEventNum.MaxLength = 50
            Me.columnEventDesc.AllowDBNull = false
            ' Integer.MaxValue, so EventDesc text has in effect no length limit.
            Me.columnEventDesc.MaxLength = 2147483647
            Me.columnEventUserID.AllowDBNull = false
            Me.columnEventUserID.MaxLength = 50
            Me.columnEventComputer.AllowDBNull = false
            Me.columnEventComputer.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' A new row starts with every column null. All nine values must be set before it is added,
        ''' or the non-null rules reject it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOEventLogRow() As aaDORDAVIOEventLogRow
            Return CType(Me.NewRow,aaDORDAVIOEventLogRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow and by the base whenever rows are materialized, so every row in this
        ''' table is the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New aaDORDAVIOEventLogRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives DataTable the typed row class for arrays it builds, such as the results of Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOEventLogRow)
        End Function
        
        ''' <summary>
        ''' The base handlers run first. The typed event receives the same action, for example Add
        ''' when a row is inserted or Commit after AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOEventLogRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEventLogRowChanged(Me, New aaDORDAVIOEventLogRowChangeEvent(CType(e.Row,aaDORDAVIOEventLogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied. An exception from a typed handler propagates out of
        ''' the operation that started the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOEventLogRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEventLogRowChanging(Me, New aaDORDAVIOEventLogRowChangeEvent(CType(e.Row,aaDORDAVIOEventLogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already Deleted at this point, so only its Original version can be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOEventLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEventLogRowDeleted(Me, New aaDORDAVIOEventLogRowChangeEvent(CType(e.Row,aaDORDAVIOEventLogRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
