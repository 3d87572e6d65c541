' Defines strongly typed DataTable classes nested inside the dsCALSAVOGeneral DataSet, each
' wrapping the untyped DataTable API with typed columns, rows and events. The first table has
' seven required columns and a composite key made of qStockCode and qExtMgrCPCode. Rows enter
' through the Add overloads and are found through the composite-key Find, and each row change the
' base table processes is passed on as a typed event to any attached handler. InitClass fills the
' column fields once when the table is built, and InitVars re-reads them after cloning, so the two
' must agree on column names and order. A shared schema method lets XML serialization describe the
' table, and it adds the DataSet schema to the caller's schema set only when no byte-identical
' copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOMngExtMapCashCPPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOMngExtMapCashCPPdfRow)
        
        ''' <summary>
        ''' These are the typed row events. The OnRow overrides below raise them after the base
        ''' handling, passing the row already cast to aaDORDAVIOMngExtMapCashCPPdfRow along with the
        ''' DataRowAction taken from the base arguments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngExtMapCashCPPdfRowChanging As aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngExtMapCashCPPdfRowChanged As aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngExtMapCashCPPdfRowDeleting As aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngExtMapCashCPPdfRowDeleted As aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOMngExtMapCashCPPdfRow(ByVal row As aaDORDAVIOMngExtMapCashCPPdfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOMngExtMapCashCPPdfRow(ByVal qStockCode As String, ByVal qExtMgrCPCode As String, ByVal qCPCode As String, ByVal FullCPName As String, ByVal BBGTicker As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOMngExtMapCashCPPdfRow
            Dim rowaaDORDAVIOMngExtMapCashCPPdfRow As aaDORDAVIOMngExtMapCashCPPdfRow = CType(Me.NewRow,aaDORDAVIOMngExtMapCashCPPdfRow)
            ' Values are assigned by position, so the argument order must follow the column order
            ' set in InitClass: qStockCode goes to column 0 and KeyInBy to column 6. Swapping two
            ' string columns in InitClass would silently swap what these arguments store.
            Dim columnValuesArray() As Object = New Object() {qStockCode, qExtMgrCPCode, qCPCode, FullCPName, BBGTicker, KeyInDate, KeyInBy}
            ' A Nothing argument for a required column, a string longer than its MaxLength (for
            ' example a 21-character qCPCode), or a key pair already present makes this call throw
            ' instead of adding a row.
            rowaaDORDAVIOMngExtMapCashCPPdfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOMngExtMapCashCPPdfRow)
            Return rowaaDORDAVIOMngExtMapCashCPPdfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodeqExtMgrCPCode(ByVal qStockCode As String, ByVal qExtMgrCPCode As String) As aaDORDAVIOMngExtMapCashCPPdfRow
            Return CType(Me.Rows.Find(New Object() {qStockCode, qExtMgrCPCode}),aaDORDAVIOMngExtMapCashCPPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies only the schema into a fresh instance from CreateInstance.
            ' InitVars then points the cached column fields at the clone's own columns, so the
            ' clone does not keep referring to column objects of the original table.
            Dim cln As aaDORDAVIOMngExtMapCashCPPdfDataTable = CType(MyBase.Clone,aaDORDAVIOMngExtMapCashCPPdfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and other copying paths call this to get an empty table of this typed
            ' class rather than a plain DataTable.
            Return New aaDORDAVIOMngExtMapCashCPPdfDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
            ' The final True makes this constraint the table's primary key, which Rows.Find
            ' searches. Two rows may share a qStockCode only if their qExtMgrCPCode values differ.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnqExtMgrCPCode}, true))
            ' Every column is required. MaxLength applies only to the string columns; for example,
            ' qCPCode takes up to 20 characters and FullCPName up to 150.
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
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOMngExtMapCashCPPdfRow() As aaDORDAVIOMngExtMapCashCPPdfRow
            Return CType(Me.NewRow,aaDORDAVIOMngExtMapCashCPPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOMngExtMapCashCPPdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOMngExtMapCashCPPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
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
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance supplies the namespace and the serializable schema, so the
            ' result does not depend on any existing instance's state.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs 0 with MaxOccurs at Decimal.MaxValue allows any number of inline schema
            ' elements, including none.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required, and it is checked only laxly, as is the
            ' schema wildcard above.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOMngExtMapCashCPPdfDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already has schemas under this target namespace, each one is serialized
            ' and compared with this DataSet's schema so the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncated for each candidate, so the length and byte comparisons cover
                        ' only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for candidates that cannot
                        ' match; for example, a 1200-byte schema is never byte-compared with an
                        ' 1180-byte one.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1. With equal lengths, reaching the end means every
                            ' byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A full match means an identical schema is already registered, so the
                            ' type is returned without adding anything. The Finally block still
                            ' closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for that namespace or none matched byte for byte.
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
        ''' The column fields are cached so the column properties below do not look up columns by
        ''' name on each access.
        ''' </summary>
        Private columnId As Global.System.Data.DataColumn
        
        Private columnFilename As Global.System.Data.DataColumn
        
        Private columnAttachment As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_EmailNotificationAttachments"
            ' Building the columns between BeginInit and EndInit lets the table defer its
            ' validation of the new schema until the whole schema is in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than by object identity.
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the cached fields, so they are only as current as the last
        ''' construction or InitVars call.
        ''' </summary>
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
        
        ''' <summary>
        ''' Counts the same rows as Rows.Count. Rows that are only marked deleted are still counted,
        ''' while rows removed with Rows.Remove are not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position. An index outside 0 to Count - 1 throws from the Rows
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _EmailNotificationAttachmentsRow
            Get
                Return CType(Me.Rows(index),_EmailNotificationAttachmentsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed row events for this table, paired with the event handler delegates declared
        ''' for it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _EmailNotificationAttachmentsRowChanging As _EmailNotificationAttachmentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _EmailNotificationAttachmentsRowChanged As _EmailNotificationAttachmentsRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
