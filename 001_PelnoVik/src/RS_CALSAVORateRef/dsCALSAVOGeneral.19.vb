' Defines two typed tables of a typed DataSet. One holds e-mail attachments, keyed on the pair Id
' and Filename and carrying a byte array. The other holds a single read-only, length-limited
' Letter string. Each table builds its columns in InitClass only when newly constructed. Clone and
' the serialization constructor instead rebind the column fields by name through InitVars. Base
' DataTable row notifications are rethrown as typed events carrying the typed row.
' GetTypedTableSchema publishes a table's XML schema type and registers the DataSet schema in the
' caller's schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _EmailNotificationAttachmentsDataTable
            Inherits Global.System.Data.TypedTableBase(Of _EmailNotificationAttachmentsRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, while the row can still be read and a handler can still
            ''' throw to stop the deletion.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationAttachmentsRowDeleting As _EmailNotificationAttachmentsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row has entered the Deleted state, so its
            ''' current values can no longer be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationAttachmentsRowDeleted As _EmailNotificationAttachmentsRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists; it must come from this table's NewRow, and a
            ''' duplicate (Id, Filename) pair fails the primary-key constraint with a
            ''' ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_EmailNotificationAttachmentsRow(ByVal row As _EmailNotificationAttachmentsRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_EmailNotificationAttachmentsRow(ByVal parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id As _EmailNotificationRow, ByVal Filename As String, ByVal Attachment() As Byte) As _EmailNotificationAttachmentsRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds for rows built by this table.
                Dim r_EmailNotificationAttachmentsRow = CType(Me.NewRow,_EmailNotificationAttachmentsRow)
                ' Values are positional and follow the column order set in InitClass: Id,
                ' Filename, Attachment; Id starts as Nothing and is filled only from a parent.
                Dim columnValuesArray() As Object = New Object() {Nothing, Filename, Attachment}
                ' Without a parent, Id receives no value here, so the row reaches Rows.Add with Id
                ' empty, which the non-null rule on Id rejects.
                If (Not (parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id) Is Nothing) Then
                    ' Takes the parent row's first column by position, not by name; a parent whose
                    ' first column holds 42 gives this attachment Id 42.
                    columnValuesArray(0) = parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id(0)
                End If
                ' Setting ItemArray writes all columns at once, so a changed column order in
                ' InitClass would silently shift Filename into Attachment.
                r_EmailNotificationAttachmentsRow.ItemArray = columnValuesArray
                ' The new row becomes part of the table only here; constraint checks on Id,
                ' Filename and its 260-character limit run at this point.
                Me.Rows.Add(r_EmailNotificationAttachmentsRow)
                Return r_EmailNotificationAttachmentsRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByIdFilename(ByVal Id As Integer, ByVal Filename As String) As _EmailNotificationAttachmentsRow
                ' Rows.Find searches the primary key set by Constraint1, and the values must
                ' follow the key order Id then Filename; for example FindByIdFilename(7, "a.pdf")
                ' returns that row or Nothing when none matches.
                Return CType(Me.Rows.Find(New Object() {Id, Filename}),_EmailNotificationAttachmentsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a fresh instance from CreateInstance, but
                ' the typed column fields of that copy are still empty.
                Dim cln = CType(MyBase.Clone,_EmailNotificationAttachmentsDataTable)
                ' Rebinds columnId, columnFilename and columnAttachment to the cloned columns;
                ' without it the accessors of the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base class whenever it needs a blank table of the same type, as in
                ' Clone, so copies keep the typed class.
                Return New _EmailNotificationAttachmentsDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by column name; if a column with that name is absent, the field is
                ' left as Nothing instead of failing here.
                Me.columnId = MyBase.Columns("Id")
                Me.columnFilename = MyBase.Columns("Filename")
                Me.columnAttachment = MyBase.Columns("Attachment")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column creation order fixes the positions used by ItemArray in
                ' Add_EmailNotificationAttachmentsRow.
                Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnId)
                Me.columnFilename = New Global.System.Data.DataColumn("Filename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFilename)
                Me.columnAttachment = New Global.System.Data.DataColumn("Attachment", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttachment)
                ' The final True makes the Id and Filename pair the table's primary key, which
                ' FindByIdFilename depends on and which forbids two rows with the same pair.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnFilename}, true))
                Me.columnId.AllowDBNull = false
                Me.columnFilename.AllowDBNull = false
                ' Filename values longer than 260 characters are rejected when assigned;
                ' Attachment has no limit and may be null.
                Me.columnFilename.MaxLength = 260
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_EmailNotificationAttachmentsRow() As _EmailNotificationAttachmentsRow
                ' The returned row is detached; it joins the table only after
                ' Add_EmailNotificationAttachmentsRow(row).
                Return CType(Me.NewRow,_EmailNotificationAttachmentsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow, so every row this table makes is of the typed class
                ' that the casts elsewhere rely on.
                Return New _EmailNotificationAttachmentsRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_EmailNotificationAttachmentsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call raises the generic RowChanged event first; the typed event follows
                ' only when a handler is attached, so no event object is built otherwise.
                MyBase.OnRowChanged(e)
                If (Not (Me._EmailNotificationAttachmentsRowChangedEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowChanged(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Handlers run before the change is committed, so an exception from a handler
                ' stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me._EmailNotificationAttachmentsRowChangingEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowChanging(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed on is already marked Deleted; handlers may read only its original
                ' values.
                MyBase.OnRowDeleted(e)
                If (Not (Me._EmailNotificationAttachmentsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowDeleted(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the row is marked Deleted, while its current values are still
                ' readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me._EmailNotificationAttachmentsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowDeleting(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_EmailNotificationAttachmentsRow(ByVal row As _EmailNotificationAttachmentsRow)
                ' Removes the row from the collection entirely instead of marking it Deleted, so
                ' no pending delete remains for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type describes the table as a sequence of inline schema
                ' elements followed by one diffgram element, with fixed attributes naming the
                ' DataSet namespace and the table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum count of
                ' inline schema elements.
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
                ' A temporary DataSet instance supplies the namespace, so the attribute always
                ' matches the DataSet's own namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_EmailNotificationAttachmentsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is registered, not just this table, so several tables
                ' from one DataSet share a single schema entry.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the target namespace is already present, each schema under it is serialized
                ' and compared byte for byte with the DataSet schema, so the same schema is not
                ' added twice; for example, exporting two tables of this DataSet adds it once and
                ' reuses it the second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears the buffer before each candidate so the comparison sees only
                            ' the current schema's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so the byte
                            ' comparison is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing pair
                                ' or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the existing
                                ' schema entry is reused without adding another.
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
                ' Reached when the namespace was absent or no candidate matched, so the DataSet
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
        Partial Public Class pConvertNoToLetterDataTable
            Inherits Global.System.Data.TypedTableBase(Of pConvertNoToLetterRow)
            
            ''' <summary>
            ''' Bound in InitClass for a new table, or in InitVars after cloning or deserialization.
            ''' </summary>
            Private columnLetter As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so column and constraint setup
                ' completes as one initialization step.
                MyBase.New
                Me.TableName = "pConvertNoToLetter"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where they differ from the
                ' DataSet's, so the others keep following the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string, not by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' No columns are created and InitVars is not called here, so LetterColumn stays
                ' Nothing until InitVars runs.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then rebinds columnLetter to the restored column.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LetterColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLetter
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted but not yet accepted, so it can
                    ' exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pConvertNoToLetterRow
                Get
                    ' Positional access; an index outside 0 to Count minus 1 throws
                    ' IndexOutOfRangeException.
                    Return CType(Me.Rows(index),pConvertNoToLetterRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowChanging As pConvertNoToLetterRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowChanged As pConvertNoToLetterRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowDeleting As pConvertNoToLetterRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowDeleted As pConvertNoToLetterRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpConvertNoToLetterRow(ByVal row As pConvertNoToLetterRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The value is written while the row is still detached, before Rows.Add, which is the
            ''' only time the read-only Letter column accepts one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpConvertNoToLetterRow(ByVal Letter As String) As pConvertNoToLetterRow
                Dim rowpConvertNoToLetterRow = CType(Me.NewRow,pConvertNoToLetterRow)
                ' A single value, since Letter is the only column; longer strings are rejected by
                ' the limit of 5.
                Dim columnValuesArray() As Object = New Object() {Letter}
                rowpConvertNoToLetterRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpConvertNoToLetterRow)
                Return rowpConvertNoToLetterRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' As in the attachments table, the clone needs InitVars to rebind columnLetter to
                ' its own Letter column.
                Dim cln = CType(MyBase.Clone,pConvertNoToLetterDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pConvertNoToLetterDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' If no column named Letter exists, columnLetter becomes Nothing, and so does
                ' LetterColumn.
                Me.columnLetter = MyBase.Columns("Letter")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Letter is the only column and has no key or constraint, so duplicate letters are
                ' allowed.
                Me.columnLetter = New Global.System.Data.DataColumn("Letter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLetter)
                ' Once a row is in the table, assigning Letter throws a ReadOnlyException, so
                ' values must be set before the row is added.
                Me.columnLetter.ReadOnly = true
                ' A Letter of six or more characters is rejected when assigned; five, such as
                ' "ABCDE", is accepted.
                Me.columnLetter.MaxLength = 5
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpConvertNoToLetterRow() As pConvertNoToLetterRow
                ' The row is detached and must be passed to AddpConvertNoToLetterRow(row) to join
                ' the table.
                Return CType(Me.NewRow,pConvertNoToLetterRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow, which keeps the casts to pConvertNoToLetterRow valid.
                Return New pConvertNoToLetterRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pConvertNoToLetterRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, after the base
                ' RowChanged has already run.
                If (Not (Me.pConvertNoToLetterRowChangedEvent) Is Nothing) Then
                    RaiseEvent pConvertNoToLetterRowChanged(Me, New pConvertNoToLetterRowChangeEvent(CType(e.Row,pConvertNoToLetterRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
End Namespace
