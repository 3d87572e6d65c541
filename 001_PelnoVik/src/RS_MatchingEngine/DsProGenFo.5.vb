' Defines two typed DataTables nested in the DsProGenFo DataSet. Each holds a string key, a text
' column, KeyInDate and KeyInBy. Rows are made by NewRow, which goes through NewRowFromBuilder so
' they come out as the typed row class. AddXxxRow fills them by column position, and FindByXxx
' looks them up through Rows.Find on the key. The column fields are re-read by InitVars after
' cloning or deserialization, and base row events are passed on as typed events.
' GetTypedTableSchema builds the XML schema type for the table and adds the DataSet's schema to
' the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOUploadFieldCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOUploadFieldCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling has run, carrying the row cast to
            ''' the typed row class together with the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadFieldCalsavoRowDeleted As FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOUploadFieldCalsavoRow(ByVal row As FoDORDAVIOUploadFieldCalsavoRow)
                ' The row must be a detached row from this table's NewRow; adding a row that
                ' already belongs to a table throws, and so does one that breaks the key or
                ' not-null rules set in InitClass.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoDORDAVIOUploadFieldCalsavoRow(ByVal qFieldName As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoDORDAVIOUploadFieldCalsavoRow
                ' NewRow routes through NewRowFromBuilder, so the cast to the typed row cannot
                ' fail here.
                Dim rowFoDORDAVIOUploadFieldCalsavoRow As FoDORDAVIOUploadFieldCalsavoRow = CType(Me.NewRow,FoDORDAVIOUploadFieldCalsavoRow)
                ' Positions map to columns: for ("A", "Alpha", d, "u"), index 0 is qFieldName "A",
                ' 1 Description "Alpha", 2 KeyInDate d, 3 KeyInBy "u".
                Dim columnValuesArray() As Object = New Object() {qFieldName, Description, KeyInDate, KeyInBy}
                rowFoDORDAVIOUploadFieldCalsavoRow.ItemArray = columnValuesArray
                ' With a qFieldName already in the table, Add throws a ConstraintException; the
                ' table is left unchanged and nothing is returned to the caller.
                Me.Rows.Add(rowFoDORDAVIOUploadFieldCalsavoRow)
                Return rowFoDORDAVIOUploadFieldCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFieldName(ByVal qFieldName As String) As FoDORDAVIOUploadFieldCalsavoRow
                ' Rows.Find matches against the primary key made by Constraint1, using the table's
                ' CaseSensitive setting; when no row has that key it returns Nothing, and the cast
                ' passes Nothing through.
                Return CType(Me.Rows.Find(New Object() {qFieldName}),FoDORDAVIOUploadFieldCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema but no rows, and it builds the copy through
                ' CreateInstance, so the cast holds. InitVars then re-reads the column references
                ' by name so the clone's column fields point at its own columns, not the source
                ' table's.
                Dim cln As FoDORDAVIOUploadFieldCalsavoDataTable = CType(MyBase.Clone,FoDORDAVIOUploadFieldCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it needs a fresh instance, such as in Clone, so
                ' copies stay this typed class rather than a plain DataTable.
                Return New FoDORDAVIOUploadFieldCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name, so these strings must match the names used in
                ' InitClass; a name with no column leaves its field Nothing and the matching
                ' column property returns Nothing.
                Me.columnqFieldName = MyBase.Columns("qFieldName")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The columns are added in this order, and AddFoDORDAVIOUploadFieldCalsavoRow fills
                ' ItemArray by position. The two must stay in step, or values land in the wrong
                ' columns.
                Me.columnqFieldName = New Global.System.Data.DataColumn("qFieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFieldName)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The True argument makes this unique constraint the table's primary key, and
                ' FindByqFieldName depends on that key existing.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFieldName}, true))
                ' All four columns reject DBNull, so a row added without every value set fails
                ' with a NoNullAllowedException.
                Me.columnqFieldName.AllowDBNull = false
                Me.columnqFieldName.Unique = true
                ' The string columns cap their lengths: qFieldName and KeyInBy at 50 characters,
                ' and Description at 500. A 51-character qFieldName is rejected.
                Me.columnqFieldName.MaxLength = 50
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoDORDAVIOUploadFieldCalsavoRow() As FoDORDAVIOUploadFieldCalsavoRow
                ' Returns a detached row that is not yet in Rows. Fill every column, then pass it
                ' to AddFoDORDAVIOUploadFieldCalsavoRow(row).
                Return CType(Me.NewRow,FoDORDAVIOUploadFieldCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The table's NewRow calls this builder, so every row it creates is a
                ' FoDORDAVIOUploadFieldCalsavoRow, which the CType casts rely on.
                Return New FoDORDAVIOUploadFieldCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row class this table holds, matching what
                ' NewRowFromBuilder creates.
                Return GetType(FoDORDAVIOUploadFieldCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handling runs first. The typed event is raised only when a handler is
                ' attached, which the check on the event's backing delegate tests.
                MyBase.OnRowChanged(e)
                If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast relies on every row in this table being a
                    ' FoDORDAVIOUploadFieldCalsavoRow, as NewRowFromBuilder makes sure.
                    RaiseEvent FoDORDAVIOUploadFieldCalsavoRowChanged(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the change is committed; a handler that throws here stops the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOUploadFieldCalsavoRowChanging(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after the row has been marked deleted, so handlers should not read its
                ' current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOUploadFieldCalsavoRowDeleted(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the deletion takes effect, while the row's values can still be
                ' read; a handler that throws stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOUploadFieldCalsavoRowDeleting(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOUploadFieldCalsavoRow(ByVal row As FoDORDAVIOUploadFieldCalsavoRow)
                ' Rows.Remove deletes the row and accepts the change at once, so it leaves no
                ' Deleted row for later change tracking. It throws if the row is not in this
                ' table.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type that XmlSerializer uses for this table, through the
                ' XmlSchemaProvider pattern.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance supplies the namespace and the full schema that the
                ' table's type refers to.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first particle allows any number of elements from the XML Schema namespace,
                ' so an inline schema may come before the data; Lax means they are checked only
                ' where a definition is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second particle is one required element from the DataSet diffgram namespace,
                ' which carries the row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes let a reader of the schema tell
                ' which DataSet and table type this complex type stands for.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOUploadFieldCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below runs only when the set already holds schemas for the
                ' same target namespace; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each candidate schema is
                        ' written into s2 to be compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each candidate keeps bytes from an earlier schema
                            ' out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot be identical, so they are
                            ' skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until a byte differs or s1 ends. For
                                ' two 100-byte streams that differ at index 39, the loop stops
                                ' with s1.Position at 40, so they do not match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the set
                                ' already has this schema and the type is returned without adding
                                ' a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical copy was found, or when the set had nothing in this
                ' namespace. The DataSet schema is added so the type's references resolve.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoDORDAVIOUploadSourceIDCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOUploadSourceIDCalsavoRow)
            
            ''' <summary>
            ''' Names the table and runs InitClass between BeginInit and EndInit, so the column
            ''' setup is applied as one initialisation step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoDORDAVIOUploadSourceIDCalsavo"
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
                ' The deserialization constructor: the base restores columns and rows from the
                ' stream, and InitVars then binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column reference, which InitVars refreshes after cloning or
            ''' deserialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSourceIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqSourceID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSourceName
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
                    ' Rows.Count includes rows marked Deleted until their changes are accepted, so
                    ' this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOUploadSourceIDCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws; the cast holds because the table
                    ' builds only its typed row class.
                    Return CType(Me.Rows(index),FoDORDAVIOUploadSourceIDCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This and the three events below are raised from the table's row-event overrides
            ''' after the base handling, and only while a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadSourceIDCalsavoRowChanging As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadSourceIDCalsavoRowChanged As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadSourceIDCalsavoRowDeleting As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadSourceIDCalsavoRowDeleted As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOUploadSourceIDCalsavoRow(ByVal row As FoDORDAVIOUploadSourceIDCalsavoRow)
                ' Throws if the row already belongs to a table or breaks a constraint on this
                ' table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoDORDAVIOUploadSourceIDCalsavoRow(ByVal qSourceID As String, ByVal SourceName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoDORDAVIOUploadSourceIDCalsavoRow
                ' NewRow returns a row of this table's typed class, so the cast holds; the row
                ' stays detached until Rows.Add.
                Dim rowFoDORDAVIOUploadSourceIDCalsavoRow As FoDORDAVIOUploadSourceIDCalsavoRow = CType(Me.NewRow,FoDORDAVIOUploadSourceIDCalsavoRow)
                ' Positions follow the column order: for ("S1", "Name", d, "u"), qSourceID is
                ' "S1", SourceName "Name", KeyInDate d and KeyInBy "u".
                Dim columnValuesArray() As Object = New Object() {qSourceID, SourceName, KeyInDate, KeyInBy}
                rowFoDORDAVIOUploadSourceIDCalsavoRow.ItemArray = columnValuesArray
                ' If Add throws, the table is unchanged and the caller gets the exception instead
                ' of a row.
                Me.Rows.Add(rowFoDORDAVIOUploadSourceIDCalsavoRow)
                Return rowFoDORDAVIOUploadSourceIDCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqSourceID(ByVal qSourceID As String) As FoDORDAVIOUploadSourceIDCalsavoRow
                ' Rows.Find needs a primary key on the table and throws a
                ' MissingPrimaryKeyException without one; when no row matches it returns Nothing.
                Return CType(Me.Rows.Find(New Object() {qSourceID}),FoDORDAVIOUploadSourceIDCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' As with the other table, the base Clone copies the schema without rows through
                ' CreateInstance, and InitVars then rebinds the column fields to the clone's own
                ' columns.
                Dim cln As FoDORDAVIOUploadSourceIDCalsavoDataTable = CType(MyBase.Clone,FoDORDAVIOUploadSourceIDCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Keeps clones and other base-made copies as this typed table rather than a plain
                ' DataTable.
                Return New FoDORDAVIOUploadSourceIDCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds the column fields by name, so these names must match the table's columns;
                ' a name with no column leaves its field, and the matching property, Nothing.
                Me.columnqSourceID = MyBase.Columns("qSourceID")
                Me.columnSourceName = MyBase.Columns("SourceName")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
