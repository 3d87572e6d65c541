' Holds two typed DataTable classes nested in the dsCALSAVOGeneral DataSet: an attachments table
' keyed by Id plus Filename, whose rows take their Id from a parent notification row, and a
' one-column table of read-only Letter strings. On a new table, InitClass builds the columns and
' constraints. After Clone or deserialization, InitVars instead rebinds the column fields by name.
' NewRow goes through NewRowFromBuilder, so the typed casts in the row helpers hold. The base
' row-change callbacks are forwarded as typed events. GetTypedTableSchema supplies the XML schema
' for the attachments table and registers the DataSet schema at most once per matching schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _EmailNotificationAttachmentsDataTable
            Inherits Global.System.Data.TypedTableBase(Of _EmailNotificationAttachmentsRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handling has run, so handlers see the typed
            ''' row and its DataRowAction before the delete takes effect.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationAttachmentsRowDeleting As _EmailNotificationAttachmentsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the delete has happened; the row passed to handlers is
            ''' in the Deleted state, so reading its current values fails.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailNotificationAttachmentsRowDeleted As _EmailNotificationAttachmentsRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller filled in. It should come from
            ''' New_EmailNotificationAttachmentsRow, and it must carry a non-null Id and an Id plus
            ''' Filename pair not already present, or Rows.Add throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_EmailNotificationAttachmentsRow(ByVal row As _EmailNotificationAttachmentsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, taking the Id from the parent row rather
            ''' than from an argument, and returns the attached row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_EmailNotificationAttachmentsRow(ByVal parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id As _EmailNotificationRow, ByVal Filename As String, ByVal Attachment() As Byte) As _EmailNotificationAttachmentsRow
                Dim row_EmailNotificationAttachmentsRow As _EmailNotificationAttachmentsRow = CType(Me.NewRow,_EmailNotificationAttachmentsRow)
                ' Array order must match the column order fixed in InitClass: Id, Filename,
                ' Attachment. The Id slot starts as Nothing and is filled from the parent below.
                Dim columnValuesArray() As Object = New Object() {Nothing, Filename, Attachment}
                ' With no parent row the Id slot stays Nothing, and since InitClass makes Id
                ' non-nullable, the Rows.Add below then rejects the row.
                If (Not (parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id) Is Nothing) Then
                    ' Copies the value in the parent row's first column, which serves as this
                    ' row's Id and links the attachment to its notification.
                    columnValuesArray(0) = parent_EmailNotificationRowByfk_EmailNotificationAttachments_Id(0)
                End If
                ' Assigning ItemArray on the still-detached row applies the Filename length limit
                ' at this point, so a Filename longer than 260 characters fails before the row is
                ' added.
                row_EmailNotificationAttachmentsRow.ItemArray = columnValuesArray
                ' The primary-key constraint is checked here: adding a second row with Id 5 and
                ' Filename "a.pdf" throws, but Id 5 with "b.pdf" is accepted.
                Me.Rows.Add(row_EmailNotificationAttachmentsRow)
                Return row_EmailNotificationAttachmentsRow
            End Function
            
            ''' <summary>
            ''' Looks up the row through the primary key set in InitClass. The key values must be
            ''' given in the order Id, then Filename. Returns Nothing when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByIdFilename(ByVal Id As Integer, ByVal Filename As String) As _EmailNotificationAttachmentsRow
                Return CType(Me.Rows.Find(New Object() {Id, Filename}),_EmailNotificationAttachmentsRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a table made by CreateInstance, but the typed
            ''' column fields of that copy are not set. InitVars rebinds them to the copy's own
            ''' columns so the typed accessors work on the clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _EmailNotificationAttachmentsDataTable = CType(MyBase.Clone,_EmailNotificationAttachmentsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create an instance of this typed class instead of
            ''' a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _EmailNotificationAttachmentsDataTable()
            End Function
            
            ''' <summary>
            ''' Points the column fields at columns that already exist, found by name. It is used
            ''' where the columns came from elsewhere (Clone, deserialization) and not from
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnId = MyBase.Columns("Id")
                Me.columnFilename = MyBase.Columns("Filename")
                Me.columnAttachment = MyBase.Columns("Attachment")
            End Sub
            
            ''' <summary>
            ''' Creates the three columns in the order that the ItemArray code relies on, then adds
            ''' the key and null rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnId)
                Me.columnFilename = New Global.System.Data.DataColumn("Filename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFilename)
                Me.columnAttachment = New Global.System.Data.DataColumn("Attachment", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttachment)
                ' The final true makes this unique constraint the table's primary key, which is
                ' what Rows.Find in FindByIdFilename searches.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnFilename}, true))
                Me.columnId.AllowDBNull = false
                Me.columnFilename.AllowDBNull = false
                ' Setting a longer Filename on a row raises an exception when the value is
                ' assigned.
                Me.columnFilename.MaxLength = 260
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It is not in Rows until passed to
            ''' Add_EmailNotificationAttachmentsRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_EmailNotificationAttachmentsRow() As _EmailNotificationAttachmentsRow
                Return CType(Me.NewRow,_EmailNotificationAttachmentsRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow, so every row this table creates is an
            ''' _EmailNotificationAttachmentsRow, which keeps the CType casts elsewhere valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _EmailNotificationAttachmentsRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs the row
            ''' type, for example when building rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_EmailNotificationAttachmentsRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first; the typed event then wraps the same row and action so
            ''' listeners need no casts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent _EmailNotificationAttachmentsRowChanged(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Forwarded before a change is committed, so a handler that throws here stops the
            ''' change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent _EmailNotificationAttachmentsRowChanging(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent _EmailNotificationAttachmentsRowDeleted(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before removal, which gives handlers a last look at the row's values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent _EmailNotificationAttachmentsRowDeleting(Me, New _EmailNotificationAttachmentsRowChangeEvent(CType(e.Row,_EmailNotificationAttachmentsRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table rather than marking it Deleted, unlike
            ''' calling Delete on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_EmailNotificationAttachmentsRow(ByVal row As _EmailNotificationAttachmentsRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type used when the table is serialized by itself. As a side
            ''' effect, it adds the whole DataSet schema to xs unless a byte-identical schema for
            ''' the same target namespace is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' Any number (zero upward) of elements from the XML Schema namespace, so an inline
                ' schema may come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' At least one element from the diffgram namespace is required, which is where the
                ' row data is carried.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes that tie the schema type to the DataSet namespace and to this
                ' table's class name.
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
                ' Only when xs already has schemas under the same target namespace is a duplicate
                ' check needed; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once, so each candidate can be compared
                        ' with it as raw bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears the reused buffer before each candidate, so bytes left by a
                            ' longer earlier schema do not carry over.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte walk runs only when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step, stopping at the end of s1 or when a
                                ' read pair differs. Ending at s1's end is treated as a match, and
                                ' the type is returned without adding dsSchema again.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and the normal exit, so the two memory
                        ' streams are closed either way.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema under that namespace or no candidate matched, so
                ' the DataSet schema is registered now.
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
            ''' Set by InitClass for a new table, or by InitVars after Clone or deserialization;
            ''' LetterColumn returns it.
            ''' </summary>
            Private columnLetter As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit enclose InitClass, so the column and its settings are applied
            ''' as one initialization block.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pConvertNoToLetter"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. It expects that table to belong
            ''' to a DataSet, since table.DataSet is read without a check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where the source table
                ' overrides its DataSet, so settings it inherited stay inherited here too.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' compared with the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores schema and data from the serialized form; InitVars
            ''' then binds columnLetter to the restored column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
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
            
            ''' <summary>
            ''' Number of rows in Rows, including rows marked Deleted but not yet accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at the given position to the typed row; an index outside 0 to Count -
            ''' 1 throws from Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pConvertNoToLetterRow
                Get
                    Return CType(Me.Rows(index),pConvertNoToLetterRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events; each handler receives the row already
            ''' cast to pConvertNoToLetterRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowChanging As pConvertNoToLetterRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowChanged As pConvertNoToLetterRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowDeleting As pConvertNoToLetterRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pConvertNoToLetterRowDeleted As pConvertNoToLetterRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row obtained from NewpConvertNoToLetterRow; Rows.Add throws if the row
            ''' already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpConvertNoToLetterRow(ByVal row As pConvertNoToLetterRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a one-column row, then returns it attached to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpConvertNoToLetterRow(ByVal Letter As String) As pConvertNoToLetterRow
                Dim rowpConvertNoToLetterRow As pConvertNoToLetterRow = CType(Me.NewRow,pConvertNoToLetterRow)
                Dim columnValuesArray() As Object = New Object() {Letter}
                ' Letter is read-only, but this row is not yet in the table, so setting its value
                ' here is allowed; once added, the value cannot be changed. A value longer than 5
                ' characters is rejected here.
                rowpConvertNoToLetterRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpConvertNoToLetterRow)
                Return rowpConvertNoToLetterRow
            End Function
            
            ''' <summary>
            ''' Rebinds columnLetter on the copy, for the same reason as in the attachments table's
            ''' Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pConvertNoToLetterDataTable = CType(MyBase.Clone,pConvertNoToLetterDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pConvertNoToLetterDataTable()
            End Function
            
            ''' <summary>
            ''' Finds the existing Letter column by name instead of creating one; the name must
            ''' match the one used in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnLetter = MyBase.Columns("Letter")
            End Sub
            
            ''' <summary>
            ''' Defines the single column; its read-only flag and 5-character limit govern every row
            ''' added afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnLetter = New Global.System.Data.DataColumn("Letter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLetter)
                ' After a row is added, writes to Letter throw, so values are fixed when the row
                ' is created.
                Me.columnLetter.ReadOnly = true
                Me.columnLetter.MaxLength = 5
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row; add it with AddpConvertNoToLetterRow to make it part
            ''' of the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpConvertNoToLetterRow() As pConvertNoToLetterRow
                Return CType(Me.NewRow,pConvertNoToLetterRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow, which is why the casts to pConvertNoToLetterRow in this class
            ''' succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pConvertNoToLetterRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports pConvertNoToLetterRow as the row class to the base table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pConvertNoToLetterRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handling first, then raises the typed event with the cast row and the
            ''' change action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pConvertNoToLetterRowChanged(Me, New pConvertNoToLetterRowChangeEvent(CType(e.Row,pConvertNoToLetterRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
