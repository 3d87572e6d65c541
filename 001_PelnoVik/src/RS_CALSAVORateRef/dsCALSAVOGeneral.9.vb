' Defines two typed DataTables nested in the dsCALSAVOGeneral DataSet. The first is keyed by task
' and report and holds a parameter text and a sequence number. The second is keyed by user and
' task and holds a task's parameter settings. Each table builds its columns and a composite
' primary key in InitClass, keeps typed references to those columns in private fields, and uses
' InitVars to rebind those fields by name whenever the columns are rebuilt, as after Clone or
' deserialization. Rows come from NewRow, which routes through NewRowFromBuilder to produce the
' typed row class, and they are filled from an object array whose order must match the order in
' which the columns were created.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class _CollateParamDataTable
            Inherits TypedTableBase(Of _CollateParamRow)
            
            ''' <summary>
            ''' Fills the new row through ItemArray, so the array must list values in the column
            ''' order set by InitClass: Task_ID, Report_ID, Parameter, Sequence. Rows.Add then
            ''' enforces the (Task_ID, Report_ID) primary key, so adding a pair already in the table
            ''' throws a ConstraintException. A Report_ID longer than 50 characters is rejected when
            ''' the array is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_CollateParamRow(ByVal Task_ID As Integer, ByVal Report_ID As String, ByVal Parameter As String, ByVal Sequence As Integer) As _CollateParamRow
                Dim row_CollateParamRow As _CollateParamRow = CType(Me.NewRow,_CollateParamRow)
                Dim columnValuesArray() As Object = New Object() {Task_ID, Report_ID, Parameter, Sequence}
                row_CollateParamRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_CollateParamRow)
                Return row_CollateParamRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the primary key that InitClass declares, so the values must
            ''' be given in key order, Task_ID then Report_ID. Rows.Find returns Nothing when no row
            ''' matches, and the cast passes Nothing through unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTask_IDReport_ID(ByVal Task_ID As Integer, ByVal Report_ID As String) As _CollateParamRow
                Return CType(Me.Rows.Find(New Object() {Task_ID, Report_ID}),_CollateParamRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance obtained from CreateInstance.
            ''' InitVars then points the typed column fields at the clone's own columns, so the
            ''' clone's accessors refer to its own columns and not to another table's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _CollateParamDataTable = CType(MyBase.Clone,_CollateParamDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create copies of this typed kind rather than a plain DataTable,
            ''' which the cast in Clone relies on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _CollateParamDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field by name from the live Columns collection. A name that is
            ''' absent leaves its field Nothing, so these names must match the ones used in
            ''' InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTask_ID = MyBase.Columns("Task_ID")
                Me.columnReport_ID = MyBase.Columns("Report_ID")
                Me.columnParameter = MyBase.Columns("Parameter")
                Me.columnSequence = MyBase.Columns("Sequence")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls fixes each column's ItemArray position, which
            ''' Add_CollateParamRow depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTask_ID = New DataColumn("Task_ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTask_ID)
                Me.columnReport_ID = New DataColumn("Report_ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReport_ID)
                Me.columnParameter = New DataColumn("Parameter", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParameter)
                Me.columnSequence = New DataColumn("Sequence", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSequence)
                ' Passing True makes this two-column unique constraint the table's primary key,
                ' which Rows.Find needs. For example, a second row with Task_ID 7 and Report_ID
                ' "A" fails, while Task_ID 7 with "B" is accepted.
                Me.Constraints.Add(New UniqueConstraint("_CollateParamKey1", New DataColumn() {Me.columnTask_ID, Me.columnReport_ID}, true))
                Me.columnTask_ID.AllowDBNull = false
                Me.columnReport_ID.AllowDBNull = false
                Me.columnReport_ID.MaxLength = 50
                Me.columnParameter.AllowDBNull = false
                ' A MaxLength of 2147483647 is Integer.MaxValue, so Parameter text is effectively
                ' unbounded, unlike the 50-character Report_ID.
                Me.columnParameter.MaxLength = 2147483647
                Me.columnSequence.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's schema. It becomes part of the table
            ''' only after Rows.Add, and every non-null column must be set first or the add fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_CollateParamRow() As _CollateParamRow
                Return CType(Me.NewRow,_CollateParamRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow, this makes every row the table creates a _CollateParamRow, which
            ''' is what lets the CType casts elsewhere succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _CollateParamRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_CollateParamRow)
            End Function
            
            ''' <summary>
            ''' Calls the base handler first, then re-raises the change as a typed event carrying
            ''' the same row and action. Testing the event's backing field skips building the event
            ''' argument when no handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._CollateParamRowChangedEvent) Is Nothing) Then
                    RaiseEvent _CollateParamRowChanged(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, applied to the notice that comes before a change is
            ''' applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._CollateParamRowChangingEvent) Is Nothing) Then
                    RaiseEvent _CollateParamRowChanging(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. By then the row is in the Deleted state, so reading
            ''' its current values throws a DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._CollateParamRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _CollateParamRowDeleted(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's current values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._CollateParamRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _CollateParamRowDeleting(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removing through the collection drops the row outright instead of marking it
            ''' Deleted, so no deletion is recorded in the change state. A row marked with Delete
            ''' keeps that record; one removed here does not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_CollateParamRow(ByVal row As _CollateParamRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table for serialization. It also
            ''' makes sure the DataSet's schema is present in the caller's schema set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As  _
                        System.Xml.Schema.XmlSchemaSet) As  _
                        System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' validated laxly.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace, the format
                ' DataSet uses to carry row data together with its change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet namespace and the typed table's class name
                ' in the returned type.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_CollateParamDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' A fresh DataSet instance supplies the schema. If the set already holds schemas
                ' under the same target namespace, each one is compared with it before anything is
                ' added.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Both schemas are serialized to memory so they can be compared as bytes
                        ' rather than as object graphs.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each candidate stops bytes from the previous
                            ' schema from being compared again.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are not compared byte by byte. For
                            ' example, 1,200 bytes against 1,180 moves straight on to the next
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first pair of
                                ' bytes that differ, or when s1 runs out.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the type is
                                ' returned without adding a second copy of the schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing in Finally releases the streams on the early return as well as
                        ' on an exception.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace or none of them matched, so the
                ' DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _CollateParamSettingDataTable
            Inherits TypedTableBase(Of _CollateParamSettingRow)
            
            ''' <summary>
            ''' Typed references to the table's columns. InitClass creates them in the public
            ''' constructor, and InitVars rebinds them after cloning or deserialization; the column
            ''' accessors return them directly.
            ''' </summary>
            Private columnUser_ID As DataColumn
            
            Private columnTask_ID As DataColumn
            
            Private columnTaskName As DataColumn
            
            Private columnParameter As DataColumn
            
            Private columnType As DataColumn
            
            Private columnSubSearchInfo As DataColumn
            
            Private columnDefValue As DataColumn
            
            Private columnArrCaption As DataColumn
            
            Private columnMailGroup As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass so the columns and the primary key are set
            ''' up as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_CollateParamSetting"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but not its columns or rows.
            ''' table.DataSet must not be Nothing, because each comparison below reads it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source differs
                ' from its DataSet; otherwise they are left to be inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locale is compared by its name string, so two cultures with the same name count
                ' as equal.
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
            ''' The base constructor restores the columns during deserialization, and InitVars then
            ''' binds the typed fields to them. Without that call, every column accessor would
            ''' return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the column object itself, for use as a lookup key such as row(column). It is
            ''' Nothing until InitClass or InitVars has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property User_IDColumn() As DataColumn
                Get
                    Return Me.columnUser_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Task_IDColumn() As DataColumn
                Get
                    Return Me.columnTask_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaskNameColumn() As DataColumn
                Get
                    Return Me.columnTaskName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParameterColumn() As DataColumn
                Get
                    Return Me.columnParameter
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubSearchInfoColumn() As DataColumn
                Get
                    Return Me.columnSubSearchInfo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefValueColumn() As DataColumn
                Get
                    Return Me.columnDefValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ArrCaptionColumn() As DataColumn
                Get
                    Return Me.columnArrCaption
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailGroupColumn() As DataColumn
                Get
                    Return Me.columnMailGroup
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in the collection, including rows marked Deleted that are still
            ''' waiting for AcceptChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes the row collection by position, so an index outside 0 to Count minus 1
            ''' throws from Rows. The cast holds because NewRowFromBuilder produces only this row
            ''' type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _CollateParamSettingRow
                Get
                    Return CType(Me.Rows(index),_CollateParamSettingRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowChanging As _CollateParamSettingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowChanged As _CollateParamSettingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowDeleting As _CollateParamSettingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowDeleted As _CollateParamSettingRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row already created with New_CollateParamSettingRow. A row that belongs to
            ''' another table or has already been added throws from Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_CollateParamSettingRow(ByVal row As _CollateParamSettingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from values in column order, with Nothing placed in the
            ''' Task_ID slot so the auto-increment assigns it. Starting at seed -1 with step -1,
            ''' three rows added in turn get -1, -2 and -3. Any other argument passed as Nothing
            ''' leaves its column at DBNull, which the non-null rules from InitClass reject on
            ''' Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_CollateParamSettingRow(ByVal User_ID As String, ByVal TaskName As String, ByVal Parameter As String, ByVal Type As String, ByVal SubSearchInfo As String, ByVal DefValue As String, ByVal ArrCaption As String, ByVal MailGroup As String) As _CollateParamSettingRow
                Dim row_CollateParamSettingRow As _CollateParamSettingRow = CType(Me.NewRow,_CollateParamSettingRow)
                Dim columnValuesArray() As Object = New Object() {User_ID, Nothing, TaskName, Parameter, Type, SubSearchInfo, DefValue, ArrCaption, MailGroup}
                row_CollateParamSettingRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_CollateParamSettingRow)
                Return row_CollateParamSettingRow
            End Function
            
            ''' <summary>
            ''' Looks the row up by the (User_ID, Task_ID) primary key, in that order, and returns
            ''' Nothing when no row matches. User_ID strings are compared according to the table's
            ''' CaseSensitive setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByUser_IDTask_ID(ByVal User_ID As String, ByVal Task_ID As Integer) As _CollateParamSettingRow
                Return CType(Me.Rows.Find(New Object() {User_ID, Task_ID}),_CollateParamSettingRow)
            End Function
            
            ''' <summary>
            ''' As in the other table, InitVars binds the clone's fields to its own columns after
            ''' the base class copies the schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _CollateParamSettingDataTable = CType(MyBase.Clone,_CollateParamSettingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create copies of this typed kind, which the cast in Clone relies
            ''' on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _CollateParamSettingDataTable()
            End Function
            
            ''' <summary>
            ''' Must list the same names as InitClass; a column renamed there but not here would
            ''' leave its field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnUser_ID = MyBase.Columns("User_ID")
                Me.columnTask_ID = MyBase.Columns("Task_ID")
                Me.columnTaskName = MyBase.Columns("TaskName")
                Me.columnParameter = MyBase.Columns("Parameter")
                Me.columnType = MyBase.Columns("Type")
                Me.columnSubSearchInfo = MyBase.Columns("SubSearchInfo")
                Me.columnDefValue = MyBase.Columns("DefValue")
                Me.columnArrCaption = MyBase.Columns("ArrCaption")
                Me.columnMailGroup = MyBase.Columns("MailGroup")
            End Sub
            
            ''' <summary>
            ''' The Columns.Add order fixes ItemArray positions, from User_ID at 0 and Task_ID at 1
            ''' through MailGroup at 8, which Add_CollateParamSettingRow matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnUser_ID = New DataColumn("User_ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUser_ID)
                Me.columnTask_ID = New DataColumn("Task_ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTask_ID)
                Me.columnTaskName = New DataColumn("TaskName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaskName)
                Me.columnParameter = New DataColumn("Parameter", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParameter)
                Me.columnType = New DataColumn("Type", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnSubSearchInfo = New DataColumn("SubSearchInfo", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubSearchInfo)
                Me.columnDefValue = New DataColumn("DefValue", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefValue)
                Me.columnArrCaption = New DataColumn("ArrCaption", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArrCaption)
                Me.columnMailGroup = New DataColumn("MailGroup", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailGroup)
                ' True makes (User_ID, Task_ID) the primary key used by FindByUser_IDTask_ID, so
                ' adding a duplicate of the pair throws.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnUser_ID, Me.columnTask_ID}, true))
                Me.columnUser_ID.AllowDBNull = false
                Me.columnUser_ID.MaxLength = 10
                ' Task_ID counts down from -1, so locally assigned keys are negative. ReadOnly
                ' blocks changes to the value once a row is in the table.
                Me.columnTask_ID.AutoIncrement = true
                Me.columnTask_ID.AutoIncrementSeed = -1
                Me.columnTask_ID.AutoIncrementStep = -1
                Me.columnTask_ID.AllowDBNull = false
                Me.columnTask_ID.ReadOnly = true
                Me.columnTaskName.AllowDBNull = false
                Me.columnTaskName.MaxLength = 50
                ' Every remaining column is required and has no practical length limit, so a row
                ' cannot be added until each of these string columns holds a value.
                Me.columnParameter.AllowDBNull = false
                Me.columnParameter.MaxLength = 2147483647
                Me.columnType.AllowDBNull = false
                Me.columnType.MaxLength = 2147483647
                Me.columnSubSearchInfo.AllowDBNull = false
                Me.columnSubSearchInfo.MaxLength = 2147483647
                Me.columnDefValue.AllowDBNull = false
                Me.columnDefValue.MaxLength = 2147483647
                Me.columnArrCaption.AllowDBNull = false
                Me.columnArrCaption.MaxLength = 2147483647
                Me.columnMailGroup.AllowDBNull = false
                Me.columnMailGroup.MaxLength = 2147483647
            End Sub
            
            ''' <summary>
            ''' Returns a detached row whose Task_ID already holds the next auto-increment value. It
            ''' joins the table only through Add_CollateParamSettingRow or Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_CollateParamSettingRow() As _CollateParamSettingRow
                Return CType(Me.NewRow,_CollateParamSettingRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow, so every row this table creates is a _CollateParamSettingRow,
            ''' which the casts in Item and the Add method rely on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _CollateParamSettingRow(builder)
            End Function
            
        End Class
        
    End Class
    
End Namespace
