' Defines two typed tables nested in the dsCALSAVOGeneral dataset: an upload-history table with an
' auto-numbered Id key, and a table whose columns hold email notification records. Each table
' keeps a private field for each DataColumn. For a fresh table, InitClass fills these fields
' between BeginInit and EndInit. After deserialization or Clone, InitVars rebinds them by column
' name. Overriding NewRowFromBuilder makes every NewRow call return the typed row class, which the
' typed Add, New, Find and Item members depend on when they cast. Row events from the base
' DataTable are re-raised as typed events, and GetTypedTableSchema adds the dataset schema to an
' XmlSchemaSet only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' The XmlSchemaProvider attribute makes XML serialization call the shared
        ''' GetTypedTableSchema method by name, so renaming that method breaks schema export for
        ''' this table.
        ''' </summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIOFileUploadHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFileUploadHstRow)
            
            ''' <summary>
            ''' Each column field is set by InitClass for a newly built table, or by InitVars after
            ''' deserialization or Clone, and stays Nothing until one of them runs.
            ''' </summary>
            Private columnId As Global.System.Data.DataColumn
            
            Private columnOptionCode As Global.System.Data.DataColumn
            
            Private columnUploadedFilePath As Global.System.Data.DataColumn
            
            Private columnUploadedBy As Global.System.Data.DataColumn
            
            Private columnUploadedDate As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass so the columns and the constraint are built on
                ' a table that already has its final name.
                Me.TableName = "aaDORDAVIOFileUploadHst"
                ' BeginInit and EndInit bracket the column and constraint setup, so the table
                ' finishes initializing once at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' This constructor copies only table-level settings from an untyped table. It
                ' creates no columns, so the column fields stay unset here. table.DataSet is read
                ' without a check, so a table that is not in a DataSet throws
                ' NullReferenceException.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source table's DataSet, so settings the table merely inherits are not pinned on
                ' this instance.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which compares culture names rather than
                ' object identity.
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
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then points the fields at those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column property returns its cached field, so it returns Nothing if read
                    ' before InitClass or InitVars has run.
                    Return Me.columnId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OptionCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOptionCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedFilePathColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploadedFilePath
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploadedBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploadedDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every row in Rows, including rows marked Deleted but not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFileUploadHstRow
                Get
                    ' An index outside 0 to Count-1 throws IndexOutOfRangeException. The cast
                    ' cannot fail because NewRowFromBuilder builds every row as this typed row
                    ' class.
                    Return CType(Me.Rows(index),aaDORDAVIOFileUploadHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the OnRow overrides below, after the base
            ''' handlers run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowChanging As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowChanged As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowDeleting As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFileUploadHstRowDeleted As aaDORDAVIOFileUploadHstRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOFileUploadHstRow(ByVal row As aaDORDAVIOFileUploadHstRow)
                ' The row must come from NewaaDORDAVIOFileUploadHstRow on this table. Adding a row that
                ' already belongs to a table throws ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFileUploadHstRow(ByVal OptionCode As String, ByVal UploadedFilePath As String, ByVal UploadedBy As String, ByVal UploadedDate As Date) As aaDORDAVIOFileUploadHstRow
                ' NewRow already gives the row its auto-increment Id, for example -1 for the first
                ' row and -2 for the second, because of the seed and step set in InitClass.
                Dim rowaaDORDAVIOFileUploadHstRow As aaDORDAVIOFileUploadHstRow = CType(Me.NewRow,aaDORDAVIOFileUploadHstRow)
                ' Array positions follow the column order in InitClass: Id, OptionCode,
                ' UploadedFilePath, UploadedBy, UploadedDate. Nothing in the Id slot leaves the
                ' auto-assigned Id unchanged when the array is applied.
                Dim columnValuesArray() As Object = New Object() {Nothing, OptionCode, UploadedFilePath, UploadedBy, UploadedDate}
                ' A string longer than its column's MaxLength throws ArgumentException here. A
                ' Nothing string leaves that column at DBNull, which Rows.Add then rejects with
                ' NoNullAllowedException because every column disallows nulls.
                rowaaDORDAVIOFileUploadHstRow.ItemArray = columnValuesArray
                ' The row is added straight away, so the caller gets a row that is already
                ' attached, with state Added.
                Me.Rows.Add(rowaaDORDAVIOFileUploadHstRow)
                Return rowaaDORDAVIOFileUploadHstRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindById(ByVal Id As Integer) As aaDORDAVIOFileUploadHstRow
                ' Find searches the primary key that the UniqueConstraint in InitClass sets on Id.
                ' It returns Nothing when no row has that Id, for example FindById(5) when the
                ' only Ids are -1 and -2.
                Return CType(Me.Rows.Find(New Object() {Id}),aaDORDAVIOFileUploadHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance made by CreateInstance, but
                ' the new table's fields are still unset.
                Dim cln As aaDORDAVIOFileUploadHstDataTable = CType(MyBase.Clone,aaDORDAVIOFileUploadHstDataTable)
                ' Without InitVars, the clone's column properties would return Nothing even though
                ' its Columns collection is filled.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy call this, so they produce this typed table rather than
                ' a plain DataTable.
                Return New aaDORDAVIOFileUploadHstDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups go by column name, so a column renamed in InitClass must also be renamed
                ' here, or the field becomes Nothing after Clone or deserialization.
                Me.columnId = MyBase.Columns("Id")
                Me.columnOptionCode = MyBase.Columns("OptionCode")
                Me.columnUploadedFilePath = MyBase.Columns("UploadedFilePath")
                Me.columnUploadedBy = MyBase.Columns("UploadedBy")
                Me.columnUploadedDate = MyBase.Columns("UploadedDate")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order the array in the typed Add overload relies on.
                ' Changing this order shifts which value lands in which column.
                Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnId)
                Me.columnOptionCode = New Global.System.Data.DataColumn("OptionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOptionCode)
                Me.columnUploadedFilePath = New Global.System.Data.DataColumn("UploadedFilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadedFilePath)
                Me.columnUploadedBy = New Global.System.Data.DataColumn("UploadedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadedBy)
                Me.columnUploadedDate = New Global.System.Data.DataColumn("UploadedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadedDate)
                ' The final true makes Id the primary key, which FindById and Rows.Find need.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
                ' With seed -1 and step -1, locally created rows get Ids -1, -2, -3 and so on. If
                ' loaded rows use positive Ids, the two ranges cannot collide.
                Me.columnId.AutoIncrement = true
                Me.columnId.AutoIncrementSeed = -1
                Me.columnId.AutoIncrementStep = -1
                Me.columnId.AllowDBNull = false
                ' With ReadOnly set, changing Id on a row already in the table throws
                ' ReadOnlyException.
                Me.columnId.ReadOnly = true
                Me.columnId.Unique = true
                Me.columnOptionCode.AllowDBNull = false
                ' Values longer than 20 characters throw ArgumentException when assigned.
                Me.columnOptionCode.MaxLength = 20
                Me.columnUploadedFilePath.AllowDBNull = false
                ' File paths are capped at 260 characters. A longer path throws ArgumentException
                ' when assigned.
                Me.columnUploadedFilePath.MaxLength = 260
                Me.columnUploadedBy.AllowDBNull = false
                ' The uploader value is limited to 50 characters.
                Me.columnUploadedBy.MaxLength = 50
                ' UploadedDate is a Date, so a caller passing Nothing through the typed Add
                ' overload stores Date.MinValue rather than DBNull.
                Me.columnUploadedDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFileUploadHstRow() As aaDORDAVIOFileUploadHstRow
                ' The returned row is detached but already has its auto-increment Id. It joins the
                ' table only when passed to the AddaaDORDAVIOFileUploadHstRow overload that takes
                ' a row.
                Return CType(Me.NewRow,aaDORDAVIOFileUploadHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Overriding NewRowFromBuilder makes NewRow create typed rows. The casts in
                ' NewaaDORDAVIOFileUploadHstRow and AddaaDORDAVIOFileUploadHstRow depend on it.
                Return New aaDORDAVIOFileUploadHstRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base table uses this type when it needs the row class, for example to create
                ' arrays of rows.
                Return GetType(aaDORDAVIOFileUploadHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handlers run first, so the typed event fires after the untyped RowChanged
                ' event.
                MyBase.OnRowChanged(e)
                ' Checking the handler field first skips creating the typed event arguments when
                ' nobody is subscribed.
                If (Not (Me.aaDORDAVIOFileUploadHstRowChangedEvent) Is Nothing) Then
                    ' e.Action tells subscribers which change occurred, such as Add, Change or
                    ' Commit, and the row is passed already cast to the typed class.
                    RaiseEvent aaDORDAVIOFileUploadHstRowChanged(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is committed, so an exception thrown by a
                ' subscriber cancels the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOFileUploadHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFileUploadHstRowChanging(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time Deleted fires, a row that was only Added has been detached, so
                ' reading its values may throw.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFileUploadHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFileUploadHstRowDeleted(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row is marked, so subscribers can still read its
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFileUploadHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFileUploadHstRowDeleting(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFileUploadHstRow(ByVal row As aaDORDAVIOFileUploadHstRow)
                ' Rows.Remove takes the row out of the table, unlike Delete, so no Deleted row
                ' remains for change tracking to report.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type describes the table element as open content, checked loosely,
                ' with the dataset schema supplying the real column definitions.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' which carries any inline schema.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the dataset's namespace, and tableTypeName
                ' names this table's class, so a reader can match the data to this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFileUploadHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full dataset schema is added to the set at most once per distinct content,
                ' so repeated calls for several tables do not add duplicate schemas.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1 and compared against each
                        ' schema already registered under the same target namespace.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate is written, so lengths from the
                            ' previous candidate never carry over.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch skips the byte comparison. Two schemas of 900 and
                            ' 912 bytes, for example, are treated as different at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams one byte at a time and stops at
                                ' the first differing byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equals Length only when every byte matched, so the
                                ' schema is already present and the method returns without adding
                                ' it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the early Return inside
                        ' the loop is taken.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace is absent from the set or no candidate
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _EmailNotificationDataTable
            Inherits Global.System.Data.TypedTableBase(Of _EmailNotificationRow)
            
            ''' <summary>
            ''' These fields follow the same pattern as the upload-history table: each is unset
            ''' until the table's initialization code assigns it.
            ''' </summary>
            Private columnId As Global.System.Data.DataColumn
            
            Private columnGroupIdentifier As Global.System.Data.DataColumn
            
            Private columnEmailTo As Global.System.Data.DataColumn
            
            Private columnEmailCc As Global.System.Data.DataColumn
            
            Private columnEmailSubject As Global.System.Data.DataColumn
            
            Private columnEmailBody As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnLastKeyInDate As Global.System.Data.DataColumn
            
            Private columnLastKeyInBy As Global.System.Data.DataColumn
            
            Private columnMsgId As Global.System.Data.DataColumn
            
            Private columnStatusReason As Global.System.Data.DataColumn
            
            Private columnReportType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Field names keep the column names as they stand, including qFundCode.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name begins with an underscore, so any lookup by name in the dataset's
                ' Tables must include it.
                Me.TableName = "_EmailNotification"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' As with the upload-history table, only table-level settings are copied, and
                ' table.DataSet must not be Nothing.
                Me.TableName = table.TableName
                ' Only settings that differ from the source table's DataSet are copied, so
                ' inherited values keep following the dataset.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' After the base constructor restores the serialized columns, InitVars rebinds the
                ' fields so the properties below return live columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
                Get
                    ' Like every column property here, this returns the cached field and gives
                    ' Nothing if initialization has not yet run.
                    Return Me.columnId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GroupIdentifierColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGroupIdentifier
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailToColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmailTo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailCcColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmailCc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailSubjectColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmailSubject
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailBodyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmailBody
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    ' Status is exposed only as a DataColumn, and this code puts no rule on which
                    ' values it may hold.
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' LastKeyInDate and LastKeyInBy are plain column accessors, and their values
                    ' are set wherever rows are filled.
                    Return Me.columnLastKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
