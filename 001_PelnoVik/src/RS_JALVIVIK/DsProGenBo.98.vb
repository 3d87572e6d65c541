' Defines part of a strongly typed DataSet: the end of one typed table, which forwards row events
' and supplies an XML schema, and a complete typed table with seven columns. Rows reach the typed
' table either through AddaaServiceViewRow or through NewRow, which calls NewRowFromBuilder so
' every row is an aaServiceViewRow. The DataTable base then calls the OnRow… overrides, which pass
' each change on to the typed events. The column fields are filled by InitClass when the table is
' built and filled again by InitVars after deserialization or Clone, so the typed column
' properties always point at the table's own columns. GetTypedTableSchema is named by
' XmlSchemaProviderAttribute, and it adds the dataset schema to the given schema set at most once.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_ClientViewTransDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_ClientViewTransRow)
        
        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before the
        ''' typed ones. The check on the event's backing field means the typed wrapper is only built
        ''' when a handler is attached. The cast throws InvalidCastException if the row is not an
        ''' sp_ClientViewTransRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_ClientViewTransRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_ClientViewTransRowChanged(Me, New sp_ClientViewTransRowChangeEvent(CType(e.Row,sp_ClientViewTransRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' This fires before the proposed change is committed, with e.Action giving the kind of
        ''' change. Base RowChanging handlers run before the typed handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_ClientViewTransRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_ClientViewTransRowChanging(Me, New sp_ClientViewTransRowChangeEvent(CType(e.Row,sp_ClientViewTransRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row is in the Deleted state, so a handler can read its values
        ''' only through DataRowVersion.Original. Reading the current version throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_ClientViewTransRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_ClientViewTransRowDeleted(Me, New sp_ClientViewTransRowChangeEvent(CType(e.Row,sp_ClientViewTransRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' This fires before the row is marked Deleted, so handlers can still read its current
        ''' values here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_ClientViewTransRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_ClientViewTransRowDeleting(Me, New sp_ClientViewTransRowChangeEvent(CType(e.Row,sp_ClientViewTransRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once and forgets it. Row.Delete is different: it only
        ''' marks the row Deleted, so a later database update can still send the deletion. A removed
        ''' row is never sent as a delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_ClientViewTransRow(ByVal row As sp_ClientViewTransRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' This builds the complex type that XML serialization uses for this table. It is a
        ''' sequence of any XSD-namespace elements (the inline schema) followed by one diffgram
        ''' element, and it carries fixed attributes that name the dataset namespace and the table
        ''' type. It then makes sure xs holds the dataset schema. If xs already has a schema with
        ''' the same target namespace whose serialized bytes are identical, the method returns
        ''' without adding anything. Otherwise it adds the dataset's schema. Calling it twice with
        ''' the same set therefore adds the schema only on the first call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This throwaway dataset instance is used only to read its Namespace and its
            ' serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue means the inline schema
            ' elements are optional and unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required. MaxOccurs is left at its default of
            ' 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute, so a document may only carry the dataset's own
            ' namespace here.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_ClientViewTransDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are only compared when the set already holds at least one schema with the
            ' same target namespace. Otherwise the schema is simply added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each candidate schema is then
                    ' written into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate, so bytes
                        ' left over from an earlier, longer schema cannot skew the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte loop only runs
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop reads one byte from each stream per pass and stops at the
                            ' end of s1 or at the first mismatch. For two 100-byte streams that
                            ' match, s1.Position ends at 100 and the schema counts as present. If
                            ' the streams differ at byte 40, the loop exits with s1.Position at
                            ' 41, and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return as well, so both streams are
                    ' closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no identical schema was found, including when the set had no
            ' schema for that namespace at all.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaServiceViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaServiceViewRow)
        
        ''' <summary>
        ''' The column fields are caches of this table's DataColumn objects. They stay Nothing until
        ''' InitClass or InitVars assigns them.
        ''' </summary>
        Private columnServiceID As Global.System.Data.DataColumn
        
        Private columnServiceDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnCaller As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnActionRequired As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the columns and constraints are set up as
        ''' one initialization before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaServiceView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' This copies only table-level settings from another table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' dataset, so otherwise this table keeps inheriting them. The table passed in must belong
        ''' to a DataSet, because table.DataSet is dereferenced.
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
        ''' The base constructor restores the columns from the serialized data. InitVars then
        ''' rebinds the cached fields to those columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the other column properties, this returns the cached field. It is Nothing until
        ''' InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CallerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaller
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActionRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionRequired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        ''' <summary>
        ''' This equals Rows.Count, which includes rows marked Deleted until AcceptChanges removes
        ''' them.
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
        ''' An index outside 0 to Count-1 throws. The cast relies on NewRowFromBuilder having
        ''' created every row as an aaServiceViewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaServiceViewRow
            Get
                Return CType(Me.Rows(index),aaServiceViewRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow… overrides at the end of the class, and
        ''' only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaServiceViewRowChanging As aaServiceViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaServiceViewRowChanged As aaServiceViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaServiceViewRowDeleting As aaServiceViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaServiceViewRowDeleted As aaServiceViewRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewaaServiceViewRow on this same table. A row that already
        ''' belongs to a table cannot be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaServiceViewRow(ByVal row As aaServiceViewRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed in the order that InitClass adds the columns, so reordering either one
        ''' puts values in the wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaServiceViewRow(ByVal ServiceDate As Date, ByVal qFundCode As String, ByVal Caller As String, ByVal Type As String, ByVal ActionRequired As Boolean, ByVal Remarks As String) As aaServiceViewRow
            Dim rowaaServiceViewRow As aaServiceViewRow = CType(Me.NewRow,aaServiceViewRow)
            ' The Nothing in the first position leaves ServiceID unset, so auto-increment assigns
            ' it. In a fresh table the first row gets -1 and the next gets -2. A Nothing for
            ' qFundCode, Caller or Type leaves DBNull in a non-null column, and Rows.Add then
            ' throws. Strings longer than a column's MaxLength are rejected.
            Dim columnValuesArray() As Object = New Object() {Nothing, ServiceDate, qFundCode, Caller, Type, ActionRequired, Remarks}
            rowaaServiceViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaServiceViewRow)
            Return rowaaServiceViewRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key that InitClass sets on ServiceID. It returns Nothing
        ''' when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByServiceID(ByVal ServiceID As Integer) As aaServiceViewRow
            Return CType(Me.Rows.Find(New Object() {ServiceID}),aaServiceViewRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance made by CreateInstance. InitVars
        ''' then points the cached fields at the clone's own columns instead of leaving them unset
        ''' or shared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaServiceViewDataTable = CType(MyBase.Clone,aaServiceViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Clone and Copy call this, so their results are aaServiceViewDataTable objects rather
        ''' than plain DataTables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaServiceViewDataTable()
        End Function
        
        ''' <summary>
        ''' Columns are looked up by name. If a column with a given name is absent, its field
        ''' becomes Nothing, and the matching property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnServiceID = MyBase.Columns("ServiceID")
            Me.columnServiceDate = MyBase.Columns("ServiceDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnCaller = MyBase.Columns("Caller")
            Me.columnType = MyBase.Columns("Type")
            Me.columnActionRequired = MyBase.Columns("ActionRequired")
            Me.columnRemarks = MyBase.Columns("Remarks")
        End Sub
        
        ''' <summary>
        ''' The columns are added in the same order that AddaaServiceViewRow fills ItemArray. All
        ''' non-null rules and MaxLength limits for the table are set here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnServiceID = New Global.System.Data.DataColumn("ServiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceID)
            Me.columnServiceDate = New Global.System.Data.DataColumn("ServiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnCaller = New Global.System.Data.DataColumn("Caller", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaller)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnActionRequired = New Global.System.Data.DataColumn("ActionRequired", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionRequired)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            ' The last argument, True, makes this unique constraint the table's primary key, which
            ' FindByServiceID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnServiceID}, true))
            ' With a seed of -1 and a step of -1, keys made locally count down: -1, -2, -3, and so
            ' on.
            Me.columnServiceID.AutoIncrement = true
            Me.columnServiceID.AutoIncrementSeed = -1
            Me.columnServiceID.AutoIncrementStep = -1
            Me.columnServiceID.AllowDBNull = false
            ' Once the row is added, assigning ServiceID throws ReadOnlyException, so the value
            ' comes only from auto-increment or from loaded data.
            Me.columnServiceID.ReadOnly = true
            Me.columnServiceID.Unique = true
            Me.columnServiceDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnCaller.AllowDBNull = false
            Me.columnCaller.MaxLength = 50
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 20
            Me.columnActionRequired.AllowDBNull = false
            ' Remarks is the only column left nullable. Its MaxLength of Int32.MaxValue in effect
            ' sets no length limit.
            Me.columnRemarks.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' The new row is detached and has no ServiceID until it is passed to AddaaServiceViewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaServiceViewRow() As aaServiceViewRow
            Return CType(Me.NewRow,aaServiceViewRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this override, which is why every row in this table is an
        ''' aaServiceViewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaServiceViewRow(builder)
        End Function
        
        ''' <summary>
        ''' Supplies the typed row class to the DataTable base, for example when it builds row
        ''' arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaServiceViewRow)
        End Function
        
        ''' <summary>
        ''' Untyped RowChanged handlers run first. The typed event then gets the same row and
        ''' action, cast to aaServiceViewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaServiceViewRowChangedEvent) Is Nothing) Then
                RaiseEvent aaServiceViewRowChanged(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' This fires before the change is committed, so handlers see the proposed values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaServiceViewRowChangingEvent) Is Nothing) Then
                RaiseEvent aaServiceViewRowChanging(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already Deleted at this point, so handlers must read its values through
        ''' DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaServiceViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaServiceViewRowDeleted(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row has not yet been marked Deleted, so its current values can still be read here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaServiceViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaServiceViewRowDeleting(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is detached outright rather than marked Deleted, so no deletion is kept for a
        ''' later database update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaServiceViewRow(ByVal row As aaServiceViewRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
