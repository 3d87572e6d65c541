' Defines part of the typed DataSet dsCALSAVOGeneral: two nested strongly typed tables whose rows
' are created, located and removed through typed wrappers over the base DataTable members. In
' aaDORDAVIOMngExtMapCashCPPdfDataTable, InitClass builds seven columns and a primary key on
' qStockCode plus qExtMgrCPCode. InitVars rebinds the column fields after Clone, and the base row
' events are passed on as typed events. GetTypedTableSchema supplies the XML schema type for that
' table and adds the dataset schema to the caller's schema set only when no byte-identical copy is
' already there. _EmailNotificationAttachmentsDataTable sets its table name in its constructors
' and exposes its columns, a row count and a typed indexer.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_RadarReport
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOMngExtMapCashCPPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOMngExtMapCashCPPdfRow)
        
        ''' <summary>
        ''' Raised by OnRowChanging once the base handler has run, before a change to a row is
        ''' committed; handlers get the typed row and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngExtMapCashCPPdfRowChanging As aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged after the change has been applied to the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngExtMapCashCPPdfRowChanged As aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting before the row is marked deleted, while its current values can
        ''' still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngExtMapCashCPPdfRowDeleting As aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted after the row has been marked deleted, so reading its current
        ''' values through the row then throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngExtMapCashCPPdfRowDeleted As aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row obtained from NewaaDORDAVIOMngExtMapCashCPPdfRow. Adding a row that
        ''' already belongs to a table throws, and so does a row whose qStockCode and qExtMgrCPCode
        ''' pair is already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOMngExtMapCashCPPdfRow(ByVal row As aaDORDAVIOMngExtMapCashCPPdfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOMngExtMapCashCPPdfRow(ByVal qStockCode As String, ByVal qExtMgrCPCode As String, ByVal qCPCode As String, ByVal FullCPName As String, ByVal BBGTicker As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOMngExtMapCashCPPdfRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds here.
            Dim rowaaDORDAVIOMngExtMapCashCPPdfRow As aaDORDAVIOMngExtMapCashCPPdfRow = CType(Me.NewRow,aaDORDAVIOMngExtMapCashCPPdfRow)
            ' The array order must match the column order set in InitClass: qStockCode,
            ' qExtMgrCPCode, qCPCode, FullCPName, BBGTicker, KeyInDate, KeyInBy. Reordering either
            ' side puts values in the wrong columns or fails on the Date column.
            Dim columnValuesArray() As Object = New Object() {qStockCode, qExtMgrCPCode, qCPCode, FullCPName, BBGTicker, KeyInDate, KeyInBy}
            ' Assigning ItemArray checks each value against its column, so a string longer than
            ' the column's MaxLength (for example a 21-character qCPCode against a limit of 20)
            ' throws here, before the row is added.
            rowaaDORDAVIOMngExtMapCashCPPdfRow.ItemArray = columnValuesArray
            ' The primary key is checked on add: a second row with the same qStockCode and
            ' qExtMgrCPCode pair throws ConstraintException.
            Me.Rows.Add(rowaaDORDAVIOMngExtMapCashCPPdfRow)
            Return rowaaDORDAVIOMngExtMapCashCPPdfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodeqExtMgrCPCode(ByVal qStockCode As String, ByVal qExtMgrCPCode As String) As aaDORDAVIOMngExtMapCashCPPdfRow
            ' Searches the primary key set in InitClass, so the values must be given in that order
            ' (stock code first). Nothing is returned when no row matches.
            Return CType(Me.Rows.Find(New Object() {qStockCode, qExtMgrCPCode}),aaDORDAVIOMngExtMapCashCPPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema, but not the rows, into a new instance from
            ' CreateInstance. InitVars then points the column fields at the clone's own columns,
            ' so the typed members do not refer to this table's columns.
            Dim cln As aaDORDAVIOMngExtMapCashCPPdfDataTable = CType(MyBase.Clone,aaDORDAVIOMngExtMapCashCPPdfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base class whenever it needs a fresh table of this type, such as during
            ' Clone or Copy.
            Return New aaDORDAVIOMngExtMapCashCPPdfDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so these names must match those used in InitClass; a
            ' column missing under that name leaves its field Nothing.
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqExtMgrCPCode = MyBase.Columns("qExtMgrCPCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnFullCPName = MyBase.Columns("FullCPName")
            Me.columnBBGTicker = MyBase.Columns("BBGTicker")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order the value array in AddaaDORDAVIOMngExtMapCashCPPdfRow
            ' expects; MappingType.Element writes each one as a child element in XML.
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqExtMgrCPCode = New Global.System.Data.DataColumn("qExtMgrCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqExtMgrCPCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnFullCPName = New Global.System.Data.DataColumn("FullCPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullCPName)
            Me.columnBBGTicker = New Global.System.Data.DataColumn("BBGTicker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBBGTicker)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this constraint the table's primary key, which is what
            ' FindByqStockCodeqExtMgrCPCode searches; it also rejects duplicate pairs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnqExtMgrCPCode}, true))
            ' None of the seven columns accepts DBNull, so every value must be set before a row
            ' can be added. MaxLength caps the length of each string value.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqExtMgrCPCode.AllowDBNull = false
            Me.columnqExtMgrCPCode.MaxLength = 50
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnFullCPName.AllowDBNull = false
            Me.columnFullCPName.MaxLength = 150
            Me.columnBBGTicker.AllowDBNull = false
            Me.columnBBGTicker.MaxLength = 50
            ' KeyInDate has no MaxLength because it holds a Date, not a string.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOMngExtMapCashCPPdfRow() As aaDORDAVIOMngExtMapCashCPPdfRow
            ' The new row is detached until passed to AddaaDORDAVIOMngExtMapCashCPPdfRow.
            Return CType(Me.NewRow,aaDORDAVIOMngExtMapCashCPPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow, which makes every row this table creates an
            ' aaDORDAVIOMngExtMapCashCPPdfRow.
            Return New aaDORDAVIOMngExtMapCashCPPdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it creates arrays of rows.
            Return GetType(aaDORDAVIOMngExtMapCashCPPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so subscribers to the plain DataTable RowChanged event
            ' are notified before the typed event.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, so the typed event object
            ' is not built otherwise.
            If (Not (Me.aaDORDAVIOMngExtMapCashCPPdfRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOMngExtMapCashCPPdfRowChanged(Me, New aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent(CType(e.Row,aaDORDAVIOMngExtMapCashCPPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOMngExtMapCashCPPdfRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOMngExtMapCashCPPdfRowChanging(Me, New aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent(CType(e.Row,aaDORDAVIOMngExtMapCashCPPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOMngExtMapCashCPPdfRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOMngExtMapCashCPPdfRowDeleted(Me, New aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent(CType(e.Row,aaDORDAVIOMngExtMapCashCPPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOMngExtMapCashCPPdfRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOMngExtMapCashCPPdfRowDeleting(Me, New aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent(CType(e.Row,aaDORDAVIOMngExtMapCashCPPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOMngExtMapCashCPPdfRow(ByVal row As aaDORDAVIOMngExtMapCashCPPdfRow)
            ' Rows.Remove takes the row out of the collection outright instead of marking it
            ' deleted, so the removal is not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, so an
            ' inline schema may come before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the rows with their change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute values let a reader identify the dataset namespace and the table
            ' type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOMngExtMapCashCPPdfDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is needed only when xs already holds schemas for the same target
            ' namespace; otherwise the dataset schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1 and then compared with each
                    ' existing schema of that namespace, written in turn into s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cut to zero length before each write, so bytes left from an
                        ' earlier, longer schema cannot remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, so schemas of different sizes are skipped
                        ' without a byte-by-byte compare.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances while the bytes match; it stops either at the end of s1 or
                            ' just past the first differing byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the two written schemas are identical,
                            ' so the type is returned without adding a second copy of the dataset
                            ' schema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every path, including the early return from inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or none matched byte for byte; the
            ' dataset schema is added before returning.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _EmailNotificationAttachmentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of _EmailNotificationAttachmentsRow)
        
        ''' <summary>
        ''' Backing fields for IdColumn, FilenameColumn and AttachmentColumn; they stay Nothing
        ''' until assigned to the table's columns.
        ''' </summary>
        Private columnId As Global.System.Data.DataColumn
        
        Private columnFilename As Global.System.Data.DataColumn
        
        Private columnAttachment As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_EmailNotificationAttachments"
            ' BeginInit and EndInit bracket InitClass so the column setup is applied as one
            ' initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies settings from an existing table. CaseSensitive, Locale and Namespace are
            ' copied only when they differ from the owning DataSet's values; otherwise this table
            ' goes on taking them from its DataSet.
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two distinct CultureInfo objects for
            ' the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the schema and rows from the serialized data; InitVars
            ' then binds the column fields to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FilenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AttachmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked deleted but not yet
                ' removed.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _EmailNotificationAttachmentsRow
            Get
                ' Indexes the underlying row collection directly; an index below 0 or at Count or
                ' above throws.
                Return CType(Me.Rows(index),_EmailNotificationAttachmentsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging and RowChanged events, giving handlers an
        ''' _EmailNotificationAttachmentsRow instead of a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _EmailNotificationAttachmentsRowChanging As _EmailNotificationAttachmentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _EmailNotificationAttachmentsRowChanged As _EmailNotificationAttachmentsRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
