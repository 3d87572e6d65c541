' Defines two typed tables as partial members of the dsClSetting typed DataSet. One holds setting
' options keyed by the pair SO_S_Name plus SO_Title, and the other holds settings keyed by S_Name
' alone. Each table builds its columns and constraints in InitClass, creates its own row type
' through NewRowFromBuilder and GetRowType, and re-raises the base DataTable row events as typed
' events carrying the typed row. The settings table keeps its columns in private fields that
' InitClass fills on construction and InitVars re-binds by column name after deserialization or
' cloning. GetTypedTableSchema builds an XML schema type and adds the dataset schema to the
' caller's schema set unless a byte comparison finds a matching one already there.
Namespace RS_Setting
Partial Public Class dsClSetting
  Inherits Global.System.Data.DataSet

#Region " Custom Codes: Setting Option "
  Partial Public Class _SettingOptionDataTable
    Inherits Global.System.Data.TypedTableBase(Of _SettingOptionRow)

    ''' <summary>
    ''' Adds the three string columns in the order that row item arrays follow, then makes the name
    ''' and title pair the primary key. Because the constraint's third argument is True, Rows.Find
    ''' on this table expects two key values in that order. Adding a second row with the same name
    ''' and title raises a ConstraintException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
      Me.columnSO_S_Name = New Global.System.Data.DataColumn("SO_S_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnSO_S_Name)
      Me.columnSO_Title = New Global.System.Data.DataColumn("SO_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnSO_Title)
      Me.columnSO_Value = New Global.System.Data.DataColumn("SO_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnSO_Value)
      Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSO_S_Name, Me.columnSO_Title}, True))
      ' None of the three columns accepts DBNull, so a row from New_SettingOptionRow needs every
      ' value assigned before it is added. MaxLength makes a longer string throw on assignment: a
      ' 51-character SO_Value fails, while 50 characters pass.
      Me.columnSO_S_Name.AllowDBNull = False
      Me.columnSO_S_Name.MaxLength = 100
      Me.columnSO_Title.AllowDBNull = False
      Me.columnSO_Title.MaxLength = 50
      Me.columnSO_Value.AllowDBNull = False
      Me.columnSO_Value.MaxLength = 50
    End Sub

    ''' <summary>
    ''' Returns a detached row whose values are still unset. The null and key rules are checked only
    ''' when the row is added to Rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Function New_SettingOptionRow() As _SettingOptionRow
      Return CType(Me.NewRow, _SettingOptionRow)
    End Function

    ''' <summary>
    ''' The base DataTable calls this whenever it creates a row, which is how NewRow returns
    ''' _SettingOptionRow instances that the casts elsewhere rely on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
      Return New _SettingOptionRow(builder)
    End Function

    ''' <summary>
    ''' Reports the row type to the base table so that arrays of rows it builds use
    ''' _SettingOptionRow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetRowType() As Global.System.Type
      Return GetType(_SettingOptionRow)
    End Function

    ''' <summary>
    ''' Runs the base handler first, so plain RowChanged subscribers are told of the change before
    ''' the typed event fires with the same row and action.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowChanged(e)
      RaiseEvent _SettingOptionRowChanged(Me, New _SettingOptionRowChangeEvent(CType(e.Row, _SettingOptionRow), e.Action))
    End Sub

    ''' <summary>
    ''' Keeps the same order as OnRowChanged: base notification first, then the typed event, both
    ''' before the pending change is applied.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowChanging(e)
      RaiseEvent _SettingOptionRowChanging(Me, New _SettingOptionRowChangeEvent(CType(e.Row, _SettingOptionRow), e.Action))
    End Sub

    ''' <summary>
    ''' By now the row is in the Deleted state, so a typed handler that reads its current values
    ''' gets a DeletedRowInaccessibleException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowDeleted(e)
      RaiseEvent _SettingOptionRowDeleted(Me, New _SettingOptionRowChangeEvent(CType(e.Row, _SettingOptionRow), e.Action))
    End Sub

    ''' <summary>
    ''' Raised before the row is marked deleted, while its current values can still be read.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowDeleting(e)
      RaiseEvent _SettingOptionRowDeleting(Me, New _SettingOptionRowChangeEvent(CType(e.Row, _SettingOptionRow), e.Action))
    End Sub

    ''' <summary>
    ''' Rows.Remove drops the row outright instead of marking it Deleted, so no pending change is
    ''' left for a later update to send.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub Remove_SettingOptionRow(ByVal row As _SettingOptionRow)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Builds a complex type made of a sequence: any elements from the XML Schema namespace,
    ''' followed by one diffgram element, both processed laxly. The type is tagged with fixed
    ''' namespace and tableTypeName attributes. The same type is returned whether or not the dataset
    ''' schema is added to xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
      Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
      Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
      Dim ds As dsClSetting = New dsClSetting()
      Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
      any1.Namespace = "http://www.w3.org/2001/XMLSchema"
      ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XML Schema elements appear,
      ' including none.
      any1.MinOccurs = New Decimal(0)
      any1.MaxOccurs = Decimal.MaxValue
      any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
      sequence.Items.Add(any1)
      Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
      any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
      ' MaxOccurs keeps its default of 1, so together with MinOccurs 1 exactly one diffgram
      ' element is required.
      any2.MinOccurs = New Decimal(1)
      any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
      sequence.Items.Add(any2)
      Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
      attribute1.Name = "namespace"
      ' Ties the attribute to the namespace of a fresh dsClSetting, which is created here only to
      ' read its namespace and schema.
      attribute1.FixedValue = ds.Namespace
      type.Attributes.Add(attribute1)
      Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
      attribute2.Name = "tableTypeName"
      attribute2.FixedValue = "_SettingOptionDataTable"
      type.Attributes.Add(attribute2)
      type.Particle = sequence
      Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
      ' A comparison is needed only when xs already holds schemas for this target namespace;
      ' otherwise the schema is added directly below.
      If xs.Contains(dsSchema.TargetNamespace) Then
        Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Try
          Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
          ' Serializes the dataset schema once into s1, and each candidate in turn into s2, so the
          ' two can be compared byte by byte.
          dsSchema.Write(s1)
          Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
          Do While schemas.MoveNext
            schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
            ' Emptying s2 first makes each candidate start at offset zero, so its length reflects
            ' only that schema.
            s2.SetLength(0)
            schema.Write(s2)
            ' Streams of different lengths skip the byte loop. For example, 1200 bytes against
            ' 1180 moves straight to the next candidate.
            If (s1.Length = s2.Length) Then
              s1.Position = 0
              s2.Position = 0

              ' Each test reads one byte from each stream and advances both positions together.
              ' With two 1200-byte streams that first differ at index 300, the loop stops with
              ' s1.Position at 301, so the check below fails and the next candidate is tried.
              Do While ((s1.Position <> s1.Length) _
                        AndAlso (s1.ReadByte = s2.ReadByte))


              Loop
              ' Reaching the end of s1 counts as a match, and the function returns without adding
              ' the schema, so xs does not gain this copy again.
              If (s1.Position = s1.Length) Then
                Return type
              End If
            End If

          Loop
        Finally
          ' The Finally block closes both streams on every exit, including the early return from
          ' inside the loop.
          If (s1 IsNot Nothing) Then
            s1.Close()
          End If
          If (s2 IsNot Nothing) Then
            s2.Close()
          End If
        End Try
      End If
      ' Reached when xs had no schema for this namespace or when no candidate matched.
      xs.Add(dsSchema)
      Return type
    End Function
  End Class
#End Region

#Region " Custom Codes: Setting "
  <Global.System.Serializable(), _
  Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
  Partial Public Class _SettingDataTable
    Inherits Global.System.Data.TypedTableBase(Of _SettingRow)

    ''' <summary>
    ''' InitClass assigns these nine column fields on construction and InitVars assigns them
    ''' afterwards. The Column properties return them, so they hold Nothing until one of those two
    ''' has run.
    ''' </summary>
    Private columnS_Name As Global.System.Data.DataColumn

    Private columnS_Type As Global.System.Data.DataColumn

    Private columnS_Title As Global.System.Data.DataColumn

    Private columnS_SC_ID As Global.System.Data.DataColumn

    Private columnS_ST_ID As Global.System.Data.DataColumn

    Private columnS_PlaceOrder As Global.System.Data.DataColumn

    Private columnS_PutLineAfter As Global.System.Data.DataColumn

    Private columnS_CaptionLine As Global.System.Data.DataColumn

    Private columnS_Value As Global.System.Data.DataColumn

    ''' <summary>
    ''' Names the table _Setting and builds its schema between BeginInit and EndInit, so columns and
    ''' constraints are defined while the table is flagged as initializing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
      MyBase.New()
      Me.TableName = "_Setting"
      Me.BeginInit()
      Me.InitClass()
      Me.EndInit()
    End Sub

    ''' <summary>
    ''' Copies table-level settings from an existing table. CaseSensitive, Locale (compared by its
    ''' string form) and Namespace are set only where they differ from that table's DataSet. No
    ''' columns are created, and the column fields are left unset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Sub New(ByVal table As Global.System.Data.DataTable)
      MyBase.New()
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

    ''' <summary>
    ''' The base constructor restores the columns from the serialized data, so InitVars only
    ''' re-binds the fields to them by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
      MyBase.New(info, context)
      Me.InitVars()
    End Sub

    ''' <summary>
    ''' The column accessors return the fields set by InitClass or InitVars, and return Nothing when
    ''' neither has run.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public ReadOnly Property S_NameColumn() As Global.System.Data.DataColumn
      Get
        Return Me.columnS_Name
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public ReadOnly Property S_TypeColumn() As Global.System.Data.DataColumn
      Get
        Return Me.columnS_Type
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public ReadOnly Property S_TitleColumn() As Global.System.Data.DataColumn
      Get
        Return Me.columnS_Title
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public ReadOnly Property S_SC_IDColumn() As Global.System.Data.DataColumn
      Get
        Return Me.columnS_SC_ID
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public ReadOnly Property S_ST_IDColumn() As Global.System.Data.DataColumn
      Get
        Return Me.columnS_ST_ID
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public ReadOnly Property S_PlaceOrderColumn() As Global.System.Data.DataColumn
      Get
        Return Me.columnS_PlaceOrder
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public ReadOnly Property S_PutLineAfterColumn() As Global.System.Data.DataColumn
      Get
        Return Me.columnS_PutLineAfter
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public ReadOnly Property S_CaptionLineColumn() As Global.System.Data.DataColumn
      Get
        Return Me.columnS_CaptionLine
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public ReadOnly Property S_ValueColumn() As Global.System.Data.DataColumn
      Get
        Return Me.columnS_Value
      End Get
    End Property

    ''' <summary>
    ''' Counts every row in Rows, including rows marked Deleted that AcceptChanges has not yet
    ''' removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
    Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes Rows directly, so an index outside 0 to Count - 1 throws, and a row in the Deleted
    ''' state can be returned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Default ReadOnly Property Item(ByVal index As Integer) As _SettingRow
      Get
        Return CType(Me.Rows(index), _SettingRow)
      End Get
    End Property

    ''' <summary>
    ''' The On overrides below raise these typed events, each carrying the row cast to _SettingRow
    ''' together with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Event _SettingRowChanging As _SettingRowChangeEventHandler

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Event _SettingRowChanged As _SettingRowChangeEventHandler

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Event _SettingRowDeleting As _SettingRowChangeEventHandler

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Event _SettingRowDeleted As _SettingRowChangeEventHandler

    ''' <summary>
    ''' Adds a row made by New_SettingRow. Every column must hold a non-null value and S_Name must
    ''' not already exist, or Rows.Add throws.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overloads Sub Add_SettingRow(ByVal row As _SettingRow)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' ItemArray assigns by position, so the arguments must stay in the same order in which
    ''' InitClass adds the columns. For example, the fourth value, S_SC_ID, lands in the fourth
    ''' column. An S_Type over 15 characters throws during the ItemArray assignment, and a duplicate
    ''' S_Name throws at Rows.Add, leaving the row detached.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overloads Function Add_SettingRow(ByVal S_Name As String, ByVal S_Type As String, ByVal S_Title As String, ByVal S_SC_ID As Integer, ByVal S_ST_ID As Integer, ByVal S_PlaceOrder As Integer, ByVal S_PutLineAfter As Integer, ByVal S_CaptionLine As String, ByVal S_Value As String) As _SettingRow
      Dim row As _SettingRow = CType(Me.NewRow, _SettingRow)
      Dim columnValuesArray() As Object = New Object() {S_Name, S_Type, S_Title, S_SC_ID, S_ST_ID, S_PlaceOrder, S_PutLineAfter, S_CaptionLine, S_Value}
      row.ItemArray = columnValuesArray
      Me.Rows.Add(row)
      Return row
    End Function

    ''' <summary>
    ''' Rows.Find searches the primary key, which Constraint1 makes S_Name, and returns Nothing when
    ''' no row has that name. Matching follows the table's CaseSensitive setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Function FindByS_Name(ByVal S_Name As String) As _SettingRow
      Return CType(Me.Rows.Find(New Object() {S_Name}), _SettingRow)
    End Function

    ''' <summary>
    ''' The base Clone copies the schema into a table obtained from CreateInstance. InitVars then
    ''' points the column fields at the clone's columns, found by name, so the clone's accessors do
    ''' not refer to this table's columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataTable
      Dim cln As _SettingDataTable = CType(MyBase.Clone, _SettingDataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' Gives the base class a _SettingDataTable to fill when cloning, which is what lets Clone cast
    ''' its result back to this type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
      Return New _SettingDataTable()
    End Function

    ''' <summary>
    ''' Binds the fields to columns that already exist, by name, without creating any. A name
    ''' missing from Columns leaves its field Nothing, so these names must match the ones in
    ''' InitClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Sub InitVars()
      Me.columnS_Name = MyBase.Columns("S_Name")
      Me.columnS_Type = MyBase.Columns("S_Type")
      Me.columnS_Title = MyBase.Columns("S_Title")
      Me.columnS_SC_ID = MyBase.Columns("S_SC_ID")
      Me.columnS_ST_ID = MyBase.Columns("S_ST_ID")
      Me.columnS_PlaceOrder = MyBase.Columns("S_PlaceOrder")
      Me.columnS_PutLineAfter = MyBase.Columns("S_PutLineAfter")
      Me.columnS_CaptionLine = MyBase.Columns("S_CaptionLine")
      Me.columnS_Value = MyBase.Columns("S_Value")
    End Sub

    ''' <summary>
    ''' Creates the nine columns in the fixed order that Add_SettingRow's value array relies on,
    ''' then makes S_Name the primary key. No column accepts DBNull. The string columns get length
    ''' limits that throw when exceeded, for example a 16-character S_Type or a 4001-character
    ''' S_Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
      Me.columnS_Name = New Global.System.Data.DataColumn("S_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnS_Name)
      Me.columnS_Type = New Global.System.Data.DataColumn("S_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnS_Type)
      Me.columnS_Title = New Global.System.Data.DataColumn("S_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnS_Title)
      Me.columnS_SC_ID = New Global.System.Data.DataColumn("S_SC_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnS_SC_ID)
      Me.columnS_ST_ID = New Global.System.Data.DataColumn("S_ST_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnS_ST_ID)
      Me.columnS_PlaceOrder = New Global.System.Data.DataColumn("S_PlaceOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnS_PlaceOrder)
      Me.columnS_PutLineAfter = New Global.System.Data.DataColumn("S_PutLineAfter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnS_PutLineAfter)
      Me.columnS_CaptionLine = New Global.System.Data.DataColumn("S_CaptionLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnS_CaptionLine)
      Me.columnS_Value = New Global.System.Data.DataColumn("S_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnS_Value)
      ' Passing True makes S_Name the PrimaryKey. FindByS_Name needs this for Rows.Find, and it
      ' rejects a second row with the same name.
      Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnS_Name}, True))
      Me.columnS_Name.AllowDBNull = False
      Me.columnS_Name.Unique = True
      Me.columnS_Name.MaxLength = 100
      Me.columnS_Type.AllowDBNull = False
      Me.columnS_Type.MaxLength = 15
      Me.columnS_Title.AllowDBNull = False
      Me.columnS_Title.MaxLength = 100
      Me.columnS_SC_ID.AllowDBNull = False
      Me.columnS_ST_ID.AllowDBNull = False
      Me.columnS_PlaceOrder.AllowDBNull = False
      Me.columnS_PutLineAfter.AllowDBNull = False
      Me.columnS_CaptionLine.AllowDBNull = False
      Me.columnS_CaptionLine.MaxLength = 200
      Me.columnS_Value.AllowDBNull = False
      Me.columnS_Value.MaxLength = 4000
    End Sub

    ''' <summary>
    ''' Returns a detached row with no values set. The columns that refuse DBNull are checked only
    ''' when the row is added, so every field must be assigned before Add_SettingRow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Function New_SettingRow() As _SettingRow
      Return CType(Me.NewRow, _SettingRow)
    End Function

    ''' <summary>
    ''' The base table calls this to create each row, which is what makes the _SettingRow casts in
    ''' NewRow callers and the event overrides succeed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
      Return New _SettingRow(builder)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetRowType() As Global.System.Type
      Return GetType(_SettingRow)
    End Function

    ''' <summary>
    ''' Base handler first, then the typed event, so untyped RowChanged subscribers always run
    ''' before the typed ones.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowChanged(e)
      RaiseEvent _SettingRowChanged(Me, New _SettingRowChangeEvent(CType(e.Row, _SettingRow), e.Action))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowChanging(e)
      RaiseEvent _SettingRowChanging(Me, New _SettingRowChangeEvent(CType(e.Row, _SettingRow), e.Action))
    End Sub

    ''' <summary>
    ''' The row is already Deleted here, so typed handlers that read its current values get a
    ''' DeletedRowInaccessibleException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowDeleted(e)
      RaiseEvent _SettingRowDeleted(Me, New _SettingRowChangeEvent(CType(e.Row, _SettingRow), e.Action))
    End Sub

    ''' <summary>
    ''' Raised before the row is marked deleted, while its values can still be read.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowDeleting(e)
      RaiseEvent _SettingRowDeleting(Me, New _SettingRowChangeEvent(CType(e.Row, _SettingRow), e.Action))
    End Sub

    ''' <summary>
    ''' Removes the row outright rather than marking it Deleted, so the removal is not kept as a
    ''' pending change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub Remove_SettingRow(ByVal row As _SettingRow)
      Me.Rows.Remove(row)
    End Sub

  End Class
#End Region

End Class
End Namespace
