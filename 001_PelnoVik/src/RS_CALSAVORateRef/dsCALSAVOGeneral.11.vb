' Typed DataTable classes nested in the dsCALSAVOGeneral DataSet: a mail list table of four string
' columns keyed by MailGroup, and a widget user table of three columns looked up by U_ID and
' qWidgetType. Each table builds its columns in InitClass when constructed, and uses InitVars to
' re-bind its column fields by name after cloning or deserialization. Each table also turns the
' base DataTable row hooks into typed events. Rows come from NewRow through NewRowFromBuilder, so
' every row in these tables is of the matching typed row class. GetTypedTableSchema tells the XML
' serializer how the mail list table looks and registers the DataSet schema once per schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits System.Data.DataSet
        
        Partial Public Class _RptMailListDataTable
            Inherits System.Data.TypedTableBase(Of _RptMailListRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change to a row is committed; handlers get the
            ''' typed row and the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowChanging As _RptMailListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowChanged As _RptMailListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowDeleting As _RptMailListRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after a row has been marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowDeleted As _RptMailListRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_RptMailListRow(ByVal row As _RptMailListRow)
                ' Rows.Add enforces the table's constraints, so a second row with an existing
                ' MailGroup fails here and the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_RptMailListRow(ByVal MailGroup As String, ByVal vaDesc As String, ByVal Email As String, ByVal sType As String) As _RptMailListRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
                Dim row_RptMailListRow As _RptMailListRow = CType(Me.NewRow,_RptMailListRow)
                ' Values are placed by position, so their order must match the column order in
                ' InitClass: MailGroup, vaDesc, Email, sType. Reordering either list would put
                ' values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {MailGroup, vaDesc, Email, sType}
                row_RptMailListRow.ItemArray = columnValuesArray
                ' This is the point where the constraints are checked: a duplicate MailGroup, or a
                ' value longer than a column's MaxLength, makes the add fail.
                Me.Rows.Add(row_RptMailListRow)
                Return row_RptMailListRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByMailGroup(ByVal MailGroup As String) As _RptMailListRow
                ' MailGroup is the primary key set in InitClass, so Find searches on it alone. It
                ' returns Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {MailGroup}),_RptMailListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into a fresh table from CreateInstance, but the
                ' column fields of that new object are still empty. InitVars fills them by column
                ' name.
                Dim cln As _RptMailListDataTable = CType(MyBase.Clone,_RptMailListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base class calls this when it needs a new empty table, so clones stay of
                ' this typed class.
                Return New _RptMailListDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The column indexer returns Nothing for a name it cannot find, so renaming a
                ' column in InitClass without changing it here leaves the field empty.
                Me.columnMailGroup = MyBase.Columns("MailGroup")
                Me.columnvaDesc = MyBase.Columns("vaDesc")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnsType = MyBase.Columns("sType")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column holds strings and maps to an XML element, in the same order the Add
                ' overload uses for its values.
                Me.columnMailGroup = New System.Data.DataColumn("MailGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailGroup)
                Me.columnvaDesc = New System.Data.DataColumn("vaDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaDesc)
                Me.columnEmail = New System.Data.DataColumn("Email", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnsType = New System.Data.DataColumn("sType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsType)
                ' The final True makes this unique constraint the primary key, and FindByMailGroup
                ' depends on it.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnMailGroup}, true))
                ' MailGroup, vaDesc and Email reject DBNull when a row is added. sType has no such
                ' rule, so it may be left empty.
                Me.columnMailGroup.AllowDBNull = false
                Me.columnMailGroup.Unique = true
                ' MaxLength limits how many characters a string can hold. For example, a
                ' 21-character MailGroup is rejected while a 20-character one is accepted.
                Me.columnMailGroup.MaxLength = 20
                Me.columnvaDesc.AllowDBNull = false
                Me.columnvaDesc.MaxLength = 50
                Me.columnEmail.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Email has no practical length limit.
                Me.columnEmail.MaxLength = 2147483647
                Me.columnsType.MaxLength = 10
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_RptMailListRow() As _RptMailListRow
                ' Creates a detached row with this table's schema. Nothing is added to the table
                ' until Add_RptMailListRow or Rows.Add is called with it.
                Return CType(Me.NewRow,_RptMailListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' NewRow calls this, so every row created by this table is an _RptMailListRow.
                Return New _RptMailListRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, so its row arrays are typed
                ' correctly.
                Return GetType(_RptMailListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handlers run first, and only then is the typed event raised. Checking
                ' the backing field first means no event argument object is created when nobody
                ' has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me._RptMailListRowChangedEvent) Is Nothing) Then
                    RaiseEvent _RptMailListRowChanged(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handlers run before the typed Changing event. An exception from either
                ' one stops the pending change.
                MyBase.OnRowChanging(e)
                If (Not (Me._RptMailListRowChangingEvent) Is Nothing) Then
                    RaiseEvent _RptMailListRowChanging(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' e.Row is the deleted row. Its current values can no longer be read through the
                ' typed properties, only through the Original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me._RptMailListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _RptMailListRowDeleted(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The typed Deleting event fires after the base handlers and before the row is
                ' marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me._RptMailListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _RptMailListRowDeleting(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_RptMailListRow(ByVal row As _RptMailListRow)
                ' Rows.Remove takes the row out of the collection completely instead of marking it
                ' deleted. A later update will therefore not see it as a deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Describes the table to XmlSerializer as two open content sections plus fixed
                ' attributes that name the DataSet namespace and this table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first section takes any number of elements from the XML Schema namespace,
                ' from zero up, so an inline schema may be present or left out.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second section, in the diffgram namespace, must appear at least once and
                ' carries the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_RptMailListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is added to the set just once. A copy with the same
                ' target namespace is only skipped if it matches byte for byte.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If no schema with this target namespace is in the set yet, the comparison is
                ' skipped and the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written into s1 once. Each candidate schema is
                        ' then written into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate so that bytes from the previous
                            ' one are not left behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter. For example, a 1200-byte
                            ' schema and a 1180-byte candidate are never compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first byte that differs, or when all of s1
                                ' has been read.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the loop has reached the end of s1, every byte matched. The
                                ' schema is then already in the set, so the type is returned
                                ' without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every path, including the early Return inside
                        ' the loop and any exception while writing.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass runs. BeginInit and EndInit wrap the
                ' column setup so the table's initialization is completed in one step at EndInit.
                MyBase.New
                Me.TableName = "_RptWidgetUser"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an untyped table into a new typed one. table.DataSet is read,
            ''' so the source must belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrode its DataSet's values. Otherwise this table keeps taking them from
                ' whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString.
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
                ' The base constructor restores the columns and rows from the serialized data.
                ' InitVars then points the column fields at the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property U_IDColumn() As System.Data.DataColumn
                Get
                    ' The column fields stay Nothing until InitClass or InitVars has run on this
                    ' instance.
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
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _RptWidgetUserRow
                Get
                    ' An index outside 0 to Count - 1 raises the Rows indexer's
                    ' IndexOutOfRangeException.
                    Return CType(Me.Rows(index),_RptWidgetUserRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The widget events follow the same pattern as the mail list events, each carrying the
            ''' typed row and the action.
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
                ' The row must come from this table's NewRow or New_ method. A row that already
                ' belongs to a table cannot be added again.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_RptWidgetUserRow(ByVal U_ID As String, ByVal qWidgetType As String, ByVal dtCreate As Date) As _RptWidgetUserRow
                Dim row_RptWidgetUserRow As _RptWidgetUserRow = CType(Me.NewRow,_RptWidgetUserRow)
                ' Values go in by position as U_ID, qWidgetType, dtCreate, which must match the
                ' table's column order.
                Dim columnValuesArray() As Object = New Object() {U_ID, qWidgetType, dtCreate}
                row_RptWidgetUserRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_RptWidgetUserRow)
                Return row_RptWidgetUserRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByU_IDqWidgetType(ByVal U_ID As String, ByVal qWidgetType As String) As _RptWidgetUserRow
                ' Find matches the key values in order, U_ID then qWidgetType, against the table's
                ' primary key columns. It returns Nothing when there is no match, and throws if
                ' the table has no primary key.
                Return CType(Me.Rows.Find(New Object() {U_ID, qWidgetType}),_RptWidgetUserRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
