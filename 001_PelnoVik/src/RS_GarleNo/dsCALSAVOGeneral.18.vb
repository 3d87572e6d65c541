' Defines two typed tables nested in the dsCALSAVOGeneral data set:
' aaDORDAVIOMngExtMapCashCPPdfDataTable, keyed on the pair qStockCode and qExtMgrCPCode with seven
' required columns, and _EmailNotificationAttachmentsDataTable, with Id, Filename and Attachment
' columns. Rows enter the first table either as ready-made rows or through the overload that packs
' seven values into ItemArray in column order, and lookups go through the primary key that
' InitClass declares. InitClass creates columns and constraints, while InitVars rebinds the column
' fields by name after Clone or deserialization, so the names in both must match. Base-class row
' notifications are passed on as typed events carrying the row cast to its typed class.
' GetTypedTableSchema describes the table for XML serialization and adds the data set's schema to
' the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOMngExtMapCashCPPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOMngExtMapCashCPPdfRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging below, after the base handling, with the row cast to
            ''' aaDORDAVIOMngExtMapCashCPPdfRow; a handler that throws here stops the change before
            ''' it is committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngExtMapCashCPPdfRowChanging As aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngExtMapCashCPPdfRowChanged As aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting fires while the row still holds its values; Deleted fires afterwards, when
            ''' the row is in the Deleted state.
            ''' </summary>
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
            Public Overloads Function AddaaDORDAVIOMngExtMapCashCPPdfRow( _
                        ByVal qStockCode As String,  _
                        ByVal qExtMgrCPCode As String,  _
                        ByVal qCPCode As String,  _
                        ByVal FullCPName As String,  _
                        ByVal BBGTicker As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As aaDORDAVIOMngExtMapCashCPPdfRow
                ' NewRow goes through NewRowFromBuilder, so the result is always the typed row and
                ' this cast succeeds.
                Dim rowaaDORDAVIOMngExtMapCashCPPdfRow As aaDORDAVIOMngExtMapCashCPPdfRow = CType(Me.NewRow,aaDORDAVIOMngExtMapCashCPPdfRow)
                ' The order must match the column order in InitClass: qStockCode, qExtMgrCPCode,
                ' qCPCode, FullCPName, BBGTicker, KeyInDate, KeyInBy. Swapping two string
                ' arguments raises no error and silently stores the values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qExtMgrCPCode, qCPCode, FullCPName, BBGTicker, KeyInDate, KeyInBy}
                ' A Nothing entry means no value for that column, and every column refuses nulls,
                ' so such a row is rejected. KeyInDate is a Date value, so Nothing there becomes
                ' Date's default value, which passes the null check.
                rowaaDORDAVIOMngExtMapCashCPPdfRow.ItemArray = columnValuesArray
                ' The row is added only after all values are set, so constraint checks see the
                ' complete key; a duplicate key pair raises ConstraintException and the row stays
                ' out of the table.
                Me.Rows.Add(rowaaDORDAVIOMngExtMapCashCPPdfRow)
                Return rowaaDORDAVIOMngExtMapCashCPPdfRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCodeqExtMgrCPCode(ByVal qStockCode As String, ByVal qExtMgrCPCode As String) As aaDORDAVIOMngExtMapCashCPPdfRow
                ' Rows.Find uses the primary key declared in InitClass, so the values must be in
                ' key order, qStockCode first; for example ("ABC", "M1") matches only a row
                ' holding both values. Returns Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {qStockCode, qExtMgrCPCode}),aaDORDAVIOMngExtMapCashCPPdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into a new table made by CreateInstance, but the
                ' copy's column fields stay unset until InitVars binds them by name.
                Dim cln As aaDORDAVIOMngExtMapCashCPPdfDataTable = CType(MyBase.Clone,aaDORDAVIOMngExtMapCashCPPdfDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone produce this typed class instead of a plain DataTable.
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
                ' The final argument true makes the two columns the table's primary key, which
                ' Rows.Find needs. ("ABC", "M1") and ("ABC", "M2") can coexist, but a second
                ' ("ABC", "M1") is rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnqExtMgrCPCode}, true))
                ' Every column refuses nulls. MaxLength caps string lengths, so assigning a
                ' 21-character qCPCode or a 151-character FullCPName throws instead of truncating.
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
                ' KeyInDate has no MaxLength because that setting applies only to string columns.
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
                ' VB keeps a hidden backing field for each event that is Nothing while no handler
                ' is attached, so the typed event arguments are only built when someone is
                ' listening.
                If (Not (Me.aaDORDAVIOMngExtMapCashCPPdfRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOMngExtMapCashCPPdfRowChanged(Me, New aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent(CType(e.Row,aaDORDAVIOMngExtMapCashCPPdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base OnRowChanging runs first, so plain RowChanging handlers get the first
                ' chance to throw and cancel the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOMngExtMapCashCPPdfRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOMngExtMapCashCPPdfRowChanging(Me, New aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent(CType(e.Row,aaDORDAVIOMngExtMapCashCPPdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row is marked Deleted, so its current values can no longer be
                ' read through the typed accessors.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOMngExtMapCashCPPdfRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOMngExtMapCashCPPdfRowDeleted(Me, New aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent(CType(e.Row,aaDORDAVIOMngExtMapCashCPPdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the delete takes effect, while the row's values are still
                ' readable.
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
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' Allows any number of XML Schema elements to appear first, so an inline schema
                ' can come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element holding the table's rows.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed-value attributes let the reader recognise the data set's namespace and the
                ' table type name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOMngExtMapCashCPPdfDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Taken from a new dsCALSAVOGeneral, so it reflects the data set's declared schema
                ' rather than any runtime changes.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas for this target
                ' namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set's schema is written to s1 once, and each candidate in xs is
                        ' then written to s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 for each candidate stops bytes from a longer earlier
                            ' schema from remaining at its end.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte comparison
                            ' runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop moves both streams forward while their bytes match and
                                ' stops at the end of s1 or at the first difference.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already present and the method returns without adding
                                ' a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte.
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
            ''' Column fields returned by the properties below; after deserialization InitVars fills
            ''' them by looking up column names.
            ''' </summary>
            Private columnId As Global.System.Data.DataColumn
            
            Private columnFilename As Global.System.Data.DataColumn
            
            Private columnAttachment As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass, and InitClass runs between BeginInit and
                ' EndInit, so the table stays in its initialization state while columns and
                ' constraints are added.
                MyBase.New
                Me.TableName = "_EmailNotificationAttachments"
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
                ' Locales are compared by their culture names rather than as objects, so two
                ' instances naming the same culture count as equal.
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
            ''' Browsable false keeps this count out of designer property grids; it always equals
            ''' Rows.Count.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _EmailNotificationAttachmentsRow
                Get
                    ' The cast relies on NewRowFromBuilder creating typed rows; an out-of-range
                    ' index throws IndexOutOfRangeException from Rows.
                    Return CType(Me.Rows(index),_EmailNotificationAttachmentsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, carrying the row cast to
            ''' _EmailNotificationAttachmentsRow, in the same way as the events of the table above.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationAttachmentsRowChanging As _EmailNotificationAttachmentsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationAttachmentsRowChanged As _EmailNotificationAttachmentsRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
