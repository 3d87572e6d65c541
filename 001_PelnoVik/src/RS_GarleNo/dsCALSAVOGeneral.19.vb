' Defines two typed DataTables nested in the dsCALSAVOGeneral DataSet: one holding rows of an
' integer Id, a file name and byte content, keyed jointly by Id and Filename, and one with a
' single read-only string column. Each table builds its columns in InitClass when constructed, and
' InitVars rebinds the cached column fields by name after cloning or deserialization.
' NewRowFromBuilder makes every NewRow call return the typed row class, which the Add and New
' helpers then cast. The OnRow overrides let the base DataTable notify its own listeners first and
' then raise the table-specific events. GetTypedTableSchema supplies the XML schema used when the
' first table is serialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class _EmailNotificationAttachmentsDataTable
            Inherits TypedTableBase(Of _EmailNotificationAttachmentsRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row is removed, so handlers can still read the
            ''' row's values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationAttachmentsRowDeleting As _EmailNotificationAttachmentsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row has been marked deleted, so reading its
            ''' current values at that point throws DeletedRowInaccessibleException.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationAttachmentsRowDeleted As _EmailNotificationAttachmentsRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and must come from this table's NewRow; adding a row that
            ''' already belongs to a table throws ArgumentException, and a duplicate Id/Filename
            ''' pair throws ConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_EmailNotificationAttachmentsRow(ByVal row As _EmailNotificationAttachmentsRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_EmailNotificationAttachmentsRow(ByVal parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id As _EmailNotificationRow, ByVal Filename As String, ByVal Attachment() As Byte) As _EmailNotificationAttachmentsRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
                ' succeeds.
                Dim rowEmailNotificationAttachmentsRow As _EmailNotificationAttachmentsRow = CType(Me.NewRow,_EmailNotificationAttachmentsRow)
                ' Slot order must match the column order built in InitClass: Id, Filename,
                ' Attachment. Id starts as Nothing so that it is filled only from the parent row.
                Dim columnValuesArray() As Object = New Object() {Nothing, Filename, Attachment}
                ' When the parent is Nothing, the Id slot stays Nothing, and ItemArray treats that
                ' as keeping the column default. Id has no default and rejects nulls, so Rows.Add
                ' then throws NoNullAllowedException.
                If (Not (parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id) Is Nothing) Then
                    ' The value copied is the parent row's first column value, which becomes this
                    ' row's Id.
                    columnValuesArray(0) = parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id(0)
                End If
                ' Assigning the whole ItemArray sets all three columns at once. A Filename longer
                ' than the column's MaxLength is rejected at this point, before the row is added.
                rowEmailNotificationAttachmentsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowEmailNotificationAttachmentsRow)
                Return rowEmailNotificationAttachmentsRow
            End Function
            
            ''' <summary>
            ''' Keys must be passed in primary-key order (Id, then Filename). A call such as
            ''' FindByIdFilename(7, "a.pdf") returns the matching row, or Nothing when none matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByIdFilename(ByVal Id As Integer, ByVal Filename As String) As _EmailNotificationAttachmentsRow
                Return CType(Me.Rows.Find(New Object() {Id, Filename}),_EmailNotificationAttachmentsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies only the schema, not the rows. The clone's column fields
                ' must then be rebound to its own DataColumn objects, or the typed column
                ' properties would point at this table's columns.
                Dim cln As _EmailNotificationAttachmentsDataTable = CType(MyBase.Clone,_EmailNotificationAttachmentsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone calls this to get an instance of the typed class instead of a
                ' plain DataTable.
                Return New _EmailNotificationAttachmentsDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by name in the existing collection instead of creating them.
            ''' This is why it is used after cloning and deserialization, when the columns already
            ''' exist but the fields are unset. A missing name leaves its field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnId = MyBase.Columns("Id")
                Me.columnFilename = MyBase.Columns("Filename")
                Me.columnAttachment = MyBase.Columns("Attachment")
            End Sub
            
            ''' <summary>
            ''' Runs only from a parameterless constructor, between BeginInit and EndInit. It
            ''' creates the columns in the order that the ItemArray helpers rely on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnId = New DataColumn("Id", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnId)
                Me.columnFilename = New DataColumn("Filename", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFilename)
                ' The Attachment column allows nulls, so a row may carry a file name with no
                ' content.
                Me.columnAttachment = New DataColumn("Attachment", GetType(Byte()), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttachment)
                ' Passing True makes Id plus Filename the table's primary key. Rows.Find in
                ' FindByIdFilename depends on this, and adding a second row with the same pair
                ' throws ConstraintException. Whether filenames differing only in letter case
                ' count as duplicates depends on the table's CaseSensitive setting.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnId, Me.columnFilename}, true))
                Me.columnId.AllowDBNull = false
                Me.columnFilename.AllowDBNull = false
                ' A Filename of 260 characters is accepted, while one of 261 characters throws
                ' ArgumentException when assigned.
                Me.columnFilename.MaxLength = 260
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_EmailNotificationAttachmentsRow() As _EmailNotificationAttachmentsRow
                Return CType(Me.NewRow,_EmailNotificationAttachmentsRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this for every new row, so NewRow and each row the table creates is
            ''' an _EmailNotificationAttachmentsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _EmailNotificationAttachmentsRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_EmailNotificationAttachmentsRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first so that handlers on the plain DataTable.RowChanged event
            ''' run before the typed event. The typed event is raised only when a handler is
            ''' attached, which is checked through VB's hidden Event backing field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._EmailNotificationAttachmentsRowChangedEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowChanged(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._EmailNotificationAttachmentsRowChangingEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowChanging(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._EmailNotificationAttachmentsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowDeleted(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._EmailNotificationAttachmentsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _EmailNotificationAttachmentsRowDeleting(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once. Unlike calling Delete
            ''' on the row, this leaves no Deleted row behind for a later update to act on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_EmailNotificationAttachmentsRow(ByVal row As _EmailNotificationAttachmentsRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called through the XmlSchemaProvider mechanism during XML serialization. It returns
            ''' a complex type for the table and, as a side effect, makes sure the whole DataSet's
            ''' schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new dsCALSAVOGeneral is created only to read its namespace and serializable
                ' schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' Allows any number of elements, including none, from the XML Schema namespace,
                ' where the inline schema is written. Lax processing means they are validated only
                ' when a matching definition is known.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny represents an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires at least one element from the DataSet diffgram namespace, which is
                ' where the row data travels.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and table type name let a reader tie the serialized element
                ' back to this DataSet and this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_EmailNotificationAttachmentsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set may already hold a schema for this namespace, for example when
                ' several tables of the same DataSet are serialized together. Adding an equal
                ' schema twice is avoided by comparing serialized bytes.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Both schemas are serialized into memory so they can be compared byte by
                        ' byte instead of by object identity.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate schema, so it is truncated before
                            ' every write to drop the previous candidate's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading, because
                            ' their content cannot be equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops at the first
                                ' pair of differing bytes or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Once s1's position has reached its length, the candidate is
                                ' treated as the same schema, and the type is returned without
                                ' adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return as well, so both memory
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched. dsSchema is then
                ' added so the returned type's references can resolve.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pConvertNoToLetterDataTable
            Inherits TypedTableBase(Of pConvertNoToLetterRow)
            
            ''' <summary>
            ''' Set by InitClass or InitVars. It is the object that LetterColumn returns.
            ''' </summary>
            Private columnLetter As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pConvertNoToLetter"
                ' BeginInit and EndInit bracket InitClass so that the column and its constraints
                ' are applied as one initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when it differs from the owning DataSet's value, so
                ' a setting the table merely inherits stays inherited. table.DataSet must not be
                ' Nothing, or these comparisons throw NullReferenceException.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings, not by object reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds columnLetter to the restored column.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LetterColumn() As DataColumn
                Get
                    Return Me.columnLetter
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including those marked Deleted but not
                    ' yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pConvertNoToLetterRow
                Get
                    ' The cast always succeeds because rows are created through NewRowFromBuilder.
                    ' An index outside 0 to Count minus 1 throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),pConvertNoToLetterRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowChanging As pConvertNoToLetterRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowChanged As pConvertNoToLetterRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowDeleting As pConvertNoToLetterRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowDeleted As pConvertNoToLetterRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpConvertNoToLetterRow(ByVal row As pConvertNoToLetterRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpConvertNoToLetterRow(ByVal Letter As String) As pConvertNoToLetterRow
                Dim rowpConvertNoToLetterRow As pConvertNoToLetterRow = CType(Me.NewRow,pConvertNoToLetterRow)
                Dim columnValuesArray() As Object = New Object() {Letter}
                rowpConvertNoToLetterRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpConvertNoToLetterRow)
                Return rowpConvertNoToLetterRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pConvertNoToLetterDataTable = CType(MyBase.Clone,pConvertNoToLetterDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pConvertNoToLetterDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnLetter = MyBase.Columns("Letter")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnLetter = New DataColumn("Letter", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLetter)
                ' Once a row has been added to the table, assigning Letter throws
                ' ReadOnlyException. Values can still be loaded through ItemArray on a new row
                ' before Rows.Add.
                Me.columnLetter.ReadOnly = true
                ' "ABCDE" is accepted, while "ABCDEF" throws ArgumentException when assigned.
                Me.columnLetter.MaxLength = 5
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpConvertNoToLetterRow() As pConvertNoToLetterRow
                Return CType(Me.NewRow,pConvertNoToLetterRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow and the helpers at 307 and 346 produce pConvertNoToLetterRow
                ' instances, so their casts cannot fail.
                Return New pConvertNoToLetterRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pConvertNoToLetterRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handlers run first. The typed pConvertNoToLetterRowChanged event fires only
                ' when at least one handler is attached, and it receives the row already cast to
                ' the typed class.
                MyBase.OnRowChanged(e)
                If (Not (Me.pConvertNoToLetterRowChangedEvent) Is Nothing) Then
                    RaiseEvent pConvertNoToLetterRowChanged(Me, New pConvertNoToLetterRowChangeEvent(CType(e.Row,pConvertNoToLetterRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
