' Defines strongly typed DataTable classes nested in the dsCALSAVOGeneral DataSet: one holds
' e-mail notification rows keyed by an auto-numbered Id, the other holds rows of string and date
' columns for the aaDORDAVIOMngExtMapCashCPPdf table. A table's columns come from one of two
' paths. InitClass creates them and their constraints on a fresh table, while InitVars rebinds the
' column fields by name after Clone or deserialization has supplied the columns. The typed add,
' find, remove and indexer members wrap the untyped Rows collection, and row-change notifications
' are passed on as typed events. GetTypedTableSchema builds the XML schema type for a table and
' adds the DataSet's schema to the caller's schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOGeneral
    Inherits System.Data.DataSet
    
    Partial Public Class _EmailNotificationDataTable
        Inherits System.Data.TypedTableBase(Of _EmailNotificationRow)
        
        ''' <summary>
        ''' Returns the column field that InitClass or InitVars assigns, so it stays Nothing until
        ''' one of them has run on this instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MsgIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnMsgId
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the StatusReason column field, which InitClass creates with no length cap and no
        ''' required-value rule.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusReasonColumn() As System.Data.DataColumn
            Get
                Return Me.columnStatusReason
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ReportType column field, a required value limited to 50 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReportTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnReportType
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the qFundCode column field, an optional value limited to 50 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count on every call, so it counts rows marked Deleted until changes are
        ''' accepted.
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
        ''' The cast cannot fail, because NewRowFromBuilder gives every row of this table the typed
        ''' row class. An index outside 0 to Count - 1 throws from the underlying collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _EmailNotificationRow
            Get
                Return CType(Me.Rows(index),_EmailNotificationRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must come from New_EmailNotificationRow on this same table and not yet be
        ''' attached; adding a row owned by another table throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_EmailNotificationRow(ByVal row As _EmailNotificationRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, then returns it so the caller can read the
        ''' Id that was assigned. Required columns left as Nothing become null and make the add
        ''' fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_EmailNotificationRow(ByVal GroupIdentifier As System.Guid, ByVal EmailTo As String, ByVal EmailCc As String, ByVal EmailSubject As String, ByVal EmailBody As String, ByVal Status As String, ByVal LastKeyInDate As Date, ByVal LastKeyInBy As String, ByVal MsgId As String, ByVal StatusReason As String, ByVal ReportType As String, ByVal qFundCode As String) As _EmailNotificationRow
            ' NewRow goes through NewRowFromBuilder, so the result is already the typed row class.
            Dim row_EmailNotificationRow As _EmailNotificationRow = CType(Me.NewRow,_EmailNotificationRow)
            ' The array order must match the column order created in InitClass. The leading
            ' Nothing fills the Id slot, which lets auto-increment choose the key: on an empty
            ' table the first row gets -1 and the next gets -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, GroupIdentifier, EmailTo, EmailCc, EmailSubject, EmailBody, Status, LastKeyInDate, LastKeyInBy, MsgId, StatusReason, ReportType, qFundCode}
            ' Setting ItemArray checks each value's type and MaxLength, so an over-long string
            ' throws here before the row is attached.
            row_EmailNotificationRow.ItemArray = columnValuesArray
            ' Attaching checks the unique key and the not-null rules, so a violation throws here
            ' and the row stays detached.
            Me.Rows.Add(row_EmailNotificationRow)
            Return row_EmailNotificationRow
        End Function
        
        ''' <summary>
        ''' Looks up the row by the primary key set in InitClass and returns Nothing when no row has
        ''' that Id.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As _EmailNotificationRow
            Return CType(Me.Rows.Find(New Object() {Id}),_EmailNotificationRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but no rows. InitVars then points the column fields at
        ''' the clone's own columns; without it they would still refer to the source table's
        ''' columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone builds its copy through CreateInstance, so this cast holds.
            Dim cln As _EmailNotificationDataTable = CType(MyBase.Clone,_EmailNotificationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets framework copies such as Clone produce this typed table rather than a plain
        ''' DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New _EmailNotificationDataTable()
        End Function
        
        ''' <summary>
        ''' Binds fields to columns that already exist, by name. If a name is missing, the matching
        ''' field becomes Nothing and its Column property returns Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnGroupIdentifier = MyBase.Columns("GroupIdentifier")
            Me.columnEmailTo = MyBase.Columns("EmailTo")
            Me.columnEmailCc = MyBase.Columns("EmailCc")
            Me.columnEmailSubject = MyBase.Columns("EmailSubject")
            Me.columnEmailBody = MyBase.Columns("EmailBody")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnMsgId = MyBase.Columns("MsgId")
            Me.columnStatusReason = MyBase.Columns("StatusReason")
            Me.columnReportType = MyBase.Columns("ReportType")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
        End Sub
        
        ''' <summary>
        ''' Column order here sets the position of each value in ItemArray, which the typed
        ''' Add_EmailNotificationRow relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New System.Data.DataColumn("Id", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnGroupIdentifier = New System.Data.DataColumn("GroupIdentifier", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupIdentifier)
            Me.columnEmailTo = New System.Data.DataColumn("EmailTo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailTo)
            Me.columnEmailCc = New System.Data.DataColumn("EmailCc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailCc)
            Me.columnEmailSubject = New System.Data.DataColumn("EmailSubject", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailSubject)
            Me.columnEmailBody = New System.Data.DataColumn("EmailBody", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailBody)
            Me.columnStatus = New System.Data.DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnLastKeyInDate = New System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
            Me.columnLastKeyInBy = New System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnMsgId = New System.Data.DataColumn("MsgId", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgId)
            Me.columnStatusReason = New System.Data.DataColumn("StatusReason", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusReason)
            Me.columnReportType = New System.Data.DataColumn("ReportType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportType)
            Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' The final True makes Id the primary key, which FindById and Rows.Find require.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnId}, true))
            ' Seed -1 and step -1 make local keys run -1, -2, -3 and so on, so they never equal
            ' zero or a positive Id.
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = -1
            Me.columnId.AutoIncrementStep = -1
            Me.columnId.AllowDBNull = false
            ' Once a row is attached, its Id cannot be assigned again.
            Me.columnId.ReadOnly = true
            Me.columnId.Unique = true
            ' The address fields allow up to 1000 characters, and only EmailTo must have a value.
            Me.columnEmailTo.AllowDBNull = false
            Me.columnEmailTo.MaxLength = 1000
            Me.columnEmailCc.MaxLength = 1000
            Me.columnEmailSubject.AllowDBNull = false
            Me.columnEmailSubject.MaxLength = 1000
            Me.columnEmailBody.AllowDBNull = false
            ' Int32.MaxValue as MaxLength means the body length is not capped.
            Me.columnEmailBody.MaxLength = 2147483647
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 50
            ' The audit date and user are both required, so every added row must carry them.
            Me.columnLastKeyInDate.AllowDBNull = false
            Me.columnLastKeyInBy.AllowDBNull = false
            Me.columnLastKeyInBy.MaxLength = 50
            ' MsgId and qFundCode may be null but are capped at 50 characters.
            Me.columnMsgId.MaxLength = 50
            Me.columnStatusReason.MaxLength = 2147483647
            Me.columnReportType.AllowDBNull = false
            Me.columnReportType.MaxLength = 50
            Me.columnqFundCode.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Creates a detached row that already has a fresh auto-increment Id and default values; it
        ''' joins the table only through Add_EmailNotificationRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_EmailNotificationRow() As _EmailNotificationRow
            Return CType(Me.NewRow,_EmailNotificationRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow so that every row of this table is an _EmailNotificationRow, which
        ''' makes the casts elsewhere in the class valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _EmailNotificationRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use, for example when it creates row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_EmailNotificationRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, then subscribers get the typed event with the same row and
        ''' action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _EmailNotificationRowChanged(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed. An exception thrown from a handler propagates
        ''' back to the code that made the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _EmailNotificationRowChanging(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after deletion. The row is still the typed instance, but its current values can
        ''' no longer be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _EmailNotificationRowDeleted(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, so handlers can still read its values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _EmailNotificationRowDeleting(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection instead of marking it Deleted, so no pending delete
        ''' is left behind for later change processing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_EmailNotificationRow(ByVal row As _EmailNotificationRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type that XmlSchemaProviderAttribute uses for this table. Content is
        ''' any number of XML Schema elements followed by one diffgram element, with fixed
        ''' attributes naming the DataSet namespace and the table type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero to unbounded elements from the XML Schema namespace,
            ' meaning inline schema content.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, the
            ' format that carries the row data.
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
            attribute2.FixedValue = "_EmailNotificationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is checked
            ' byte for byte against the DataSet's schema before another copy is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' The scratch stream is cleared before each candidate, so an earlier,
                        ' longer schema leaves no trailing bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths rule out a match at once; only same-length schemas get
                        ' the byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The empty loop advances both streams while bytes agree. For two
                            ' 100-byte schemas that differ at the 40th byte, it stops with
                            ' Position 40, which is not 100, so checking moves on to the next
                            ' schema.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched, so the type is returned
                            ' without adding a duplicate schema.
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
            ' Runs when the namespace is absent or no stored schema matched exactly, so a
            ' differing schema with the same target namespace is still added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOMngExtMapCashCPPdfDataTable
        Inherits System.Data.TypedTableBase(Of aaDORDAVIOMngExtMapCashCPPdfRow)
        
        ''' <summary>
        ''' The column fields are set by InitClass on a new table or by InitVars after Clone or
        ''' deserialization, and the Column properties expose them.
        ''' </summary>
        Private columnqStockCode As System.Data.DataColumn
        
        Private columnqExtMgrCPCode As System.Data.DataColumn
        
        Private columnqCPCode As System.Data.DataColumn
        
        Private columnFullCPName As System.Data.DataColumn
        
        Private columnBBGTicker As System.Data.DataColumn
        
        Private columnKeyInDate As System.Data.DataColumn
        
        Private columnKeyInBy As System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit wrap InitClass so that column and constraint setup is finished
        ''' together as one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOMngExtMapCashCPPdf"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings and creates no columns. It reads table.DataSet, so the
        ''' source table must belong to a DataSet. Case sensitivity, locale and namespace are copied
        ''' only when they differ from the DataSet's; otherwise this table keeps its own defaults.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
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
        ''' Deserialization restores the columns from the serialized data, so only InitVars is
        ''' needed to rebind the fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the qStockCode column field, which is Nothing until column setup has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the qExtMgrCPCode column field, which is Nothing until column setup has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qExtMgrCPCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqExtMgrCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the qCPCode column field, which is Nothing until column setup has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the FullCPName column field, which is Nothing until column setup has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FullCPNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnFullCPName
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the BBGTicker column field, which is Nothing until column setup has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BBGTickerColumn() As System.Data.DataColumn
            Get
                Return Me.columnBBGTicker
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the KeyInDate column field, which is Nothing until column setup has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the KeyInBy column field, which is Nothing until column setup has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted whose changes are not yet
        ''' accepted.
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
        ''' Casts the indexed row to the typed row class; an index outside 0 to Count - 1 throws
        ''' from the row collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOMngExtMapCashCPPdfRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOMngExtMapCashCPPdfRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
