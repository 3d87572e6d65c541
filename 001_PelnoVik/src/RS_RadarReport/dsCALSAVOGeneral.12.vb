' Defines two strongly typed tables nested in the dsCALSAVOGeneral dataset: one keyed by the
' single column MailGroup, and one whose lookup uses the pair U_ID and qWidgetType. Rows come from
' the base NewRow, which calls back into NewRowFromBuilder to produce the typed row class. The Add
' overloads fill ItemArray in the column order that InitClass sets up. The table overrides relay
' each base row notification as a matching typed event. InitClass builds the columns once at
' construction, and InitVars rebinds the column fields after a clone or deserialization.
' GetTypedTableSchema gives XML serialization a wrapper type and adds the dataset schema to the
' set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits System.Data.DataSet
        
        Partial Public Class _RptMailListDataTable
            Inherits System.Data.TypedTableBase(Of _RptMailListRow)
            
            ''' <summary>
            ''' These four typed events are raised from the matching OnRow overrides below, after
            ''' the base DataTable events have fired, and they carry the row already cast to
            ''' _RptMailListRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowChanging As _RptMailListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowChanged As _RptMailListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowDeleting As _RptMailListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowDeleted As _RptMailListRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add checks the table's constraints, so a row whose MailGroup is already
            ''' present, or whose MailGroup, vaDesc or Email is DBNull, is rejected with an
            ''' exception and is not added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_RptMailListRow(ByVal row As _RptMailListRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_RptMailListRow(ByVal MailGroup As String, ByVal vaDesc As String, ByVal Email As String, ByVal sType As String) As _RptMailListRow
                ' The base NewRow calls NewRowFromBuilder, so this cast to the typed row succeeds;
                ' the row stays detached until Rows.Add.
                Dim row_RptMailListRow As _RptMailListRow = CType(Me.NewRow,_RptMailListRow)
                ' Values are matched to columns by position, so the order must stay MailGroup,
                ' vaDesc, Email, sType as built in InitClass; for example ("G1", "Desc", "list",
                ' "T") puts "G1" in MailGroup and "T" in sType.
                Dim columnValuesArray() As Object = New Object() {MailGroup, vaDesc, Email, sType}
                row_RptMailListRow.ItemArray = columnValuesArray
                ' Any constraint violation here, such as a repeated MailGroup, throws, and the
                ' returned row is never reached.
                Me.Rows.Add(row_RptMailListRow)
                Return row_RptMailListRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByMailGroup(ByVal MailGroup As String) As _RptMailListRow
                ' Rows.Find searches on the primary key, which the constraint in InitClass sets to
                ' MailGroup; it returns Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {MailGroup}),_RptMailListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into a new instance made by CreateInstance, but
                ' that instance's column fields are still unset, so InitVars must point them at
                ' the clone's own columns, not the source's.
                Dim cln As _RptMailListDataTable = CType(MyBase.Clone,_RptMailListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base Clone and Copy use this to get an instance of the typed class, which
                ' lets the CType in Clone succeed.
                Return New _RptMailListDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so these strings must match the names given in
                ' InitClass; a name that is not found leaves its field as Nothing.
                Me.columnMailGroup = MyBase.Columns("MailGroup")
                Me.columnvaDesc = MyBase.Columns("vaDesc")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnsType = MyBase.Columns("sType")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets their ordinal, which the
                ' ItemArray in Add_RptMailListRow depends on.
                Me.columnMailGroup = New System.Data.DataColumn("MailGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailGroup)
                Me.columnvaDesc = New System.Data.DataColumn("vaDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaDesc)
                Me.columnEmail = New System.Data.DataColumn("Email", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnsType = New System.Data.DataColumn("sType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsType)
                ' The final True makes this constraint the primary key on MailGroup, which
                ' FindByMailGroup relies on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnMailGroup}, true))
                Me.columnMailGroup.AllowDBNull = false
                Me.columnMailGroup.Unique = true
                ' Strings longer than MaxLength are rejected when assigned; MailGroup allows 20
                ' characters, vaDesc 50 and sType 10, while Email's limit equals Integer.MaxValue
                ' and so sets no practical bound.
                Me.columnMailGroup.MaxLength = 20
                Me.columnvaDesc.AllowDBNull = false
                Me.columnvaDesc.MaxLength = 50
                Me.columnEmail.AllowDBNull = false
                Me.columnEmail.MaxLength = 2147483647
                ' sType is the only column here without AllowDBNull set to false, so it is the
                ' only one that may be left empty when a row is added.
                Me.columnsType.MaxLength = 10
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_RptMailListRow() As _RptMailListRow
                ' Returns a detached row; the caller must set MailGroup, vaDesc and Email before
                ' passing it to Add_RptMailListRow, or the add fails.
                Return CType(Me.NewRow,_RptMailListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Called by the base NewRow and during loading, so every row this table creates is
                ' a _RptMailListRow.
                Return New _RptMailListRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it builds typed row arrays.
                Return GetType(_RptMailListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged first; testing the event's backing
                ' field skips building the typed event argument when no handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me._RptMailListRowChangedEvent) Is Nothing) Then
                    RaiseEvent _RptMailListRowChanged(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Changing handlers run before the change is committed, so an exception thrown
                ' from a handler here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me._RptMailListRowChangingEvent) Is Nothing) Then
                    RaiseEvent _RptMailListRowChanging(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' By the time this fires the row is in the Deleted state, so handlers cannot read
                ' its current values, only its original ones.
                MyBase.OnRowDeleted(e)
                If (Not (Me._RptMailListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _RptMailListRowDeleted(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted; its values can still be read here.
                MyBase.OnRowDeleting(e)
                If (Not (Me._RptMailListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _RptMailListRowDeleting(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_RptMailListRow(ByVal row As _RptMailListRow)
                ' Rows.Remove takes the row out of the collection entirely; unlike calling Delete
                ' on the row, it leaves no Deleted row behind for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML complex type that stands in for this table, a sequence of XML
                ' Schema content followed by diffgram content, and makes sure the dataset schema
                ' that describes the table is in the given set.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset is made only to read its Namespace and its serializable schema; it
                ' holds no data.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A MaxOccurs of Decimal.MaxValue is how the schema object model writes unbounded,
                ' so any number of schema elements, including none, may appear.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear once; MaxOccurs keeps its default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the dataset namespace and this table's type name
                ' in the emitted type, so a reader can tell which typed table it describes.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_RptMailListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Byte comparison happens only when the set already holds a schema for this target
                ' namespace; otherwise execution goes straight to adding dsSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1, and each candidate is
                        ' written into s2 after SetLength(0) clears what the previous candidate
                        ' left there.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first check; only then are both streams
                            ' rewound and compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or at the end of s1; because the lengths are equal, both streams
                                ' run out together.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so an identical
                                ' schema is already present and nothing is added; for two 500-byte
                                ' schemas that differ at byte 120, the loop stops with Position
                                ' 120, not 500, and the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' This Finally block also runs on the early Return above, so both memory
                        ' streams are closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set has no schema for this namespace, or none of them matches
                ' byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _RptWidgetUserDataTable
            Inherits System.Data.TypedTableBase(Of _RptWidgetUserRow)
            
            ''' <summary>
            ''' Sets the table name before building the columns, and wraps InitClass in BeginInit
            ''' and EndInit so the setup finishes as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_RptWidgetUser"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table only where they differ from that table's
            ''' dataset, so a value the table only inherits stays inherited here; table.DataSet must
            ''' not be Nothing, and neither columns nor rows are copied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString culture names rather than as
                ' objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table from serialized data, and InitVars then
            ''' binds the column fields to the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property U_IDColumn() As System.Data.DataColumn
                Get
                    ' These column properties return fields set by InitClass or InitVars, and they
                    ' are Nothing until one of those has run.
                    Return Me.columnU_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qWidgetTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqWidgetType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtCreateColumn() As System.Data.DataColumn
                Get
                    Return Me.columndtCreate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same value as Rows.Count; Browsable(false) keeps it out of designer property
                    ' grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As _RptWidgetUserRow
                Get
                    ' The index must be from 0 to Count - 1, or Rows throws; the result is cast to
                    ' the typed row class.
                    Return CType(Me.Rows(index),_RptWidgetUserRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events match the four on the mail list table and use their own handler
            ''' delegate and event argument types.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptWidgetUserRowChanging As _RptWidgetUserRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptWidgetUserRowChanged As _RptWidgetUserRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptWidgetUserRowDeleting As _RptWidgetUserRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptWidgetUserRowDeleted As _RptWidgetUserRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_RptWidgetUserRow(ByVal row As _RptWidgetUserRow)
                ' Adding a row that already belongs to a table, or one that breaks a constraint,
                ' throws and leaves the table unchanged.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_RptWidgetUserRow(ByVal U_ID As String, ByVal qWidgetType As String, ByVal dtCreate As Date) As _RptWidgetUserRow
                Dim row_RptWidgetUserRow As _RptWidgetUserRow = CType(Me.NewRow,_RptWidgetUserRow)
                Dim columnValuesArray() As Object = New Object() {U_ID, qWidgetType, dtCreate}
                row_RptWidgetUserRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_RptWidgetUserRow)
                Return row_RptWidgetUserRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByU_IDqWidgetType(ByVal U_ID As String, ByVal qWidgetType As String) As _RptWidgetUserRow
                ' Rows.Find needs a primary key whose column order matches this array, U_ID then
                ' qWidgetType, and it throws if the table has none; for example ("U1", "W")
                ' returns only the row where both columns match, and Nothing if no such row
                ' exists.
                Return CType(Me.Rows.Find(New Object() {U_ID, qWidgetType}),_RptWidgetUserRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
