' Defines part of a strongly typed DataSet: a table of e-mail notification records and the start
' of a second table keyed by stock and counterparty codes. Each typed table keeps one field per
' DataColumn. InitClass creates those fields for a fresh table, and InitVars re-binds them by name
' after cloning or deserialization, so the typed properties and row accessors reach the table's
' own columns. Row notifications pass from the base DataTable hooks into typed events that carry
' the cast row. The shared schema method describes the table as a diffgram-capable complex type
' and adds the DataSet's schema to a caller's schema set unless a matching copy seems to be there
' already.
Namespace RS_Setting
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _EmailNotificationDataTable
            Inherits Global.System.Data.TypedTableBase(Of _EmailNotificationRow)
            
            ''' <summary>
            ''' The column accessors return fields assigned in InitClass or InitVars, so they hold
            ''' Nothing until one of those has run on this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MsgIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMsgId
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass leaves StatusReason nullable with MaxLength Integer.MaxValue, so both
            ''' DBNull and long free text are accepted here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusReasonColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatusReason
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass makes ReportType non-nullable with a 50-character limit, so every row must
            ''' carry a short report type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReportTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReportType
                End Get
            End Property
            
            ''' <summary>
            ''' qFundCode stays nullable but is limited to 50 characters by InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until changes are accepted, so it
                    ' can exceed the number of live rows; Browsable(false) keeps this property out
                    ' of property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _EmailNotificationRow
                Get
                    ' The cast cannot fail for rows this table created, because NewRowFromBuilder
                    ' builds every row as _EmailNotificationRow; an index outside 0 to Count-1
                    ' throws from the row collection.
                    Return CType(Me.Rows(index),_EmailNotificationRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base table's changing, changed, deleting and
            ''' deleted notifications; the On... overrides below raise them after the base handlers
            ''' have run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowChanging As _EmailNotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowChanged As _EmailNotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowDeleting As _EmailNotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowDeleted As _EmailNotificationRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_EmailNotificationRow(ByVal row As _EmailNotificationRow)
                ' The row must have been created by this table, for example through
                ' New_EmailNotificationRow, and must not already be in a row collection, or
                ' Rows.Add throws.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The parameters cover every column except Id, in the column order InitClass creates,
            ''' because the values are applied to the row by position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_EmailNotificationRow( _
                        ByVal GroupIdentifier As System.Guid,  _
                        ByVal EmailTo As String,  _
                        ByVal EmailCc As String,  _
                        ByVal EmailSubject As String,  _
                        ByVal EmailBody As String,  _
                        ByVal Status As String,  _
                        ByVal LastKeyInDate As Date,  _
                        ByVal LastKeyInBy As String,  _
                        ByVal MsgId As String,  _
                        ByVal StatusReason As String,  _
                        ByVal ReportType As String,  _
                        ByVal qFundCode As String) As _EmailNotificationRow
                Dim row_EmailNotificationRow As _EmailNotificationRow = CType(Me.NewRow,_EmailNotificationRow)
                ' Position 0 is Nothing for the auto-increment Id column, so the table supplies
                ' the key rather than the caller. For example, the first two rows added to a new
                ' table get Id -1 and then -2, from seed -1 and step -1.
                Dim columnValuesArray() As Object = New Object() {Nothing, GroupIdentifier, EmailTo, EmailCc, EmailSubject, EmailBody, Status, LastKeyInDate, LastKeyInBy, MsgId, StatusReason, ReportType, qFundCode}
                ' A null value for a non-nullable column such as EmailTo or Status, or text longer
                ' than a column's MaxLength, makes this assignment or the following Rows.Add
                ' throw, so the table never holds a half-filled row. LastKeyInDate is a Date value
                ' and cannot be passed as null at all.
                row_EmailNotificationRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_EmailNotificationRow)
                ' The returned row is already attached and in the Added state, and later edits to
                ' it keep that state until changes are accepted.
                Return row_EmailNotificationRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindById(ByVal Id As Integer) As _EmailNotificationRow
                ' Find searches the primary key that InitClass sets on Id through its
                ' UniqueConstraint, and returns Nothing when no row has that Id.
                Return CType(Me.Rows.Find(New Object() {Id}),_EmailNotificationRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema into
                ' it. InitVars then points the copy's column fields at the copy's own columns by
                ' name, so its typed accessors read the copy rather than the original.
                Dim cln As _EmailNotificationDataTable = CType(MyBase.Clone,_EmailNotificationDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base operations that create a table of the same kind, such as Clone, rely on
                ' this override to produce the typed class rather than a plain DataTable.
                Return New _EmailNotificationDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. The collection returns Nothing for a name it
                ' lacks, so a schema without one of these columns leaves that field Nothing rather
                ' than failing here.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the ItemArray positions that
                ' Add_EmailNotificationRow depends on, so any reordering must be matched in that
                ' array.
                Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnId)
                Me.columnGroupIdentifier = New Global.System.Data.DataColumn("GroupIdentifier", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGroupIdentifier)
                Me.columnEmailTo = New Global.System.Data.DataColumn("EmailTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailTo)
                Me.columnEmailCc = New Global.System.Data.DataColumn("EmailCc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailCc)
                Me.columnEmailSubject = New Global.System.Data.DataColumn("EmailSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailSubject)
                Me.columnEmailBody = New Global.System.Data.DataColumn("EmailBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailBody)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnMsgId = New Global.System.Data.DataColumn("MsgId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsgId)
                Me.columnStatusReason = New Global.System.Data.DataColumn("StatusReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatusReason)
                Me.columnReportType = New Global.System.Data.DataColumn("ReportType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReportType)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' The final True makes this constraint the table's primary key on Id, which
                ' FindById needs for Rows.Find.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
                ' Locally created Id values count down from -1 (-1, -2, -3 ...), which keeps them
                ' apart from any non-negative Id values loaded into the same table.
                Me.columnId.AutoIncrement = true
                Me.columnId.AutoIncrementSeed = -1
                Me.columnId.AutoIncrementStep = -1
                Me.columnId.AllowDBNull = false
                ' Once a row belongs to the table, ReadOnly makes any attempt to change its Id
                ' throw.
                Me.columnId.ReadOnly = true
                Me.columnId.Unique = true
                ' Of the columns built above, EmailTo, EmailSubject, EmailBody, Status,
                ' LastKeyInDate, LastKeyInBy and ReportType reject DBNull. GroupIdentifier,
                ' EmailCc, MsgId, StatusReason and qFundCode stay nullable.
                Me.columnEmailTo.AllowDBNull = false
                Me.columnEmailTo.MaxLength = 1000
                Me.columnEmailCc.MaxLength = 1000
                Me.columnEmailSubject.AllowDBNull = false
                Me.columnEmailSubject.MaxLength = 1000
                Me.columnEmailBody.AllowDBNull = false
                ' A MaxLength of 2147483647 (Integer.MaxValue) puts no practical limit on the body
                ' text, while the 50-character limits below make longer strings throw when
                ' assigned or added.
                Me.columnEmailBody.MaxLength = 2147483647
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnMsgId.MaxLength = 50
                Me.columnStatusReason.MaxLength = 2147483647
                Me.columnReportType.AllowDBNull = false
                Me.columnReportType.MaxLength = 50
                Me.columnqFundCode.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_EmailNotificationRow() As _EmailNotificationRow
                ' NewRow returns a detached row built through NewRowFromBuilder. The row becomes
                ' part of the table only when it is passed to Add_EmailNotificationRow(row).
                Return CType(Me.NewRow,_EmailNotificationRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this for every row it creates, which is why the casts to
                ' _EmailNotificationRow elsewhere in this class succeed.
                Return New _EmailNotificationRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base table uses this type when it builds row arrays, for example for the
                ' results of Select.
                Return GetType(_EmailNotificationRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handlers run first, then the typed event. The null check skips building the
                ' event-args object when no handler is subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me._EmailNotificationRowChangedEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationRowChanged(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._EmailNotificationRowChangingEvent) Is Nothing) Then
                    ' Changing fires before a proposed change is committed, so a handler that
                    ' throws here stops the change from taking effect.
                    RaiseEvent _EmailNotificationRowChanging(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._EmailNotificationRowDeletedEvent) Is Nothing) Then
                    ' By the time Deleted fires the row is marked Deleted, so handlers can read
                    ' its original values but not its current ones.
                    RaiseEvent _EmailNotificationRowDeleted(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row is marked, so handlers here can still read the
                ' row's current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me._EmailNotificationRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationRowDeleting(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_EmailNotificationRow(ByVal row As _EmailNotificationRow)
                ' Rows.Remove takes the row out of the collection entirely rather than marking it
                ' Deleted, so no pending deletion remains for a later update. The row's Delete
                ' method keeps that record instead.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type is a sequence of two wildcards, any XML Schema elements
                ' followed by a diffgram element, plus fixed namespace and tableTypeName
                ' attributes that identify this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance supplies the namespace and the serializable schema, and
                ' nothing else from it is kept.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of schema
                ' elements, including none. Lax processing validates them only when a matching
                ' schema is known.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                ' diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_EmailNotificationDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the DataSet's target namespace, each one
                ' is serialized and compared with the DataSet's serialized schema before the
                ' method decides whether to add it again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write makes sure its length reflects only
                            ' the current candidate schema, so the length test against s1 is
                            ' meaningful.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A candidate whose serialized length differs is skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The empty loop body is intended. Each test of the condition
                                ' reads one byte from each stream, and the loop ends when s1
                                ' reaches its end or right after a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 ends the search and returns the type
                                ' without adding the DataSet's schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing in Finally releases both streams on the early Return and on
                        ' exceptions as well as on normal exit.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' The schema is added when the set had nothing for this namespace or when no
                ' candidate passed the comparison above.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOMngExtMapCashCPPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOMngExtMapCashCPPdfRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The new table is named and its columns are built between BeginInit and EndInit,
                ' so the column setup is handled as a single initialization step.
                MyBase.New
                Me.TableName = "aaDORDAVIOMngExtMapCashCPPdf"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Settings are copied only where the source table differs from its DataSet, so
                ' values the source merely inherits stay inherited in the copy. The source table
                ' must belong to a DataSet, or these comparisons throw a NullReferenceException.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, so two separate
                ' CultureInfo objects for the same culture count as equal.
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
                ' The base constructor restores the table from the serialized data before InitVars
                ' runs, so InitVars works against the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Like the other column accessors, this returns a field that is Nothing until
                    ' the column binding for this instance has been done.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qExtMgrCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqExtMgrCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FullCPNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFullCPName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BBGTickerColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBBGTicker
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' As in the e-mail table, this count includes rows marked Deleted until
                    ' changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOMngExtMapCashCPPdfRow
                Get
                    ' The cast relies on this table creating its rows as
                    ' aaDORDAVIOMngExtMapCashCPPdfRow, and an index outside 0 to Count-1 throws
                    ' from the row collection.
                    Return CType(Me.Rows(index),aaDORDAVIOMngExtMapCashCPPdfRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
