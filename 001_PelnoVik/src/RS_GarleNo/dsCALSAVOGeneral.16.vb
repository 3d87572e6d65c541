' Typed DataTable behaviour for two tables of the dsCALSAVOGeneral DataSet: an email notification
' table and an email settings table, each exposing its DataColumn objects through typed read-only
' properties. For the notification table, InitClass builds thirteen columns with their
' constraints, InitVars rebinds the column fields by name after Clone or deserialization, and the
' Add, Find, New and Remove members wrap the base Rows collection and cast to the typed row. Row
' change and delete notifications from DataTable are forwarded as typed events, but only when a
' handler is attached. GetTypedTableSchema supplies an XML schema type for the table and registers
' the DataSet schema in the caller's schema set unless a byte-identical copy is already there. The
' settings table builds its schema in its public constructor and copies table-level settings from
' an existing table in its Friend constructor.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class _EmailNotificationDataTable
            Inherits TypedTableBase(Of _EmailNotificationRow)
            
            ''' <summary>
            ''' The column properties return the fields filled by InitClass or InitVars, so they are
            ''' Nothing until one of those has run on this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MsgIdColumn() As DataColumn
                Get
                    Return Me.columnMsgId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusReasonColumn() As DataColumn
                Get
                    Return Me.columnStatusReason
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReportTypeColumn() As DataColumn
                Get
                    Return Me.columnReportType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids by Browsable(false). Returns the same number as
            ''' Rows.Count, including rows marked deleted but not yet accepted.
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
            ''' Casts the base row to the typed row; an index outside 0 to Count minus 1 throws from
            ''' the Rows collection rather than returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _EmailNotificationRow
                Get
                    Return CType(Me.Rows(index),_EmailNotificationRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the OnRow overrides below, after the matching base
            ''' DataTable event has fired.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowChanging As _EmailNotificationRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowChanged As _EmailNotificationRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowDeleting As _EmailNotificationRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationRowDeleted As _EmailNotificationRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an already built row, normally one obtained from New_EmailNotificationRow; a
            ''' row belonging to another table or already added throws from Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_EmailNotificationRow(ByVal row As _EmailNotificationRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, returning the added row. Id is not a
            ''' parameter because the table assigns it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so the object really is an
                ' _EmailNotificationRow and the cast succeeds.
                Dim row_EmailNotificationRow As _EmailNotificationRow = CType(Me.NewRow,_EmailNotificationRow)
                ' The array order must match the column order set in InitClass: Id first, then
                ' GroupIdentifier through qFundCode, thirteen values in all. The leading Nothing
                ' stands for Id, and a null entry in ItemArray keeps the column's default or
                ' auto-increment value, so Id receives the next negative number.
                Dim columnValuesArray() As Object = New Object() {Nothing, GroupIdentifier, EmailTo, EmailCc, EmailSubject, EmailBody, Status, LastKeyInDate, LastKeyInBy, MsgId, StatusReason, ReportType, qFundCode}
                ' Assigning ItemArray checks each value against its column, so a string longer
                ' than MaxLength, for example a Status of 51 characters, throws here before the
                ' row is added.
                row_EmailNotificationRow.ItemArray = columnValuesArray
                ' Adding enforces AllowDBNull and the unique Id constraint; passing Nothing for
                ' EmailTo, EmailSubject, EmailBody, Status, LastKeyInBy or ReportType makes this
                ' call throw.
                Me.Rows.Add(row_EmailNotificationRow)
                Return row_EmailNotificationRow
            End Function
            
            ''' <summary>
            ''' Rows.Find needs a primary key, which InitClass sets on Id through the
            ''' UniqueConstraint. Returns Nothing when no row has that Id.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindById(ByVal Id As Integer) As _EmailNotificationRow
                Return CType(Me.Rows.Find(New Object() {Id}),_EmailNotificationRow)
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into a new instance made by CreateInstance. InitVars
            ''' then points the column fields at the clone's own columns, so the typed properties of
            ''' the clone do not return columns of this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _EmailNotificationDataTable = CType(MyBase.Clone,_EmailNotificationDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base class whenever it needs an empty instance of the same type,
                ' for example inside Clone.
                Return New _EmailNotificationDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name, so it works on a table whose columns were created by
            ''' base-class code rather than by InitClass. A name missing from Columns leaves its
            ''' field Nothing.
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
            ''' Creates every column, adds it to Columns, and then applies the key and length rules;
            ''' the Add order here fixes the ItemArray order used by Add_EmailNotificationRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column uses MappingType.Element, so it is written as a child element rather
                ' than an attribute when the table is serialized to XML.
                Me.columnId = New DataColumn("Id", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnId)
                Me.columnGroupIdentifier = New DataColumn("GroupIdentifier", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGroupIdentifier)
                Me.columnEmailTo = New DataColumn("EmailTo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailTo)
                Me.columnEmailCc = New DataColumn("EmailCc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailCc)
                Me.columnEmailSubject = New DataColumn("EmailSubject", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailSubject)
                Me.columnEmailBody = New DataColumn("EmailBody", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailBody)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnLastKeyInDate = New DataColumn("LastKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnLastKeyInBy = New DataColumn("LastKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnMsgId = New DataColumn("MsgId", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsgId)
                Me.columnStatusReason = New DataColumn("StatusReason", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatusReason)
                Me.columnReportType = New DataColumn("ReportType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReportType)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' The final true makes this constraint the primary key on Id, which FindById
                ' relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnId}, true))
                ' Seed -1 and step -1 number locally added rows -1, -2, -3 and so on, keeping them
                ' distinct from any zero or positive Id already loaded into the table.
                Me.columnId.AutoIncrement = true
                Me.columnId.AutoIncrementSeed = -1
                Me.columnId.AutoIncrementStep = -1
                Me.columnId.AllowDBNull = false
                ' ReadOnly means Id cannot be changed once a row is added; only the auto-increment
                ' or loaded values set it.
                Me.columnId.ReadOnly = true
                Me.columnId.Unique = true
                ' EmailTo, EmailSubject, EmailBody, Status, LastKeyInDate, LastKeyInBy and
                ' ReportType reject DBNull, while EmailCc, MsgId, StatusReason, qFundCode and
                ' GroupIdentifier may be left null.
                Me.columnEmailTo.AllowDBNull = false
                Me.columnEmailTo.MaxLength = 1000
                Me.columnEmailCc.MaxLength = 1000
                Me.columnEmailSubject.AllowDBNull = false
                Me.columnEmailSubject.MaxLength = 1000
                Me.columnEmailBody.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so EmailBody and StatusReason have no practical
                ' length limit, unlike the 1000 and 50 character limits on the other strings.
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
            
            ''' <summary>
            ''' Returns a detached row with defaults and the next auto-increment Id; it joins the
            ''' table only once passed to Add_EmailNotificationRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_EmailNotificationRow() As _EmailNotificationRow
                Return CType(Me.NewRow,_EmailNotificationRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this override, which is why rows from this table are always of
            ''' the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _EmailNotificationRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to expect, which TypedTableBase uses when
            ''' enumerating or casting rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_EmailNotificationRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first so untyped RowChanged handlers run before the typed event.
            ''' The typed event carries the same row and DataRowAction as the base arguments.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event backing field is Nothing when no handler is attached, so the
                ' typed event arguments are only built when someone listens.
                If (Not (Me._EmailNotificationRowChangedEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationRowChanged(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._EmailNotificationRowChangingEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationRowChanging(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._EmailNotificationRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationRowDeleted(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._EmailNotificationRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationRowDeleting(Me, New _EmailNotificationRowChangeEvent(CType(e.Row,_EmailNotificationRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright, unlike Delete, which only marks it as
            ''' deleted until changes are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_EmailNotificationRow(ByVal row As _EmailNotificationRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns a complex type for XML serialization of this table and, as a side effect,
            ''' adds the DataSet's schema to xs when it is not already present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' where an inline schema appears.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace, which
                ' carries the row data; Lax means content is validated only when a matching schema
                ' is known.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes tell the reader which DataSet
                ' namespace and typed table class the content belongs to.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_EmailNotificationDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas under the same target namespace, each one is
                ' serialized and compared with this DataSet's schema before deciding whether to
                ' add it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' Writes this DataSet's schema once into s1; each candidate goes into s2,
                        ' which is reused across iterations.
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer previous
                            ' candidate out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot be identical, so only
                            ' equal-length candidates are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the end of s1 or at the first mismatch. With
                                ' two 10-byte streams differing at the fifth byte, ReadByte has
                                ' advanced both to position 5, which is not 10, so the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so the schema is
                                ' already in the set and the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every path, including the early return from
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with that namespace exists or none matched byte for byte;
                ' adding a different schema under the same namespace is left to XmlSchemaSet.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _EmailSettingDataTable
            Inherits TypedTableBase(Of _EmailSettingRow)
            
            ''' <summary>
            ''' Each field holds one column of the settings table and is what the matching Column
            ''' property returns; they are set when the table builds or rebinds its schema.
            ''' </summary>
            Private columnqEmailSettingID As DataColumn
            
            Private columnEmailSubject As DataColumn
            
            Private columnEmailLine1 As DataColumn
            
            Private columnEmailLine2 As DataColumn
            
            Private columnEmailLine3 As DataColumn
            
            Private columnEmailLine4 As DataColumn
            
            Private columnEmailLine5 As DataColumn
            
            Private columnEmailFilePath As DataColumn
            
            Private columnEmailUser As DataColumn
            
            Private columnEmailPassword As DataColumn
            
            Private columnEmailAddress As DataColumn
            
            Private columnEmailPort As DataColumn
            
            Private columnEmailHost As DataColumn
            
            Private columnAttachmentPassword As DataColumn
            
            Private columnEmailCc As DataColumn
            
            ''' <summary>
            ''' Builds an empty table named _EmailSetting with its full column set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_EmailSetting"
                ' BeginInit and EndInit bracket InitClass so the table treats the column and
                ' constraint setup as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings but no columns or rows from an existing table. The table
            ''' must belong to a DataSet, because table.DataSet is read without a null check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's values, so otherwise this table keeps inheriting them from whichever
                ' DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string, so two CultureInfo objects
                ' for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used during binary deserialization: the base constructor restores schema and data,
            ''' then InitVars binds the column fields to the restored columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the column field for qEmailSettingID; like the other column properties it
            ''' stays Nothing until the fields are bound.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEmailSettingIDColumn() As DataColumn
                Get
                    Return Me.columnqEmailSettingID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailSubjectColumn() As DataColumn
                Get
                    Return Me.columnEmailSubject
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine1Column() As DataColumn
                Get
                    Return Me.columnEmailLine1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine2Column() As DataColumn
                Get
                    Return Me.columnEmailLine2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine3Column() As DataColumn
                Get
                    Return Me.columnEmailLine3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine4Column() As DataColumn
                Get
                    Return Me.columnEmailLine4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine5Column() As DataColumn
                Get
                    Return Me.columnEmailLine5
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailFilePathColumn() As DataColumn
                Get
                    Return Me.columnEmailFilePath
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailUserColumn() As DataColumn
                Get
                    Return Me.columnEmailUser
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailPasswordColumn() As DataColumn
                Get
                    Return Me.columnEmailPassword
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailAddressColumn() As DataColumn
                Get
                    Return Me.columnEmailAddress
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailPortColumn() As DataColumn
                Get
                    Return Me.columnEmailPort
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailHostColumn() As DataColumn
                Get
                    Return Me.columnEmailHost
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the AttachmentPassword column, the last of the settings columns exposed by a
            ''' property here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttachmentPasswordColumn() As DataColumn
                Get
                    Return Me.columnAttachmentPassword
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
