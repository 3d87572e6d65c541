' Defines two strongly typed DataTable classes nested in the dsCALSAVOGeneral DataSet: one holds
' file upload history rows and the other holds email notification rows. The parameterless
' constructor of each table builds its columns in InitClass. Each table caches its DataColumn
' objects in private fields so the typed column properties can hand them out without looking them
' up by name. Tables rebuilt by cloning or deserialization get their columns elsewhere and only
' re-bind those fields through InitVars. Base row events are re-raised as typed events, and
' GetTypedTableSchema supplies the XML schema, adding the DataSet's schema to the caller's set
' unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIOFileUploadHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFileUploadHstRow)
            
            ''' <summary>
            ''' Each column field stays Nothing until InitClass creates the column or InitVars finds
            ''' it by name, so the typed properties and the Add function rely on one of those having
            ''' run.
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
                Me.TableName = "aaDORDAVIOFileUploadHst"
                ' BeginInit and EndInit bracket InitClass so that the column definitions, the
                ' unique constraint and the column flags are applied as one initialization block.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table but creates no columns. The
                ' source table must belong to a DataSet, because each comparison reads
                ' table.DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet, so a table that matches its DataSet keeps inheriting those
                ' values instead of fixing them.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names rather than by reference,
                ' so two equal cultures count as the same.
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
                ' The base serialization constructor has already rebuilt the columns from the
                ' stream, so InitVars only binds the cached fields; InitClass would try to add
                ' columns that already exist.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This property and the other column properties return the cached DataColumn, which
            ''' callers can use for indexing rows, building expressions or reading column metadata
            ''' such as MaxLength.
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
                    ' Rows.Count includes rows that are marked Deleted but not yet accepted, so
                    ' this count can exceed the number of rows a user would see.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFileUploadHstRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row of this table
                    ' the typed row class. An index outside 0 to Count minus 1 throws from Rows.
                    Return CType(Me.Rows(index),aaDORDAVIOFileUploadHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, and each carries
            ''' the row already cast to the typed row class together with the original
            ''' DataRowAction.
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
                ' The row must come from this table's NewaaDORDAVIOFileUploadHstRow. A row that already
                ' belongs to a table is rejected.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFileUploadHstRow(ByVal OptionCode As String, ByVal UploadedFilePath As String, ByVal UploadedBy As String, ByVal UploadedDate As Date) As aaDORDAVIOFileUploadHstRow
                ' NewRow goes through NewRowFromBuilder, so the result can be cast to the typed
                ' row without checking.
                Dim rowaaDORDAVIOFileUploadHstRow As aaDORDAVIOFileUploadHstRow = CType(Me.NewRow,aaDORDAVIOFileUploadHstRow)
                ' The array order must match the column order set in InitClass. The Id slot is
                ' Nothing, so ItemArray leaves that cell as it is and the auto-increment value
                ' stays: the first row added gets Id -1 and the next gets -2.
                Dim columnValuesArray() As Object = New Object() {Nothing, OptionCode, UploadedFilePath, UploadedBy, UploadedDate}
                rowaaDORDAVIOFileUploadHstRow.ItemArray = columnValuesArray
                ' Adding the row enforces the column rules from InitClass. A Nothing OptionCode,
                ' path, user or date fails the AllowDBNull check, and an OptionCode longer than 20
                ' characters is rejected before the row is added.
                Me.Rows.Add(rowaaDORDAVIOFileUploadHstRow)
                Return rowaaDORDAVIOFileUploadHstRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindById(ByVal Id As Integer) As aaDORDAVIOFileUploadHstRow
                ' Rows.Find depends on the primary key that InitClass creates through the unique
                ' constraint on Id. It returns Nothing when no row has that Id.
                Return CType(Me.Rows.Find(New Object() {Id}),aaDORDAVIOFileUploadHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the new instance through CreateInstance and then copies
                ' the columns into it, so the copy's cached fields must be re-bound with InitVars
                ' before its typed properties work.
                Dim cln As aaDORDAVIOFileUploadHstDataTable = CType(MyBase.Clone,aaDORDAVIOFileUploadHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this whenever it needs a fresh table of the same type,
                ' as in Clone, so copies stay typed.
                Return New aaDORDAVIOFileUploadHstDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up each column by the same names that InitClass uses. A name that is not
                ' present leaves its field Nothing rather than throwing, so a renamed column must
                ' be changed in both places.
                Me.columnId = MyBase.Columns("Id")
                Me.columnOptionCode = MyBase.Columns("OptionCode")
                Me.columnUploadedFilePath = MyBase.Columns("UploadedFilePath")
                Me.columnUploadedBy = MyBase.Columns("UploadedBy")
                Me.columnUploadedDate = MyBase.Columns("UploadedDate")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the ItemArray order that the Add
                ' function depends on: Id, OptionCode, UploadedFilePath, UploadedBy, UploadedDate.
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
                ' Passing true makes this constraint the table's primary key, and FindById needs
                ' that key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
                Me.columnId.AutoIncrement = true
                ' The negative seed and step number locally added rows -1, -2, -3 and so on, which
                ' keeps them apart from any non-negative Ids already loaded into the table.
                Me.columnId.AutoIncrementSeed = -1
                Me.columnId.AutoIncrementStep = -1
                Me.columnId.AllowDBNull = false
                ' A read-only Id can be set when the row is created but not changed after the row
                ' has been added to the table.
                Me.columnId.ReadOnly = true
                Me.columnId.Unique = true
                ' All four data columns are required. The MaxLength values of 20, 260 and 50
                ' characters limit string length whenever a value is assigned.
                Me.columnOptionCode.AllowDBNull = false
                Me.columnOptionCode.MaxLength = 20
                Me.columnUploadedFilePath.AllowDBNull = false
                Me.columnUploadedFilePath.MaxLength = 260
                Me.columnUploadedBy.AllowDBNull = false
                Me.columnUploadedBy.MaxLength = 50
                Me.columnUploadedDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFileUploadHstRow() As aaDORDAVIOFileUploadHstRow
                ' Returns a detached row with the column defaults and the next auto-increment Id.
                ' Fill it in, then pass it to AddaaDORDAVIOFileUploadHstRow to put it in the
                ' table.
                Return CType(Me.NewRow,aaDORDAVIOFileUploadHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base DataTable calls this for every row it creates, whether through NewRow
                ' or while loading, which is why every cast to the typed row in this class holds.
                Return New aaDORDAVIOFileUploadHstRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base class uses this type whenever it needs row arrays of the typed class
                ' instead of plain DataRow.
                Return GetType(aaDORDAVIOFileUploadHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base method runs first so that handlers on the plain RowChanged event see
                ' the change before the typed event fires. The typed event is raised only when its
                ' backing delegate has subscribers.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOFileUploadHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFileUploadHstRowChanged(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is committed, so an exception thrown by a
                ' typed handler stops the change just as one from a plain handler would.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOFileUploadHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFileUploadHstRowChanging(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed here is already in the Deleted state, so reading its current
                ' values from a handler throws; its original values can still be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFileUploadHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFileUploadHstRowDeleted(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, while its current values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFileUploadHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFileUploadHstRowDeleting(Me, New aaDORDAVIOFileUploadHstRowChangeEvent(CType(e.Row,aaDORDAVIOFileUploadHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFileUploadHstRow(ByVal row As aaDORDAVIOFileUploadHstRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it Deleted
                ' the way row.Delete does. No pending deletion is kept for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that describes this table in XML: first any number of
                ' schema elements, then at least one diffgram element, both with lax validation,
                ' and two fixed attributes naming the DataSet namespace and the table's type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created here only to read its namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFileUploadHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas that share the DataSet's target namespace are compared. When none
                ' exists, control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate schema, so it is cleared before the
                            ' candidate is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte comparison for schemas that
                            ' cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test while the bytes match. If
                                ' s1 and s2 both hold 100 bytes and first differ at the 40th, s1
                                ' stops at position 40, short of 100, so the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the DataSet
                                ' schema is already in the set and only the type is returned.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams, including when the early Return
                        ' inside the loop exits the method.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set has the same serialized form, so the DataSet's
                ' schema is added before the type is returned.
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
            ''' As in the upload table, these column fields are set by InitClass or InitVars and
            ''' stay Nothing until one of them has run.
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
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_EmailNotification"
                ' BeginInit and EndInit wrap the schema setup in InitClass so that it is applied
                ' as a single initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies only table-level settings from an existing table, which must belong to a
                ' DataSet because table.DataSet is read for each comparison.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's values, so matching values keep following the DataSet.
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
                ' The deserialized base has already rebuilt the columns, so only the cached fields
                ' are re-bound here.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other column properties, returns the cached column, which is Nothing until
            ''' InitClass or InitVars has filled it.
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
            
            ''' <summary>
            ''' Returns the cached status column, for indexing rows or building filter expressions
            ''' against it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached column for the last key-in date.
                    Return Me.columnLastKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached column for the last key-in user. Like the other
                    ' properties it needs InitClass or InitVars to have filled the field first.
                    Return Me.columnLastKeyInBy
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
