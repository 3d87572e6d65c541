' Defines part of the typed DataSet DsProAgyBo with two tables: agent attribute codes keyed by a
' unique code, and a wide table of agent listing columns. Each table has cached column fields.
' They are set either when the columns are first built or, in InitVars, by looking up existing
' columns by name, as after Clone or deserialization. Typed Add and New row helpers go through
' NewRow, which the base DataTable routes to NewRowFromBuilder, so rows created there are of the
' table's own row type. Row notifications pass first to the base DataTable and then to typed
' events. GetTypedTableSchema supplies the XML schema for serialization and adds the DataSet
' schema to a schema set only when no byte-identical copy is already present.
Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentAttributeCodeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentAttributeCodeCalsavoRow)
        
        ''' <summary>
        ''' Raised after a row has changed; OnRowChanged wraps the base event's row and action into
        ''' the typed event args.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentAttributeCodeCalsavoRowChanged As _AgentAttributeCodeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row is deleted; by then the row's current values can no longer be read,
        ''' only its original ones.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentAttributeCodeCalsavoRowDeleted As _AgentAttributeCodeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row is deleted, while handlers can still read its current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentAttributeCodeCalsavoRowDeleting As _AgentAttributeCodeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row made by this table's NewRow; Rows.Add throws if the row already belongs to
        ''' a table, and, while constraints are enforced, if AgentAttributeCode is null or matches
        ''' an existing row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_AgentAttributeCodeCalsavoRow(ByVal row As _AgentAttributeCodeCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call, returning it so the caller can keep working
        ''' with the added row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_AgentAttributeCodeCalsavoRow(ByVal AgentAttributeCode As String, ByVal AttributeCodeType As String, ByVal Description As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentAttributeCodeCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' here.
            Dim row_AgentAttributeCodeCalsavoRow As _AgentAttributeCodeCalsavoRow = CType(Me.NewRow,_AgentAttributeCodeCalsavoRow)
            ' The array order must match the column order set in InitClass (code, type,
            ' description, key-in user, key-in date), because ItemArray writes by position;
            ' reordering columns there would shift every value.
            Dim columnValuesArray() As Object = New Object() {AgentAttributeCode, AttributeCodeType, Description, KeyInBy, KeyInDate}
            row_AgentAttributeCodeCalsavoRow.ItemArray = columnValuesArray
            ' Constraints apply at this point: a duplicate or over-length code throws, and the row
            ' is then not added although it was already created.
            Me.Rows.Add(row_AgentAttributeCodeCalsavoRow)
            Return row_AgentAttributeCodeCalsavoRow
        End Function
        
        ''' <summary>
        ''' Finds a row by primary key; returns Nothing when no row has that code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAgentAttributeCode(ByVal AgentAttributeCode As String) As _AgentAttributeCodeCalsavoRow
            ' Rows.Find needs a primary key, which the true flag on Constraint1 in InitClass sets
            ' to AgentAttributeCode alone, so the key array holds exactly one value.
            Return CType(Me.Rows.Find(New Object() {AgentAttributeCode}),_AgentAttributeCodeCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Returns an empty copy of the table's schema as the typed class, with its column fields
        ''' bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new instance through CreateInstance, which is why this
            ' cast holds.
            Dim cln As _AgentAttributeCodeCalsavoDataTable = CType(MyBase.Clone,_AgentAttributeCodeCalsavoDataTable)
            ' The copy's columns come from the base clone rather than InitClass, so its column
            ' fields are still Nothing until InitVars binds them by name.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base DataTable whenever it needs a fresh instance, as in Clone, so copies
        ''' keep this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _AgentAttributeCodeCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Re-points each cached column field at the existing column with the same name; if a name
        ''' here drifts from InitClass, the indexer returns Nothing and that field stays unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAgentAttributeCode = MyBase.Columns("AgentAttributeCode")
            Me.columnAttributeCodeType = MyBase.Columns("AttributeCodeType")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        ''' <summary>
        ''' Creates the five columns in order, then sets the key, nullability and length rules that
        ''' Add and Find depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAgentAttributeCode = New Global.System.Data.DataColumn("AgentAttributeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentAttributeCode)
            Me.columnAttributeCodeType = New Global.System.Data.DataColumn("AttributeCodeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttributeCodeType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' Constraint1 makes AgentAttributeCode unique, and its true flag also makes it the
            ' primary key that FindByAgentAttributeCode searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAgentAttributeCode}, true))
            ' Primary key values cannot be null, and Unique repeats the rule Constraint1 already
            ' sets on this column.
            Me.columnAgentAttributeCode.AllowDBNull = false
            Me.columnAgentAttributeCode.Unique = true
            ' MaxLength is checked when a value is set, e.g. a 16-character code is rejected here
            ' while a 15-character one is accepted.
            Me.columnAgentAttributeCode.MaxLength = 15
            Me.columnAttributeCodeType.AllowDBNull = false
            Me.columnAttributeCodeType.MaxLength = 10
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            ' KeyInBy and KeyInDate are required too, so a row from
            ' New_AgentAttributeCodeCalsavoRow needs both filled before it can be added.
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with every column DBNull; it is not in Rows until passed to
        ''' Add_AgentAttributeCodeCalsavoRow, and all five columns must be set first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_AgentAttributeCodeCalsavoRow() As _AgentAttributeCodeCalsavoRow
            Return CType(Me.NewRow,_AgentAttributeCodeCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Invoked by the base NewRow so each row built for this table is an
        ''' _AgentAttributeCodeCalsavoRow; the casts in the event methods rely on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _AgentAttributeCodeCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class to use when it creates typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_AgentAttributeCodeCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handler first so plain RowChanged subscribers see the change, then raises
        ''' the typed event with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checking the event's backing delegate skips building the typed event args when no
            ' handler is attached.
            If (Not (Me._AgentAttributeCodeCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent _AgentAttributeCodeCalsavoRowChanged(Me, New _AgentAttributeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentAttributeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for changes about to happen; handlers run before the new values are
        ''' committed to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._AgentAttributeCodeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _AgentAttributeCodeCalsavoRowChanging(Me, New _AgentAttributeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentAttributeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' During this event the row is already in the Deleted state, so handlers that read its
        ''' current values get an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._AgentAttributeCodeCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _AgentAttributeCodeCalsavoRowDeleted(Me, New _AgentAttributeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentAttributeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, so this is the last point at which handlers can read the row's
        ''' current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._AgentAttributeCodeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _AgentAttributeCodeCalsavoRowDeleting(Me, New _AgentAttributeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentAttributeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and then accepts the change, so no Deleted row remains to be sent by
        ''' a later update; a row's Delete keeps a pending deletion instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_AgentAttributeCodeCalsavoRow(ByVal row As _AgentAttributeCodeCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the schema used when this table is serialized on its own: a complex type with
        ''' lax wildcards for an XML Schema section and a diffgram section, plus fixed attributes
        ''' naming the DataSet namespace and this table type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProAgyBo is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProAgyBo = New DsProAgyBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The XML Schema wildcard may occur zero times or without limit; Decimal.MaxValue
            ' stands for unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard must occur at least once, and its maximum is left at the
            ' default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute to the DataSet's namespace, so readers can match the
            ' table to the right DataSet.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The table type name is fixed the same way, telling readers which typed table class
            ' to rebuild.
            attribute2.FixedValue = "_AgentAttributeCodeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when the set already holds schemas with the same target
            ' namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 once and compared against each candidate
                    ' in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so truncating it first keeps bytes
                        ' from the previous schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are a cheap first filter; only then are the two outputs
                        ' compared byte by byte from the start.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end of s1; e.g. two
                            ' 2,048-byte outputs differing at zero-based offset 899 stop with
                            ' s1.Position 900, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' With equal lengths, reaching the end of s1 means every byte matched,
                            ' so the schema is already in the set.
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add, so an identical schema is not added
                                ' to the set a second time.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every path, including the early Return above, so both streams are
                    ' closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with that namespace exists or none of them matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spGetAgentListingDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetAgentListingRow)
        
        ''' <summary>
        ''' The typed column properties below return these fields as they stand, so each stays
        ''' Nothing until the table's initialization has set it.
        ''' </summary>
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnAgentName As Global.System.Data.DataColumn
        
        Private columnqAgentComCategory As Global.System.Data.DataColumn
        
        Private columnqAgentType As Global.System.Data.DataColumn
        
        Private columnqAgencyCode As Global.System.Data.DataColumn
        
        Private columnAgencyName As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnIncorporationNo As Global.System.Data.DataColumn
        
        Private columnContactPerson As Global.System.Data.DataColumn
        
        Private columnDesignation As Global.System.Data.DataColumn
        
        Private columnICNumber As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnSecContactPerson As Global.System.Data.DataColumn
        
        Private columnSecDesignation As Global.System.Data.DataColumn
        
        Private columnSecICNumber As Global.System.Data.DataColumn
        
        Private columnSecMobile As Global.System.Data.DataColumn
        
        Private columnSecEmail As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnMailAddress As Global.System.Data.DataColumn
        
        Private columnRecruiter As Global.System.Data.DataColumn
        
        Private columnUpline As Global.System.Data.DataColumn
        
        Private columnRank As Global.System.Data.DataColumn
        
        Private columnTrailerFlag As Global.System.Data.DataColumn
        
        Private columnBankAccount1 As Global.System.Data.DataColumn
        
        Private columnBankAccount2 As Global.System.Data.DataColumn
        
        Private columnGSTRegNo As Global.System.Data.DataColumn
        
        Private columnGSTRegDate As Global.System.Data.DataColumn
        
        Private columnCrSettlementLag As Global.System.Data.DataColumn
        
        Private columnSubAgentType As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table spGetAgentListing and wraps InitClass in BeginInit and EndInit, so
        ''' setting up the columns is treated as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetAgentListing"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the name and settings of another table into a new typed table; no columns or rows
        ''' are copied here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet, so a table that matches its DataSet leaves them unset and keeps inheriting
            ' them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied as they are, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table from serialized data: the base rebuilds columns and rows, and
        ''' InitVars then binds the column fields by name, since InitClass does not run on this
        ''' path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the cached DataColumn, letting callers index rows by column
        ''' object instead of by a string name, e.g. row(table.qAgentCodeColumn).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentComCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentComCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgencyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgencyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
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
        Public ReadOnly Property IncorporationNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncorporationNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ICNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        ''' <summary>
        ''' The Sec-prefixed properties pair with ContactPerson, Designation, ICNumber, Mobile and
        ''' Email above, and each returns its own separate column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecContactPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecDesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecDesignation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecICNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecICNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecruiterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecruiter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UplineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrailerFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrailerFlag
            End Get
        End Property
        
        ''' <summary>
        ''' BankAccount1Column and BankAccount2Column return two distinct columns, and callers pick
        ''' one by property rather than by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccount1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccount1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccount2
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
