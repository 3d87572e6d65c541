' Defines the in-memory structure and behaviour of two typed tables inside a DataSet. The first
' table is keyed by Task_ID and Report_ID and holds a parameter string and a sequence number. The
' second is keyed by User_ID and Task_ID and holds a task name and several required text fields.
' Each table builds its columns once in InitClass, caches them in fields, and rebinds those fields
' by name in InitVars after cloning or deserialization, so the typed column accessors stay valid.
' Row events from the base DataTable hooks are re-raised as typed events, and GetTypedTableSchema
' supplies the XML schema used when the table is serialized.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization


Namespace RS_Setting
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _CollateParamDataTable
            Inherits Global.System.Data.TypedTableBase(Of _CollateParamRow)
            
            ''' <summary>
            ''' Creates the four columns in a fixed order. ItemArray positions follow this order, so
            ''' reordering these lines shifts which value lands in which column. Every column
            ''' rejects DBNull, so a row missing any value fails when it is added to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTask_ID = New Global.System.Data.DataColumn("Task_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTask_ID)
                Me.columnReport_ID = New Global.System.Data.DataColumn("Report_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReport_ID)
                Me.columnParameter = New Global.System.Data.DataColumn("Parameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParameter)
                Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSequence)
                ' The final True makes Task_ID plus Report_ID the primary key. Adding a second row
                ' with the same pair, such as Task_ID 5 and Report_ID "A", raises a
                ' ConstraintException, and Rows.Find expects those two values in this order.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("_CollateParamKey1", New Global.System.Data.DataColumn() {Me.columnTask_ID, Me.columnReport_ID}, true))
                Me.columnTask_ID.AllowDBNull = false
                Me.columnReport_ID.AllowDBNull = false
                ' Assigning a Report_ID longer than 50 characters throws when the value is set,
                ' not later when the data is saved.
                Me.columnReport_ID.MaxLength = 50
                Me.columnParameter.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Parameter has no practical length limit.
                Me.columnParameter.MaxLength = 2147483647
                Me.columnSequence.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's columns and defaults. It stays outside the
            ''' table until it is passed to Rows.Add. The cast succeeds because NewRow builds the
            ''' row through NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_CollateParamRow() As _CollateParamRow
                Return CType(Me.NewRow,_CollateParamRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this override whenever it creates a row, for example through NewRow,
            ''' loading or merging. Every row in the table is therefore a _CollateParamRow, which
            ''' the casts in the typed methods and events rely on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _CollateParamRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class the table holds, so row arrays the base
            ''' creates are typed to _CollateParamRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_CollateParamRow)
            End Function
            
            ''' <summary>
            ''' The base runs first, so ordinary RowChanged handlers see the change before typed
            ''' subscribers do. The backing field of the event is checked so that no event argument
            ''' object is allocated when nobody listens. e.Action distinguishes cases such as Add,
            ''' Change and Commit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._CollateParamRowChangedEvent) Is Nothing) Then
                    RaiseEvent _CollateParamRowChanged(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied, with the same base-first order and listener
            ''' check as OnRowChanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._CollateParamRowChangingEvent) Is Nothing) Then
                    RaiseEvent _CollateParamRowChanging(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is in the Deleted state. Typed handlers reading
            ''' current values from the row get a DeletedRowInaccessibleException and must ask for
            ''' the Original version instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._CollateParamRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _CollateParamRowDeleted(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row is still readable, before it is marked Deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._CollateParamRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _CollateParamRowDeleting(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted. No deletion is
            ''' recorded for the row afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_CollateParamRow(ByVal row As _CollateParamRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that describes this table in XML. Its content is any number
            ''' of XML Schema elements followed by one diffgram element, plus two fixed attributes
            ''' that name the DataSet namespace and the table type. The method also makes sure the
            ''' full DataSet schema is present in xs exactly once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance serves only as the source of the namespace and the full
                ' schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard admits zero to unbounded inline schema elements, validated
                ' laxly.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires one diffgram element. MaxOccurs keeps its default
                ' of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value comes from the DataSet's Namespace, so consumers can locate the
                ' matching schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_CollateParamDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set can already hold schemas for this target namespace, for example
                ' when several typed tables of the same DataSet are described. In that case the
                ' candidates are compared with the DataSet schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and reused for every
                        ' candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate so leftover bytes from the
                            ' previous schema cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are a cheap precondition. A 1200-byte DataSet schema
                            ' is never byte-compared with an 1180-byte candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops when s1 runs out or a byte
                                ' pair differs. Each ReadByte advances its stream's position.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the type is returned at once
                                ' and dsSchema is not added a second time.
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
                ' Reached when xs has no schema for the namespace or no candidate passed the
                ' comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _CollateParamSettingDataTable
            Inherits Global.System.Data.TypedTableBase(Of _CollateParamSettingRow)
            
            ''' <summary>
            ''' Each column field is set by InitClass on construction and reassigned by InitVars
            ''' after Clone or deserialization. Between construction through the Friend constructor
            ''' and a call to InitVars, these fields are Nothing.
            ''' </summary>
            Private columnUser_ID As Global.System.Data.DataColumn
            
            Private columnTask_ID As Global.System.Data.DataColumn
            
            Private columnTaskName As Global.System.Data.DataColumn
            
            Private columnParameter As Global.System.Data.DataColumn
            
            Private columnType As Global.System.Data.DataColumn
            
            Private columnSubSearchInfo As Global.System.Data.DataColumn
            
            Private columnDefValue As Global.System.Data.DataColumn
            
            Private columnArrCaption As Global.System.Data.DataColumn
            
            Private columnMailGroup As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass. BeginInit and EndInit bracket the setup so
            ''' the base DataTable finishes column and constraint setup in one step at EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_CollateParamSetting"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an untyped table but creates no columns, so
            ''' InitVars must run before the column accessors are used. table.DataSet is
            ''' dereferenced, so the source table must belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the owning DataSet's value. Values
                ' the table merely inherits therefore stay linked to whatever DataSet this table
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, which is the culture name.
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
                ' The base restores the columns and rows from the serialized data, and InitVars
                ' then reconnects the cached column fields to those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property User_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUser_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Task_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTask_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaskNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaskName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParameterColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParameter
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubSearchInfoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubSearchInfo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ArrCaptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnArrCaption
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMailGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' this can exceed the number of live rows. Browsable(False) hides it from
                    ' designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _CollateParamSettingRow
                Get
                    ' Indexes straight into Rows. An index outside 0 to Count - 1 throws, and the
                    ' returned row may be in the Deleted state.
                    Return CType(Me.Rows(index),_CollateParamSettingRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowChanging As _CollateParamSettingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowChanged As _CollateParamSettingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowDeleting As _CollateParamSettingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowDeleted As _CollateParamSettingRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_CollateParamSettingRow(ByVal row As _CollateParamSettingRow)
                ' The row must come from New_CollateParamSettingRow on this table. A row belonging
                ' to another table is rejected by Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. Task_ID has no parameter because the table
            ''' generates it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_CollateParamSettingRow(ByVal User_ID As String, ByVal TaskName As String, ByVal Parameter As String, ByVal Type As String, ByVal SubSearchInfo As String, ByVal DefValue As String, ByVal ArrCaption As String, ByVal MailGroup As String) As _CollateParamSettingRow
                Dim row_CollateParamSettingRow As _CollateParamSettingRow = CType(Me.NewRow,_CollateParamSettingRow)
                ' The array order must match the column order in InitClass: User_ID, Task_ID,
                ' TaskName, Parameter, Type, SubSearchInfo, DefValue, ArrCaption, MailGroup. A
                ' Nothing entry leaves the column's default untouched, so Task_ID takes its
                ' auto-increment value. In a new table the first call yields -1 and the second -2.
                ' Passing Nothing for a required string leaves it DBNull, and Rows.Add then fails.
                Dim columnValuesArray() As Object = New Object() {User_ID, Nothing, TaskName, Parameter, Type, SubSearchInfo, DefValue, ArrCaption, MailGroup}
                row_CollateParamSettingRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_CollateParamSettingRow)
                Return row_CollateParamSettingRow
            End Function
            
            ''' <summary>
            ''' Uses the primary key defined by Constraint1, with values given in User_ID, Task_ID
            ''' order. Returns Nothing when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByUser_IDTask_ID(ByVal User_ID As String, ByVal Task_ID As Integer) As _CollateParamSettingRow
                Return CType(Me.Rows.Find(New Object() {User_ID, Task_ID}),_CollateParamSettingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but not the rows, creating the new table
                ' through CreateInstance. The clone's columns are new objects, so InitVars must
                ' rebind its fields, or the accessors would keep pointing at this table's columns.
                Dim cln As _CollateParamSettingDataTable = CType(MyBase.Clone,_CollateParamSettingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy produce this typed class instead of a plain
                ' DataTable.
                Return New _CollateParamSettingDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by the names used in InitClass, and a name that is not
                ' found leaves its field Nothing. Renaming a column in InitClass requires the same
                ' change here.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Creates the nine columns in the order that Add_CollateParamSettingRow's value
                ' array assumes.
                Me.columnUser_ID = New Global.System.Data.DataColumn("User_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUser_ID)
                Me.columnTask_ID = New Global.System.Data.DataColumn("Task_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTask_ID)
                Me.columnTaskName = New Global.System.Data.DataColumn("TaskName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaskName)
                Me.columnParameter = New Global.System.Data.DataColumn("Parameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParameter)
                Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnSubSearchInfo = New Global.System.Data.DataColumn("SubSearchInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubSearchInfo)
                Me.columnDefValue = New Global.System.Data.DataColumn("DefValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefValue)
                Me.columnArrCaption = New Global.System.Data.DataColumn("ArrCaption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArrCaption)
                Me.columnMailGroup = New Global.System.Data.DataColumn("MailGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailGroup)
                ' The final True makes User_ID plus Task_ID the primary key used by
                ' FindByUser_IDTask_ID. A duplicate pair raises a ConstraintException on add.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUser_ID, Me.columnTask_ID}, true))
                Me.columnUser_ID.AllowDBNull = false
                ' User_ID values longer than 10 characters are rejected when assigned.
                Me.columnUser_ID.MaxLength = 10
                Me.columnTask_ID.AutoIncrement = true
                ' A seed of -1 with a step of -1 numbers new rows -1, -2, -3 and so on. These
                ' temporary negative keys cannot collide with positive Task_ID values loaded into
                ' the table.
                Me.columnTask_ID.AutoIncrementSeed = -1
                Me.columnTask_ID.AutoIncrementStep = -1
                Me.columnTask_ID.AllowDBNull = false
                ' After a row is in the table, its Task_ID cannot be reassigned, so the generated
                ' key stays stable for Find.
                Me.columnTask_ID.ReadOnly = true
                ' Every column after Task_ID is also non-nullable, and only TaskName has a finite
                ' length of 50. The rest use Integer.MaxValue.
                Me.columnTaskName.AllowDBNull = false
                Me.columnTaskName.MaxLength = 50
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_CollateParamSettingRow() As _CollateParamSettingRow
                ' Returns a detached row that already carries its temporary negative Task_ID. It
                ' joins the table only through Add_CollateParamSettingRow or Rows.Add.
                Return CType(Me.NewRow,_CollateParamSettingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes every row this table creates a _CollateParamSettingRow, which the casts in
                ' Item, FindByUser_IDTask_ID and the events depend on.
                Return New _CollateParamSettingRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Gives the base the row class for typed row arrays.
                Return GetType(_CollateParamSettingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handlers run first. The typed event is raised only when its backing
                ' field shows at least one subscriber.
                MyBase.OnRowChanged(e)
                If (Not (Me._CollateParamSettingRowChangedEvent) Is Nothing) Then
                    RaiseEvent _CollateParamSettingRowChanged(Me, New _CollateParamSettingRowChangeEvent(CType(e.Row,_CollateParamSettingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is applied to the row, following the same order and
                ' subscriber check as OnRowChanged.
                MyBase.OnRowChanging(e)
                If (Not (Me._CollateParamSettingRowChangingEvent) Is Nothing) Then
                    RaiseEvent _CollateParamSettingRowChanging(Me, New _CollateParamSettingRowChangeEvent(CType(e.Row,_CollateParamSettingRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
