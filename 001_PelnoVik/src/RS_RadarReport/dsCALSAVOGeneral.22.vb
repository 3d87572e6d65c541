' Defines two strongly typed DataTables inside the dsCALSAVOGeneral DataSet. One stores file
' attachments keyed by an integer Id plus a file name. The other holds a single read-only Letter
' text column. Columns are created once in InitClass and re-bound to the typed column fields by
' name in InitVars after Clone or deserialization, so the accessors always point at columns the
' table really owns. NewRow reaches NewRowFromBuilder to hand back the typed row class that every
' cast here depends on, and DataTable's row events are re-raised as typed events after the base
' handling runs. GetTypedTableSchema supplies the XML schema used for serialization, registering
' the DataSet schema in the caller's schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class _EmailNotificationAttachmentsDataTable
            Inherits TypedTableBase(Of _EmailNotificationAttachmentsRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting with the row cast to the typed attachment row, after
            ''' DataTable's own deleting handling has finished.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationAttachmentsRowDeleting As _EmailNotificationAttachmentsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted; by then the row is in the Deleted state, so handlers
            ''' reading its current field values get a DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationAttachmentsRowDeleted As _EmailNotificationAttachmentsRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row made earlier by New_EmailNotificationAttachmentsRow. Rows.Add throws
            ''' if the row already belongs to a table, if its Id is null, or if its Id/Filename pair
            ''' duplicates a row already present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_EmailNotificationAttachmentsRow(ByVal row As _EmailNotificationAttachmentsRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_EmailNotificationAttachmentsRow(ByVal parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id As _EmailNotificationRow, ByVal Filename As String, ByVal Attachment As Byte()) As _EmailNotificationAttachmentsRow
                Dim row_EmailNotificationAttachmentsRow As _EmailNotificationAttachmentsRow = CType(Me.NewRow,_EmailNotificationAttachmentsRow)
                ' Array order must match the column order set up in InitClass: Id, Filename,
                ' Attachment. Id starts as Nothing and is filled only from the parent row.
                Dim columnValuesArray() As Object = New Object() {Nothing, Filename, Attachment}
                ' With no parent, Id is left unset, and because Id disallows DBNull, the Add below
                ' then fails instead of storing an orphan attachment.
                If (Not (parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id) Is Nothing) Then
                    ' Takes the parent's first column as the foreign key. For example, a parent
                    ' whose first value is 7, plus "report.pdf" and its bytes, gives the item
                    ' array {7, "report.pdf", bytes}.
                    columnValuesArray(0) = parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id(0)
                End If
                ' Values are written while the row is still detached, so MaxLength and type checks
                ' run here, and the null and uniqueness checks run on the Add that follows.
                row_EmailNotificationAttachmentsRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_EmailNotificationAttachmentsRow)
                Return row_EmailNotificationAttachmentsRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByIdFilename(ByVal Id As Integer, ByVal Filename As String) As _EmailNotificationAttachmentsRow
                ' Rows.Find only works because InitClass marks the Id/Filename constraint as the
                ' primary key. Key values must be passed in that order, and Nothing comes back
                ' when no row matches.
                Return CType(Me.Rows.Find(New Object() {Id, Filename}),_EmailNotificationAttachmentsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance and copies structure, not
                ' rows. InitVars is needed afterwards so the column fields refer to the clone's
                ' own columns and not to those of this table.
                Dim cln As _EmailNotificationAttachmentsDataTable = CType(MyBase.Clone,_EmailNotificationAttachmentsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by DataTable whenever it must make a new table of the same type, as in
                ' Clone, so that the copy is again this typed class.
                Return New _EmailNotificationAttachmentsDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name. A renamed or absent column makes the field
                ' Nothing rather than throwing here, and the failure shows up later at first use.
                Me.columnId = MyBase.Columns("Id")
                Me.columnFilename = MyBase.Columns("Filename")
                Me.columnAttachment = MyBase.Columns("Attachment")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Three columns in fixed order; the item-array building in
                ' Add_EmailNotificationAttachmentsRow depends on this order.
                Me.columnId = New DataColumn("Id", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnId)
                Me.columnFilename = New DataColumn("Filename", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFilename)
                Me.columnAttachment = New DataColumn("Attachment", GetType(Byte()), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttachment)
                ' The final True makes this unique constraint the primary key. One Id can carry
                ' many file names, but each pair only once: (7,"a.pdf") and (7,"b.pdf") coexist,
                ' while a second (7,"a.pdf") raises a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnId, Me.columnFilename}, true))
                ' Id and Filename must both be present, since together they form the key.
                ' Attachment has no such rule and may hold DBNull.
                Me.columnId.AllowDBNull = false
                Me.columnFilename.AllowDBNull = false
                ' Setting a Filename longer than 260 characters throws an ArgumentException at the
                ' moment the value is assigned.
                Me.columnFilename.MaxLength = 260
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_EmailNotificationAttachmentsRow() As _EmailNotificationAttachmentsRow
                ' The row comes back detached and is not part of Rows until one of the Add methods
                ' is called with it.
                Return CType(Me.NewRow,_EmailNotificationAttachmentsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow produce the typed row class. Every CType to
                ' _EmailNotificationAttachmentsRow in this class relies on that.
                Return New _EmailNotificationAttachmentsRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells DataTable which row class to expect when it creates row arrays of this
                ' table's type.
                Return GetType(_EmailNotificationAttachmentsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first so DataTable's own handlers run before typed
                ' subscribers. The check on the event's backing delegate skips building event
                ' arguments when nobody is listening.
                MyBase.OnRowChanged(e)
                If (Not (Me._EmailNotificationAttachmentsRowChangedEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowChanged(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same order as OnRowChanged: the base handling first, then the typed Changing
                ' event, raised only when it has subscribers.
                MyBase.OnRowChanging(e)
                If (Not (Me._EmailNotificationAttachmentsRowChangingEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowChanging(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row state is Deleted, and the typed event passes along the
                ' same row and action that the base event received.
                MyBase.OnRowDeleted(e)
                If (Not (Me._EmailNotificationAttachmentsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowDeleted(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the delete takes effect, so handlers here can still read the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me._EmailNotificationAttachmentsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowDeleting(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_EmailNotificationAttachmentsRow(ByVal row As _EmailNotificationAttachmentsRow)
                ' Rows.Remove drops the row outright rather than marking it Deleted, so no pending
                ' delete remains for it afterwards.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type carries only wildcard content plus two fixed
                ' attributes. The real table structure lives in the DataSet schema registered in
                ' xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and its serializable
                ' schema; no data passes through it.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The first wildcard allows any number of inline schema elements, zero or more,
                ' validated laxly.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard admits the diffgram content, with MinOccurs 1 and the
                ' default MaxOccurs of 1, so exactly one diffgram element is expected.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and the table's type name,
                ' so a reader can map the XML back to this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_EmailNotificationAttachmentsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Bytes are compared only when xs already holds schemas for the same target
                ' namespace; otherwise the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate schema
                        ' is serialized into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so that bytes left over from an
                            ' earlier, longer candidate never take part in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check is a cheap filter, and only schemas of equal length
                            ' are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until the end or the first
                                ' mismatch. If 1200-byte streams differ at offset 500, the loop
                                ' exits with Position 501, which is not 1200, so the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already registered and the type is returned without adding a
                                ' duplicate.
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
                ' Reached when no identical schema was found. A different schema under the same
                ' target namespace does not stop this Add.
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
            Inherits TypedTableBase(Of pConvertNoToLetterRow)
            
            ''' <summary>
            ''' Set by InitClass when the table is built and by InitVars after Clone or
            ''' deserialization; LetterColumn hands it out.
            ''' </summary>
            Private columnLetter As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pConvertNoToLetter"
                ' BeginInit and EndInit bracket InitClass so that column and constraint setup is
                ' validated once, after all of it is in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Only settings that differ from the owning DataSet are copied, so the others keep
                ' following the DataSet. The DataSet must be non-null, or the comparison on the
                ' next line throws NullReferenceException.
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, not by object identity.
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then re-binds columnLetter to the restored column by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LetterColumn() As DataColumn
                Get
                    Return Me.columnLetter
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This is the number of rows in Rows, including rows marked Deleted but not
                    ' yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pConvertNoToLetterRow
                Get
                    ' An index outside 0 to Count-1 throws IndexOutOfRangeException from the Rows
                    ' indexer before the cast is reached.
                    Return CType(Me.Rows(index),pConvertNoToLetterRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Only the Changed event is raised by an override in this class, from OnRowChanged
            ''' after the base handling.
            ''' </summary>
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
                ' Rows.Add throws if the row already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpConvertNoToLetterRow(ByVal Letter As String) As pConvertNoToLetterRow
                ' The row is created through NewRowFromBuilder, so the cast to
                ' pConvertNoToLetterRow always holds.
                Dim rowpConvertNoToLetterRow As pConvertNoToLetterRow = CType(Me.NewRow,pConvertNoToLetterRow)
                Dim columnValuesArray() As Object = New Object() {Letter}
                ' The value goes in while the row is still detached. Once the row is added, the
                ' ReadOnly Letter column refuses further changes.
                rowpConvertNoToLetterRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpConvertNoToLetterRow)
                Return rowpConvertNoToLetterRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' As with the attachments table, the clone's column field must be re-bound to its
                ' own Letter column by InitVars.
                Dim cln As pConvertNoToLetterDataTable = CType(MyBase.Clone,pConvertNoToLetterDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets DataTable's Clone and similar operations create this typed class instead of
                ' a plain DataTable.
                Return New pConvertNoToLetterDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A missing Letter column leaves columnLetter as Nothing, and LetterColumn then
                ' returns Nothing.
                Me.columnLetter = MyBase.Columns("Letter")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' This is the table's only column, so the item array in AddpConvertNoToLetterRow
                ' has exactly one element.
                Me.columnLetter = New DataColumn("Letter", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLetter)
                ' ReadOnly makes any change to Letter throw once the row is in the table.
                Me.columnLetter.ReadOnly = true
                ' MaxLength 5 means "ABCDE" fits, while "ABCDEF" throws an ArgumentException as
                ' soon as it is assigned.
                Me.columnLetter.MaxLength = 5
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpConvertNoToLetterRow() As pConvertNoToLetterRow
                ' The returned row is detached until it is passed to AddpConvertNoToLetterRow.
                Return CType(Me.NewRow,pConvertNoToLetterRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow produce pConvertNoToLetterRow, which the casts in Item and in the
                ' add methods depend on.
                Return New pConvertNoToLetterRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Gives DataTable the row class it needs when it creates typed row arrays for this
                ' table.
                Return GetType(pConvertNoToLetterRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handling runs first; the typed Changed event is raised only when a
                ' handler is attached, and it carries the same row and action.
                MyBase.OnRowChanged(e)
                If (Not (Me.pConvertNoToLetterRowChangedEvent) Is Nothing) Then
                    RaiseEvent pConvertNoToLetterRowChanged(Me, New pConvertNoToLetterRowChangeEvent(CType(e.Row,pConvertNoToLetterRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
