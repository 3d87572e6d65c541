' Declares part of the typed DataSet DsProEqtBo: a lookup table with two required string columns,
' and the start of a nine-column table for manually declared equity events. Each table keeps its
' DataColumn objects in private fields. InitClass fills those fields when the table is built
' fresh, and InitVars fills them again by column name after cloning or deserialization, so typed
' accessors only work after one of the two has run. Row changes pass through the DataTable
' overrides, which let the base class raise its untyped event first and then raise a matching
' typed event. GetTypedTableSchema supplies the XML schema type and adds the DataSet schema to the
' caller's schema set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        Partial Public Class InvEventLookupDataTable
            Inherits TypedTableBase(Of InvEventLookupRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change to an InvEventLookupRow is committed, with
            ''' the row already cast to its typed form.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event InvEventLookupRowChanging As InvEventLookupRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after a change to an InvEventLookupRow is committed.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event InvEventLookupRowChanged As InvEventLookupRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is deleted, while its values can still be
            ''' read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event InvEventLookupRowDeleting As InvEventLookupRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row has been marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event InvEventLookupRowDeleted As InvEventLookupRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddInvEventLookupRow(ByVal row As InvEventLookupRow)
                ' The row must come from this table's NewRow or NewInvEventLookupRow; a row owned
                ' by another table or already added makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddInvEventLookupRow(ByVal qEventGroupID As String, ByVal EventGrpName As String) As InvEventLookupRow
                ' NewRow goes through NewRowFromBuilder, so the object is already an
                ' InvEventLookupRow and the cast succeeds.
                Dim rowInvEventLookupRow As InvEventLookupRow = CType(Me.NewRow,InvEventLookupRow)
                ' The array order must match the column order set in InitClass: group ID first,
                ' then group name.
                Dim columnValuesArray() As Object = New Object() {qEventGroupID, EventGrpName}
                ' Setting ItemArray applies the column rules, so a group ID longer than 20
                ' characters or a name longer than 50 is rejected here, before the row is added.
                rowInvEventLookupRow.ItemArray = columnValuesArray
                ' Both columns disallow DBNull, so passing Nothing for either argument leaves an
                ' empty value that makes the add fail.
                Me.Rows.Add(rowInvEventLookupRow)
                Return rowInvEventLookupRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a table made by CreateInstance, so the
                ' copy is an InvEventLookupDataTable.
                Dim cln As InvEventLookupDataTable = CType(MyBase.Clone,InvEventLookupDataTable)
                ' Points the copy's column fields at the copy's own columns, looked up by name, so
                ' its typed accessors do not refer to this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base-class operations such as Clone and Copy produce the typed table
                ' instead of a plain DataTable.
                Return New InvEventLookupDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A lookup by name returns Nothing when the column is absent, so a deserialized or
                ' cloned table without these names leaves the fields unset.
                Me.columnqEventGroupID = MyBase.Columns("qEventGroupID")
                Me.columnEventGrpName = MyBase.Columns("EventGrpName")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which sets the position each value takes in
                ' ItemArray.
                Me.columnqEventGroupID = New DataColumn("qEventGroupID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventGroupID)
                Me.columnEventGrpName = New DataColumn("EventGrpName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEventGrpName)
                ' Both columns are required and have a length cap: 20 characters for the group ID
                ' and 50 for the group name.
                Me.columnqEventGroupID.AllowDBNull = false
                Me.columnqEventGroupID.MaxLength = 20
                Me.columnEventGrpName.AllowDBNull = false
                Me.columnEventGrpName.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewInvEventLookupRow() As InvEventLookupRow
                ' Creates a detached row that still has to be filled in and passed to
                ' AddInvEventLookupRow.
                Return CType(Me.NewRow,InvEventLookupRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by the base class whenever it needs a new row, which is how every row in
                ' this table becomes an InvEventLookupRow.
                Return New InvEventLookupRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds row arrays, for
                ' example from Select.
                Return GetType(InvEventLookupRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base class is called first, so its RowChanged handlers run before the typed
                ' event.
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing when no handler is attached,
                ' which skips creating event arguments for nobody.
                If (Not (Me.InvEventLookupRowChangedEvent) Is Nothing) Then
                    ' The row is cast to the typed row, and the action is passed on unchanged,
                    ' such as Add, Change or Commit.
                    RaiseEvent InvEventLookupRowChanged(Me, New InvEventLookupRowChangeEvent(CType(e.Row,InvEventLookupRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Handlers run before the change is committed, so an exception thrown here stops
                ' the change.
                If (Not (Me.InvEventLookupRowChangingEvent) Is Nothing) Then
                    RaiseEvent InvEventLookupRowChanging(Me, New InvEventLookupRowChangeEvent(CType(e.Row,InvEventLookupRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after deletion, when the row's current values can no longer be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.InvEventLookupRowDeletedEvent) Is Nothing) Then
                    RaiseEvent InvEventLookupRowDeleted(Me, New InvEventLookupRowChangeEvent(CType(e.Row,InvEventLookupRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before deletion, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.InvEventLookupRowDeletingEvent) Is Nothing) Then
                    RaiseEvent InvEventLookupRowDeleting(Me, New InvEventLookupRowChangeEvent(CType(e.Row,InvEventLookupRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveInvEventLookupRow(ByVal row As InvEventLookupRow)
                ' Rows.Remove detaches the row at once rather than marking it deleted, so no
                ' deletion is left for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XML serialization uses for this table: a sequence
                ' of wildcard elements plus two fixed attributes.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows any number of XML Schema elements, including none, for
                ' the inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element in the DataSet diffgram
                ' namespace, which carries the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixes the namespace attribute to the DataSet's namespace, so a reader can match
                ' the XML to this DataSet.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' Fixes the tableTypeName attribute to the typed table's class name.
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "InvEventLookupDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of the whole DataSet is what gets added to the caller's set, because
                ' this table's type is defined inside it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas in the same target namespace, each one is
                ' checked against this schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' This schema is written once to s1; each candidate is then rewritten into
                        ' s2, which is truncated first so earlier bytes do not remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch skips the byte scan. For example, 1200 bytes
                            ' against 1180 moves straight on to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the first
                                ' unequal pair or when s1 is used up.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the function
                                ' returns without adding the schema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well, so both memory streams are closed on
                        ' every path out of the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set matched, or when the target namespace was
                ' absent, so the DataSet schema is added exactly once here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoEqtEvtDeclareManualTrnDataTable
            Inherits TypedTableBase(Of BoEqtEvtDeclareManualTrnRow)
            
            ''' <summary>
            ''' Each field holds one DataColumn of this table. Construction fills them through
            ''' InitClass, and deserialization fills them through InitVars; until then they are
            ''' Nothing.
            ''' </summary>
            Private columnqEvtID As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnExDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnManualFlag As DataColumn
            
            Private columnUploadDate As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Shared by all instances and parsed once when the class is first used, not once per
            ''' table.
            ''' </summary>
            Private Shared columnPayDate_defaultValue As Date = Date.Parse("3000-01-01T00:00:00")
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Sets the table name before the columns are defined, so InitClass runs on a named
                ' table.
                MyBase.New
                Me.TableName = "BoEqtEvtDeclareManualTrn"
                ' BeginInit and EndInit bracket the column setup, so initialization work is
                ' deferred until every column exists.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies table-level settings from an existing table; the table must belong to a
                ' DataSet, or reading table.DataSet fails.
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where they differ from
                ' the DataSet, so matching values keep following the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any check.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEvtIDColumn() As DataColumn
                Get
                    ' Each column property returns its field, which is Nothing if neither
                    ' InitClass nor InitVars has set it.
                    Return Me.columnqEvtID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExDateColumn() As DataColumn
                Get
                    Return Me.columnExDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ManualFlagColumn() As DataColumn
                Get
                    Return Me.columnManualFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadDateColumn() As DataColumn
                Get
                    Return Me.columnUploadDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked deleted that have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoEqtEvtDeclareManualTrnRow
                Get
                    ' Indexes the rows collection directly, so an index outside 0 to Count minus 1
                    ' throws, and the row is cast to the typed row.
                    Return CType(Me.Rows(index),BoEqtEvtDeclareManualTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a change to a BoEqtEvtDeclareManualTrnRow is committed, in the same
            ''' way as the lookup table's changing event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareManualTrnRowChanging As BoEqtEvtDeclareManualTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareManualTrnRowChanged As BoEqtEvtDeclareManualTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row of this table is deleted, while its values are still readable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareManualTrnRowDeleting As BoEqtEvtDeclareManualTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
